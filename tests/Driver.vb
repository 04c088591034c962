Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports Xunit

' Every test drives a real window on the one display: none may run beside another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Works the form as a user does: types into its boxes, leaves them, clicks, answers its dialogs.
Friend Module Driver

	' Shows a new form as Sub Main creates it.
	Function Start() As frmMMMain
		Dim F As New frmMMMain()
		F.Show()
		Application.DoEvents()
		Return F
	End Function

	' Sets the form's own flag that a good registration sets.
	Sub Upgraded(ByVal F As frmMMMain)
		GetType(frmMMMain).GetField("Upgrd", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(F, True)
	End Sub

	' Types a size into the size box and leaves it.
	Sub SetSize(ByVal F As frmMMMain, ByVal Size As String)
		F.txtMatSize.Focus()
		F.txtMatSize.Text = Size
		F.cmdSolve.Focus()
		Application.DoEvents()
	End Sub

	' Types the rows ("2 1 / 1 3") and the vector ("4 5"), then clicks Solve.
	Sub Solve(ByVal F As frmMMMain, ByVal Rows As String, ByVal Y As String)
		Dim R() As String = Rows.Split("/"c)
		For I As Short = 1 To R.Length
			Dim Entries() As String = R(I - 1).Trim().Split(" "c)
			For J As Short = 1 To Entries.Length
				F.txtMat(10 * I + J).Text = Entries(J - 1)
			Next
		Next
		Dim V() As String = Y.Split(" "c)
		For I As Short = 1 To V.Length
			F.txtY(I).Text = V(I - 1)
		Next
		F.cmdSolve.PerformClick()
	End Sub

	' The values an N x N grid of boxes shows, as "0 0 1 / -2 1 3 / 3 -1 -5".
	Function Grid(ByVal Boxes As TextBoxArray, ByVal N As Short) As String
		Return String.Join(" / ", Enumerable.Range(1, N).Select(Function(I) Row(Boxes, N, 10 * I)))
	End Function

	' The values of a row of N boxes, as "-1 0 1"; in a grid, Offset is ten times the row.
	Function Row(ByVal Boxes As TextBoxArray, ByVal N As Short, Optional ByVal Offset As Integer = 0) As String
		Return String.Join(" ", Enumerable.Range(1, N).Select(Function(J) CStr(Val(Boxes(CShort(Offset + J)).Text))))
	End Function

	' The answer that presses an InputBox's Cancel.
	Public Const Cancel As String = Nothing

	' Runs Act while each dialog it opens is answered in turn: an InputBox takes the next answer
	' (or Cancel), a message box is closed. Gives the message boxes' captions.
	Function Answering(ByVal Act As Action, ByVal ParamArray Answers() As String) As List(Of String)
		Dim Captions As New List(Of String)
		Dim K As Integer = 0
		Dim T As New Timer With {.Interval = 50}
		AddHandler T.Tick,
			Sub()
				For Each D As Form In Application.OpenForms.Cast(Of Form).ToList()
					If Not D.Modal OrElse Not D.Visible Then Continue For
					Dim Box As TextBox = D.Controls.OfType(Of TextBox).FirstOrDefault()
					If Box Is Nothing Then
						Captions.Add(D.Text)
						D.Close()
					Else
						Box.Text = Answers(K)
						D.Controls.OfType(Of Button).First(Function(B) B.Text = If(Answers(K) Is Cancel, "Cancel", "OK")).PerformClick()
						K += 1
					End If
				Next
			End Sub
		T.Start()
		Act()
		T.Dispose()
		Return Captions
	End Function

End Module
