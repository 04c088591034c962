''' <summary>
''' Checks a registration: ValidPWD tests the e-mail and password saved in the program's Startup
''' settings, and Upgrade prompts for them and saves them only if they pass. Both rely on GoodPWD,
''' which builds a six-character code from the e-mail and ProgID and compares it with the password.
''' </summary>
Module modExeStart
	Function ValidPWD(ByRef ProgName As String, ByRef ProgID As String) As Boolean
		' return true if correct pwd is in system ...
		Dim password As String, user As String
		Dim B As Boolean = False
		
		password = GetSetting(ProgName, "Startup", "Password", "NONE")
		' "NONE" is the default when nothing is saved, so an unregistered program returns False.
		If password = "NONE" Then
		Else
			user = GetSetting(ProgName, "Startup", "User", "NONE")
			
			If user <> "NONE" Then
				If GoodPWD(user, ProgID, password) Then
					B = True
				End If
			End If
		End If
		
		ValidPWD = B
	End Function
	
	Function Upgrade(ByRef ProgName As String, ByRef ProgID As String) As Boolean
		' ask for the registered e-mail and password; save them if they are good ...
		Dim password As String, user As String
		Dim B As Boolean = False
		
		user = InputBox("Registered E-Mail Address", "Upgrade")
		If user = "" Then
		Else
			password = InputBox("Password", "Upgrade")
			If password = "" Then
			ElseIf InStr(user, "@") > 0 AndAlso GoodPWD(user, ProgID, password) Then
				SaveSetting(ProgName, "Startup", "User", user)
				SaveSetting(ProgName, "Startup", "Password", password)
				B = True
			Else
				MsgBox("Registration NOT Valid", MsgBoxStyle.OKOnly, "Upgrade " & "ERROR")
			End If
		End If
		
		Upgrade = B
	End Function
	
	Function GoodPWD(ByRef EMail As String, ByRef ProgID As String, ByRef Password As String) As Boolean
		Dim X, Y, Z, T, A As Object
		Dim V As String
		Dim S, U As String
		Dim I1, I As Object
		Dim I2 As Integer
		Dim J As Short
		
		GoodPWD = False
		
		' Because EMail is ByRef, trimming the trailing zero-code characters also changes the
		' caller's string.
		Do While Asc(Microsoft.VisualBasic.Right(EMail, 1)) <= 0
			EMail = Microsoft.VisualBasic.Left(EMail, Len(EMail) - 1)
		Loop 
		
		I1 = InStr(EMail, "@")
		I2 = InStr((I1), EMail, ".") '9-25-2006 handle yahoo address has 2 or more .
		S = LCase(Microsoft.VisualBasic.Left(EMail, (I1 - 1)))
		' Padding makes sure Mid(S, 3, 1) below always finds a third character.
		If Len(S) < 3 Then
			S = S & "az"
		End If
		U = LCase(Microsoft.VisualBasic.Mid(EMail, (I1 + 1)))
		
		I = Asc(Microsoft.VisualBasic.Left(U, 1)) + Len(U)
		' Example: for domain "ab.cd", "a" is 97 and the length is 5, so 102 Mod 26 = 24, and X is
		' "Y".
		X = Chr((I Mod 26) + 65)
		
		I = Asc(Mid(U, 2, 1)) + Len(U) + 1
		Y = Chr((I Mod 10) + 48)
		
		Z = Chr(((Asc(Microsoft.VisualBasic.Left(U, 1)) + Asc(Microsoft.VisualBasic.Left(ProgID, 1))) Mod 26) + 65)
		
		J = Asc(Microsoft.VisualBasic.Left(S, 1)) + Len(S) + Asc(Mid(ProgID, 2, 1))
		T = Chr((J Mod 10) + 48)
		
		A = Chr(((Asc(Mid(S, 2, 1)) + Asc(Mid(ProgID, 3, 1))) Mod 26) + 65)
		
		V = Chr(((Asc(Mid(S, 3, 1)) + Asc(Mid(ProgID, 4, 1))) Mod 10) + 48)
		
		' Letters come out uppercase and digits 0–9, alternating, so the match is exact and
		' case-sensitive.
		If (X + Y + Z + T + A + V) = Password Then
			GoodPWD = True
		Else
			GoodPWD = False
		End If
	End Function
End Module
