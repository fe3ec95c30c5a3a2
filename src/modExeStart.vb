Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Module modExeStart
	
	
	''' <summary>
	''' Returns True only when the Startup section holds both a password and a user and GoodPWD
	''' accepts the pair. "NONE" is the default that marks a missing value.
	''' </summary>
	Public Function ValidPWD(ByRef ProgName As String, ByRef ProgID As String) As Boolean
		'***********************************************************
		
		Dim Passwd As String
		Dim Usr As String
		
		Const INI As String = "Startup"
		
		ValidPWD = False
		
		Passwd = GetSetting(ProgName, INI, "Password", "NONE")
		
		' With no stored password the result stays False.
		If Passwd = "NONE" Then
			' first time use, unlicensed
			
		Else
			
			' validate password
			Usr = GetSetting(ProgName, INI, "User", "NONE")
			If Usr = "NONE" Then Exit Function
			If GoodPWD(Usr, ProgID, Passwd) Then
				' is this licensed ??
				ValidPWD = True
			End If
			
		End If
		
	End Function
	
	Public Function GoodPWD(ByRef EMail As String, ByRef ProgID As String, ByRef Password As String) As Boolean
		'***********************************************************
		
		Dim LftLcs As String
		Dim CmpLft, CmpMid, CmpRgt As Object
		Dim LKey As String
		Dim A1, A2 As Object
		Dim A3 As String
		Dim Idx, Idx2 As Object
		Dim DotIdx As Integer
		Dim I As Short
		
		' Drops trailing characters whose code is zero or below, so padding after the address does
		' not change the key.
		While Asc(Right(EMail, 1)) <= 0
			EMail = Left(EMail, Len(EMail) - 1)
		End While
		
		Idx = InStr(EMail, "@")
		DotIdx = InStr(CInt(Idx), EMail, ".")
		
		
		LftLcs = LCase(Left(EMail, Idx - 1))
		
		' Pads the local part so its third character, read below, always exists.
		If Len(LftLcs) < 3 Then LftLcs = LftLcs & "az"
		
		LKey = LCase(Mid(EMail, Idx + 1))
		
		Idx2 = Asc(Left(LKey, 1)) + Len(LKey)
		CmpLft = Chr(Idx2 Mod 26 + 65)
		
		Idx2 = Asc(Mid(LKey, 2, 1)) + Len(LKey) + 1
		CmpMid = Chr(Idx2 Mod 10 + 48)
		
		CmpRgt = Chr((Asc(Left(LKey, 1)) + Asc(Left(ProgID, 1))) Mod 26 + 65)
		I = Asc(Left(LftLcs, 1)) + Len(LftLcs) + Asc(Mid(ProgID, 2, 1))
		A1 = Chr(I Mod 10 + 48)
		
		A2 = Chr((Asc(Mid(LftLcs, 2, 1)) + Asc(Mid(ProgID, 3, 1))) Mod 26 + 65)
		
		A3 = Chr((Asc(Mid(LftLcs, 3, 1)) + Asc(Mid(ProgID, 4, 1))) Mod 10 + 48)

        ' The key has six characters: letter, digit, letter from the domain, then digit, letter,
        ' digit from the local part. ProgID characters 1 to 4 are mixed in.
        If (CmpLft + CmpMid + CmpRgt + A1 + A2 + A3) = Password Then
            GoodPWD = True
        Else
            GoodPWD = False
        End If
		
	End Function
	
	''' <summary>
	''' Asks for the registered e-mail address and the key. A pair that GoodPWD accepts is stored in
	''' the Startup section, where ValidPWD reads it at the next start, and the result is True.
	''' Cancel or an empty answer stores nothing; a refused key is told with a message.
	''' </summary>
	Public Function Upgrade(ByRef ProgName As String, ByRef ProgID As String) As Boolean
		'***********************************************************
		
		Dim Usr As String
		Dim Passwd As String
		Dim Accepted As Boolean
		
		Const INI As String = "Startup"
		
		Upgrade = False
		
		Usr = InputBox("Registered e-mail address:", ProgName)
		If Usr = "" Then Exit Function
		Passwd = InputBox("Key:", ProgName)
		If Passwd = "" Then Exit Function
		
		' GoodPWD throws on an address it can't read, such as one without "@".
		Try
			Accepted = GoodPWD(Usr, ProgID, Passwd)
		Catch
			Accepted = False
		End Try
		If Not Accepted Then
			MsgBox("The key is not valid.", MsgBoxStyle.Exclamation, ProgName)
			Exit Function
		End If
		
		SaveSetting(ProgName, INI, "User", Usr)
		SaveSetting(ProgName, INI, "Password", Passwd)
		Upgrade = True
		
	End Function
End Module
