Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmMMMain
	Inherits System.Windows.Forms.Form

	' default state = non-upgrade

	'Form reference is used to return a strongly typed reference.
	Public Shared Property DefInstance() As frmMMMain
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' Flag is raised only while the shared instance is being built, and a disposed
				' instance gets replaced.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmMMMain()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmMMMain)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub cmdUpgrd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUpgrd.Click
		'Routine For Upgrade Response ACTION
		If Upgrade(ExecName, ExecID) Then
			Upgrd = True
			FormInit
		End If
	End Sub

	Private Sub frmMMMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim PWD As String
		'set password from registery settings
		PWD = GetSetting(ExecName, "Startup", "Password", "NONE")
		'validate password
		If PWD = "NONE" Then
		Else
			If ValidPWD(ExecName, ExecID) Then
				Upgrd = True
			End If
		End If

		'initialize form
		FormInit()
	End Sub

	Private Sub FormInit()
		' Once upgraded, the button stays hidden; FormInit also returns the size to 3.
		If Upgrd Then cmdUpgrd.Visible = False

		txtMatSize.Text = "3"
		MatResize()
	End Sub

	Private Sub optMat_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMat.CheckedChanged
		Dim Use As Double

		' CheckedChanged fires on both the button that loses its check and the one that gains it;
		' this test makes the redraw run once.
		If eventSender.Checked Then
			Select Case optMat.GetIndex(eventSender)
				Case 0
					' matrix of determinants
					Label3.Text = "Matrix of Determinants"
				Case Else
					' matrix of minors
					Label3.Text = "Matrix of Minors"
			End Select
			' Use only receives the determinant, which is thrown away; this call just refreshes
			' the displayed matrix.
			DetMatrix(Use)
		End If
	End Sub

	Private Sub txtMat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMat.Enter
		Dim Index As Short = txtMat.GetIndex(eventSender)
		txtMat(Index).SelectionStart = 0
		' Selects up to 9 characters so that typing replaces the current entry.
		txtMat(Index).SelectionLength = 9
	End Sub

	Private Sub txtMatSize_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMatSize.Enter
		txtMatSize.SelectionStart = 0
		txtMatSize.SelectionLength = 1
	End Sub

	Private Sub txtMatSize_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMatSize.Leave
		' Text that is not a number puts the current size back. And does not short-circuit, so
		' CShort runs even once upgraded.
		If Not IsNumeric(txtMatSize.Text) Then txtMatSize.Text = CStr(MatS)
		If Not Upgrd And CShort(txtMatSize.Text) > 3 Then
			MsgBox("Upgrade required for Matrix Size " & ">" & "3", MsgBoxStyle.OKOnly, "Upgrade " & "ERROR")
			txtMatSize.Text = "3"
			If MatS <> 3 Then MatResize()
		Else
			' Six is the ceiling because the control arrays hold only 6×6 inputs.
			If CShort(txtMatSize.Text) > 6 Then
				MsgBox("Larger than " & "Maximum Matrix Dimension of 6", MsgBoxStyle.OKOnly, "Matrix Dimension " & "ERROR")
				txtMatSize.Text = "6"
				If MatS <> 6 Then MatResize()
			Else
				If MatS <> CShort(txtMatSize.Text) Then MatResize()
			End If
		End If
	End Sub

	Private Sub MatResize()
		Dim I As Short
		Dim J As Short
		Dim IJ As Short

		' set Matrix Size
		MatS = CShort(txtMatSize.Text)
		' show and hide Matrix inputs
		For I = 1 To 6
			For J = 1 To 6
				' Control-array index packs row and column as two decimal digits, so row 2, column
				' 3 is 23; this relies on both staying at or below 9.
				IJ = 10 * I + J
				If I > MatS Or J > MatS Then
					txtMat(IJ).Visible = False
					txtMinMat(IJ).Visible = False
					txtIM(IJ).Visible = False
				Else
					txtMat(IJ).Visible = True
					txtMinMat(IJ).Visible = True
					txtIM(IJ).Visible = True
				End If
			Next J
			' show and hide Solution Boxes
			If I > MatS Then
				txtSol(I).Visible = False
				txtY(I).Visible = False
			Else
				txtSol(I).Visible = True
				txtY(I).Visible = True
				' Every row hidden moves items up by 24 and every column hidden moves them left by
				' 56; at size 3, txtSol.Top is 224 - 72 = 152.
				txtSol(I).Top = 224 - (6 - MatS) * 24
				txtY(I).Left = 512 - (6 - MatS) * 56
			End If
		Next I
		' adjust matrix outlines
		Line2.Top = 216 - (6 - MatS) * 24
		Line2.Width = 344 - (6 - MatS) * 56
		Line3.Height = 152 - (6 - MatS) * 24
		Line4.Left = 464 - (6 - MatS) * 56
		Line4.Height = 152 - (6 - MatS) * 24
		Line5.Left = 504 - (6 - MatS) * 56
		Line5.Height = 152 - (6 - MatS) * 24
		Line6.Left = 560 - (6 - MatS) * 56
		Line6.Height = 152 - (6 - MatS) * 24
		Line8.Top = 200 - (6 - MatS) * 24
		Line9.Left = 456 - (6 - MatS) * 56
		Line10.Left = 456 - (6 - MatS) * 56
		Line10.Top = 200 - (6 - MatS) * 24
		Line11.Left = 504 - (6 - MatS) * 56
		Line11.Top = 200 - (6 - MatS) * 24
		Line12.Left = 552 - (6 - MatS) * 56
		Line12.Top = 200 - (6 - MatS) * 24
		Line13.Left = 552 - (6 - MatS) * 56
		Line14.Left = 504 - (6 - MatS) * 56
		Label5.Left = 472 - (6 - MatS) * 56
		' Moves only 12 per missing row, half the row step, so the label keeps to the middle of
		' the shorter matrix.
		Label5.Top = 112 - (6 - MatS) * 12
		Label7.Left = 480 - (6 - MatS) * 56
		Init()
	End Sub

	Private Sub Init()

		Dim J As Short
		Dim IJ As Short
		Dim I As Short

		For I = 1 To MatS
			For J = 1 To MatS
				IJ = 10 * I + J
				' Resets the inverse display to the identity matrix.
				If J = I Then txtIM(IJ).Text = "1" Else txtIM(IJ).Text = "0"
				txtMinMat(IJ).Text = ""
			Next J
			txtSol(I).Text = ""
			txtDetCol(I).Text = ""
			txtDetRow(I).Text = ""
		Next I
		txtDeterminant.Text = ""

		' Reallocating clears old values; Matrix is indexed from 1, so row and column 0 go unused.
		ReDim Matrix(MatS, MatS)

	End Sub

	Private Sub cmdSolve_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSolve.Click
		Dim J As Short
		Dim I As Short
		Dim T As Short
		Dim Dum As Double
		Dim Piv As Double
		Dim RowFlag As Short
		Dim Ans As Double
		Dim DetMat As Double

		Dim InvMat(MatS, MatS) As Double

		' Clears earlier results and reallocates Matrix before the inputs are read into it.
		Init()

		' setup test arrays
		For I = 1 To MatS
			For J = 1 To MatS
				T = 10 * I + J
				Matrix(I, J) = Val(txtMat(T).Text)
				If I = J Then InvMat(I, J) = 1 Else InvMat(I, J) = 0
			Next J
		Next I

		' matrix of determinants
		DetMatrix(DetMat)

		'Display Determinant Value
		txtDeterminant.Text = CStr(DetMat)

		' If DetMat = 0 then might have division by Zero 
		If DetMat = 0 Then
			MsgBox("Inverse Matrix NOT Solvable, Check for Proportionate" & " ROWS", MsgBoxStyle.OKOnly, "ZERO Determinant")
			Exit Sub
		End If

		' set up solvable Matrix
		' operate on each ROW
		For RowFlag = 1 To MatS
			' A zero pivot takes in the first row below whose entry in its column is not zero; the
			' rows below are zero in the columns already done, so those stay zero.
			For I = RowFlag + 1 To MatS
				If Matrix(RowFlag, RowFlag) = 0 And Matrix(I, RowFlag) <> 0 Then
					For J = 1 To MatS
						Matrix(RowFlag, J) = Matrix(RowFlag, J) + Matrix(I, J)
						InvMat(RowFlag, J) = InvMat(RowFlag, J) + InvMat(I, J)
					Next
				End If
			Next I
			For I = 1 To MatS
				' Scales every row with a nonzero entry in the pivot column so that entry equals
				' the pivot; for a pivot of 2 and an entry of 4, Piv is 0.5.
				If I = RowFlag Or Matrix(I, RowFlag) = 0 Then Piv = 1 Else Piv = Matrix(RowFlag, RowFlag) / Matrix(I, RowFlag)
				For J = 1 To MatS
					Matrix(I, J) = Matrix(I, J) * Piv
					InvMat(I, J) = InvMat(I, J) * Piv
				Next
			Next
			For I = 1 To MatS
				If I <> RowFlag Then
					If Matrix(I, RowFlag) <> 0 Then
						For J = 1 To MatS
							' Subtracting the scaled pivot row zeroes the pivot column in this
							' row; InvMat receives the same operations so that it turns into the
							' inverse.
							Matrix(I, J) = Matrix(I, J) - Matrix(RowFlag, J)
							InvMat(I, J) = InvMat(I, J) - InvMat(RowFlag, J)
						Next J
					End If
				End If
			Next I
		Next RowFlag


		' inverse function =
		For I = 1 To MatS
			' Dividing each row by its diagonal entry reduces the diagonal to 1, leaving the
			' inverse in InvMat.
			Dum = 1 / Matrix(I, I)
			For J = 1 To MatS
				T = 10 * I + J
				InvMat(I, J) = InvMat(I, J) * Dum
				txtIM(T).Text = VB6.Format(InvMat(I, J), "###.000")
			Next J
		Next I

		' solution function
		For I = 1 To MatS
			Ans = 0


			For J = 1 To MatS
				Ans += Val(txtY(J).Text) * InvMat(I, J)
			Next J
			' Snaps results lying within 1e-6 of a whole number, so 2.9999997 is shown as 3.
			If Math.Abs(Ans - Math.Round(Ans)) < 0.000001 Then Ans = Math.Round(Ans)
			txtSol(I).Text = CStr(Ans)
		Next I
	End Sub

	Private Sub DetMatrix(ByRef Dtrmnt As Double)


		Dim J As Short
		Dim I As Short
		Dim T As Short
		Dim R As Short
		Dim C As Short
		Dim DMat(MatS - 1, MatS - 1) As Double
		Dim RowFlag As Short
		Dim LastPart As Double
		Dim Part As Double
		Dim Term As Double
		Dim I1 As Short
		Dim J1 As Short

		If MatS = 2 Then
			' Solving reduces Matrix, so the entries are read again from the boxes.
			For I = 1 To 2
				For J = 1 To 2
					Matrix(I, J) = Val(txtMat(10 * I + J).Text)
				Next J
			Next I
			' 2-D array/matrix
			If optMat(0).Checked Then
				txtMinMat(11).Text = CStr(Matrix(2, 2))
				txtMinMat(12).Text = CStr(Matrix(2, 1))
				txtMinMat(21).Text = CStr(Matrix(1, 2))
				txtMinMat(22).Text = CStr(Matrix(1, 1))
			Else
				txtMinMat(11).Text = CStr(Matrix(2, 2) * Matrix(1, 1))
				txtMinMat(12).Text = CStr(-Matrix(2, 1) * Matrix(1, 2))
				txtMinMat(21).Text = CStr(-Matrix(1, 2) * Matrix(2, 1))
				txtMinMat(22).Text = CStr(Matrix(1, 1) * Matrix(2, 2))
			End If
			Dtrmnt = (Matrix(1, 1) * Matrix(2, 2)) - (Matrix(1, 2) * Matrix(2, 1))
		Else
			' So, Case Statement Can Not Be USED, Since M-MAX Can Change At Run_Time
			' do Matrix
			For J = 1 To MatS
				txtDetCol(J).Text = ""
			Next J
			RowFlag = 0
			' Expands the determinant along each row RowFlag in turn; every row gives the same
			' value, so whichever row finishes last supplies the result.
			Do
				RowFlag = RowFlag + 1
				LastPart = 0
				I = 0
				Do
					I = I + 1
					T = 10 * RowFlag + I
					For R = 1 To MatS - 1
						For C = 1 To MatS - 1
							' Builds the minor by skipping row RowFlag and column I; for size 4,
							' row 2 and column 3, DMat rows come from rows 1,3,4 and columns from
							' 1,2,4.
							If R < RowFlag Then I1 = R Else I1 = R + 1
							If C < I Then J1 = C Else J1 = C + 1
							DMat(R, C) = Val(txtMat(10 * I1 + J1).Text)
						Next C
					Next R
					If MatS = 3 Then
						Part = Deter22(DMat)
					ElseIf MatS = 4 Then
						Part = Deter33(DMat)
					ElseIf MatS = 5 Then
						Part = Deter44(DMat)
					ElseIf MatS = 6 Then
						Part = Deter55(DMat)
					Else
						'Should Never Reach This
						MsgBox("Determinant Matrix ERROR", MsgBoxStyle.OKOnly, "Determinant ERROR")
						Exit Sub
					End If
					' The sign is +1 when row plus column is even, so position 1,1 is positive and
					' 1,2 is negative.
					Term = Part * Val(txtMat(10 * RowFlag + I).Text) * CShort(IIf(((RowFlag + I) Mod 2) = 0, 1, -1))
					LastPart += Term
					' Index 0 shows the bare minor; the other option shows the minor already
					' multiplied by its entry and sign.
					If optMat(0).Checked Then
						txtMinMat(T).Text = CStr(Part)
					Else
						txtMinMat(T).Text = CStr(Term)
					End If
				Loop While I < MatS
				txtDetRow(RowFlag).Text = CStr(LastPart)
				For J = 1 To MatS
					' Column totals build up over the outer loop, from the blanks set before it.
					txtDetCol(J).Text = CStr(Val(txtDetCol(J).Text) + Val(txtMinMat(10 * RowFlag + J).Text))
				Next J
			Loop While RowFlag < MatS
			Dtrmnt = LastPart
		End If
	End Sub

	Public Function Deter22(ByVal DMat As Double(,)) As Double
		Dim Deter1 As Double
		Dim Deter2 As Double

		Deter1 = DMat(1, 1) * DMat(2, 2)
		Deter2 = DMat(1, 2) * DMat(2, 1)
		Deter22 = Deter1 - Deter2
	End Function

	Public Function Deter33(ByVal DMat As Double(,)) As Double
		Dim Deter1 As Double
		Dim Deter2 As Double
		Dim Deter3 As Double
		Dim Deter4 As Double
		Dim Deter5 As Double
		Dim Deter6 As Double

		Deter1 = DMat(1, 1) * DMat(2, 2) * DMat(3, 3)
		Deter2 = DMat(1, 2) * DMat(2, 3) * DMat(3, 1)
		Deter3 = DMat(1, 3) * DMat(2, 1) * DMat(3, 2)
		Deter4 = DMat(1, 1) * DMat(2, 3) * DMat(3, 2)
		Deter5 = DMat(1, 2) * DMat(2, 1) * DMat(3, 3)
		Deter6 = DMat(1, 3) * DMat(2, 2) * DMat(3, 1)
		Deter33 = Deter1 + Deter2 + Deter3 - Deter4 - Deter5 - Deter6
	End Function

	Public Function Deter44(ByRef DMat As Double(,)) As Double
		Dim I As Short
		Dim J As Short
		Dim k As Short
		Dim R As Short
		Dim Dterm44(3, 3) As Double
		Dim Deter1 As Double

		Deter1 = 0
		For I = 1 To 4
			For R = 1 To 3
				For J = 1 To 3
					If J < I Then k = J Else k = J + 1
					Dterm44(R, J) = DMat(R + 1, k)
				Next J
			Next R
			' Expands along the first row with + on odd columns; arrays are used from index 1, and
			' index 0 is left unused.
			Deter1 += Deter33(Dterm44) * DMat(1, I) * IIf(I Mod 2 = 0, -1, 1)
		Next I
		Deter44 = Deter1
	End Function

	Public Function Deter55(ByRef DMat As Double(,)) As Double
		Dim I As Short
		Dim J As Short
		Dim k As Short
		Dim R As Short
		Dim Dterm55(4, 4) As Double
		Dim Deter1 As Double

		Deter1 = 0
		For I = 1 To 5
			For R = 1 To 4
				For J = 1 To 4
					If J < I Then k = J Else k = J + 1
					Dterm55(R, J) = DMat(R + 1, k)
				Next J
			Next R
			Deter1 += Deter44(Dterm55) * DMat(1, I) * CShort(IIf(I Mod 2 = 0, -1, 1))
		Next I
		Deter55 = Deter1
	End Function

	Private Sub txtY_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtY.Enter
		Dim Index As Short = txtY.GetIndex(eventSender)
		txtY(Index).SelectionStart = 0
		txtY(Index).SelectionLength = 9
	End Sub

End Class
