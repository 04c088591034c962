Imports Xunit

Public Class UpgradeTests

	<Fact>
	Public Sub RefusedUpgradeLeavesTheFormUnregistered()
		Using F As frmMMMain = Start()
			' A wrong password, an e-mail without "@", then Cancel at each prompt.
			Assert.Equal({"Upgrade ERROR"}, Answering(Sub() F.cmdUpgrd.PerformClick(), "user@example.com", "WRONG1"))
			Assert.Equal({"Upgrade ERROR"}, Answering(Sub() F.cmdUpgrd.PerformClick(), "user.example.com", "A1B2C3"))
			Assert.Empty(Answering(Sub() F.cmdUpgrd.PerformClick(), "user@example.com", Cancel))
			Assert.Empty(Answering(Sub() F.cmdUpgrd.PerformClick(), Cancel))
			Assert.True(F.cmdUpgrd.Visible)
			' The default comes back, so nothing was stored; frmMMMain_Load treats that same value
			' as no registration.
			Assert.Equal("NONE", GetSetting("MatrixMath", "Startup", "Password", "NONE"))
			' With Upgrd unset, Leave shows the error and puts "3" back. MatS is already 3, so no
			' resize runs.
			Assert.Equal({"Upgrade ERROR"}, Answering(Sub() SetSize(F, "4")))
			Assert.Equal("3", F.txtMatSize.Text)
			Assert.False(F._txtMat_44.Visible)
		End Using
	End Sub

	<Fact>
	Public Sub SavedWrongPasswordIsRefusedAtStart()
		SaveSetting("MatrixMath", "Startup", "User", "user@example.com")
		' The stored password is not "NONE", so Load calls ValidPWD; the button staying visible
		' shows that Upgrd was not set.
		SaveSetting("MatrixMath", "Startup", "Password", "WRONG1")
		Try
			Using F As frmMMMain = Start()
				Assert.True(F.cmdUpgrd.Visible)
				Assert.Equal({"Upgrade ERROR"}, Answering(Sub() SetSize(F, "4")))
			End Using
		Finally
			' The Finally block removes the section even when an assertion fails, so later tests
			' read "NONE".
			DeleteSetting("MatrixMath")
		End Try
	End Sub

	<Fact>
	Public Sub BehindTheCheckSizesFourToSixSolveAndSevenIsRefused()
		' min(i, j) has determinant 1 and a tridiagonal inverse: 2 down the diagonal but 1 last, -1 beside it.
		Using F As frmMMMain = Start()
			' Sets Upgrd directly, without going through the prompts, so sizes above 3 pass the
			' check in txtMatSize_Leave.
			Upgraded(F)
			For N As Short = 4 To 6
				SetSize(F, CStr(N))
				Dim Rows As New List(Of String), Inverse As New List(Of String)
				For I As Integer = 1 To N
					Dim RowI As New List(Of Integer), InverseI As New List(Of Integer)
					For J As Integer = 1 To N
						RowI.Add(Math.Min(I, J))
						' For N = 4 this gives inverse row 1 as 2 -1 0 0 and the last row as 0 0
						' -1 1.
						InverseI.Add(If(J = I, If(I = N, 1, 2), If(Math.Abs(J - I) = 1, -1, 0)))
					Next
					Rows.Add(String.Join(" ", RowI))
					Inverse.Add(String.Join(" ", InverseI))
				Next
				' An empty vector splits into one blank entry, which Val reads as 0; only the
				' determinant and inverse are checked.
				Solve(F, String.Join(" / ", Rows), "")
				Assert.Equal("1", F.txtDeterminant.Text)
				Assert.Equal(String.Join(" / ", Inverse), Grid(F.txtIM, N))
			Next
			' A size of 7 passes the upgrade check but is over 6, so the text becomes "6". MatS is
			' already 6, so nothing is resized.
			Assert.Equal({"Matrix Dimension ERROR"}, Answering(Sub() SetSize(F, "7")))
			Assert.Equal("6", F.txtMatSize.Text)
		End Using
	End Sub

End Class
