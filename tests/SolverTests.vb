Imports Xunit

Public Class SolverTests

	<Fact>
	Public Sub StartShowsSizeThreeWithIdentityInverse()
		Using F As frmMMMain = Start()
			Assert.Equal("3", F.txtMatSize.Text)
			' FormInit runs MatResize and then Init, which writes the identity into the inverse
			' boxes before anything is solved.
			Assert.Equal("1 0 0 / 0 1 0 / 0 0 1", Grid(F.txtIM, 3))
			Assert.True(F._txtMat_33.Visible)
			Assert.False(F._txtMat_44.Visible)
			Assert.True(F.cmdUpgrd.Visible)
		End Using
	End Sub

	<Fact>
	Public Sub SizeTwoHidesThirdRowAndColumn()
		Using F As frmMMMain = Start()
			SetSize(F, "2")
			Assert.True(F._txtMat_22.Visible)
			Assert.False(F._txtMat_13.Visible)
			Assert.False(F._txtMat_31.Visible)
			Assert.False(F._txtIM_33.Visible)
			Assert.False(F._txtY_3.Visible)
			Assert.False(F._txtSol_3.Visible)
			' Every solution box gets the same Top: 224 - (6 - 2) * 24 = 128.
			Assert.Equal(128, F._txtSol_1.Top)
			' A size that is no number puts the current size back.
			SetSize(F, "")
			' Empty text is not numeric, so Leave puts back CStr(MatS). The size is unchanged, so
			' no resize runs.
			Assert.Equal("2", F.txtMatSize.Text)
			Assert.True(F._txtMat_22.Visible)
		End Using
	End Sub

	<Fact>
	Public Sub SolveFillsDeterminantsTotalsInverseAndSolution()
		Using F As frmMMMain = Start()
			' The last entry is left blank: it reads as 0.
			Solve(F, "2 1 1 / 1 3 2 / 1 0", "4 5 6")
			Assert.Equal("-1", F.txtDeterminant.Text)
			' Row 1 minors of 2 1 1 / 1 3 2 / 1 0 0: 3*0 - 2*0 = 0, 1*0 - 2*1 = -2, 1*0 - 3*1 =
			' -3. Row 1 then expands to 2*0 - 1*(-2) + 1*(-3) = -1.
			Assert.Equal("0 -2 -3 / 0 -1 -1 / -1 3 5", Grid(F.txtMinMat, 3))
			Assert.Equal("-1 -1 -1", Row(F.txtDetRow, 3))
			Assert.Equal("-1 0 1", Row(F.txtDetCol, 3))
			Assert.Equal("0 0 1 / -2 1 3 / 3 -1 -5", Grid(F.txtIM, 3))
			' The inverse times (4, 5, 6) gives 0 + 0 + 6 = 6, -8 + 5 + 18 = 15 and 12 - 5 - 30 =
			' -23.
			Assert.Equal("6 15 -23", Row(F.txtSol, 3))
		End Using
	End Sub

	<Fact>
	Public Sub MinorsShowSignedTermsAndSwitchingBackRestoresTotals()
		Using F As frmMMMain = Start()
			Solve(F, "2 1 1 / 1 3 2 / 1 0 0", "4 5 6")
			F._optMat_1.Checked = True
			Assert.Equal("Matrix of Minors", F.Label3.Text)
			Assert.Equal("0 2 -3 / 0 -3 2 / -1 0 0", Grid(F.txtMinMat, 3))
			' Each column of signed terms expands the determinant down that column, so every
			' column total is -1.
			Assert.Equal("-1 -1 -1", Row(F.txtDetCol, 3))
			F._optMat_0.Checked = True
			Assert.Equal("Matrix of Determinants", F.Label3.Text)
			Assert.Equal("0 -2 -3 / 0 -1 -1 / -1 3 5", Grid(F.txtMinMat, 3))
			Assert.Equal("-1 0 1", Row(F.txtDetCol, 3))
		End Using
	End Sub

	<Fact>
	Public Sub ZeroPivotIsRepairedInInverseAndSolutionToo()
		Using F As frmMMMain = Start()
			' After the first column, row 2 becomes 0 0 1. Its pivot is zero, so row 3 is added to
			' it, which gives 0 1 2.
			Solve(F, "1 1 0 / 1 1 1 / 0 1 1", "1 2 3")
			Assert.Equal("-1", F.txtDeterminant.Text)
			Assert.Equal("0 1 -1 / 1 -1 1 / -1 1 0", Grid(F.txtIM, 3))
			Assert.Equal("-1 2 1", Row(F.txtSol, 3))
			' A zero in the first and in the last pivot, repaired by a row further down.
			Solve(F, "0 1 0 / 0 0 1 / 1 0 0", "1 2 3")
			Assert.Equal("1", F.txtDeterminant.Text)
			Assert.Equal("0 0 1 / 1 0 0 / 0 1 0", Grid(F.txtIM, 3))
			Assert.Equal("3 1 2", Row(F.txtSol, 3))
		End Using
	End Sub

	<Fact>
	Public Sub ZeroDeterminantIsReportedAndLeavesNoInverse()
		Using F As frmMMMain = Start()
			Dim Captions As List(Of String) = Answering(Sub() Solve(F, "1 2 3 / 2 4 6 / 1 0 1", "1 2 3"))
			Assert.Equal({"ZERO Determinant"}, Captions)
			' Row 2 is twice row 1, so the determinant is 0. The inverse keeps the identity that
			' Init wrote, and the solutions stay blank.
			Assert.Equal("0", F.txtDeterminant.Text)
			Assert.Equal("1 0 0 / 0 1 0 / 0 0 1", Grid(F.txtIM, 3))
			Assert.Equal("", F._txtSol_1.Text)
		End Using
	End Sub

	<Fact>
	Public Sub SizeTwoSolvesByItsOwnFormula()
		Using F As frmMMMain = Start()
			SetSize(F, "2")
			Solve(F, "2 1 / 5 3", "3 8")
			Assert.Equal("1", F.txtDeterminant.Text)
			Assert.Equal("3 5 / 1 2", Grid(F.txtMinMat, 2))
			' For 2 1 / 5 3 the determinant is 6 - 5 = 1. Elimination yields 3 -1 / -5 2, and (3,
			' 8) maps to 9 - 8 = 1 and -15 + 16 = 1.
			Assert.Equal("3 -1 / -5 2", Grid(F.txtIM, 2))
			Assert.Equal("1 1", Row(F.txtSol, 2))
			F._optMat_1.Checked = True
			Assert.Equal("6 -5 / -5 6", Grid(F.txtMinMat, 2))
		End Using
	End Sub

	<Fact>
	Public Sub EnteringABoxSelectsItsEntry()
		Using F As frmMMMain = Start()
			F._txtY_1.Text = "12"
			F._txtY_1.Select(2, 0)
			F._txtY_1.Focus()
			Assert.Equal(0, F._txtY_1.SelectionStart)
			' The handler asks for 9 characters, but the selection is clamped to the length of the
			' text.
			Assert.Equal(2, F._txtY_1.SelectionLength)
			F._txtMat_11.Text = "345"
			F._txtMat_11.Select(3, 0)
			F._txtMat_11.Focus()
			Assert.Equal(3, F._txtMat_11.SelectionLength)
		End Using
	End Sub

End Class
