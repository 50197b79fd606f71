Option Strict Off
Option Explicit On
Module modExeStart
    Function ValidPWD(ByRef ProgName As String, ByRef ProgID As String) As Boolean
        Dim Password, EMail As String
        ValidPWD = False
        Password = GetSetting(ProgName, "Startup", "Password", "NONE")
        If Password = "NONE" Then
            ValidPWD = False
        Else
            EMail = GetSetting(ProgName, "Startup", "User", "NONE")
            If EMail = "NONE" Then
                ValidPWD = False
            Else
                If GoodPWD(EMail, ProgID, Password) Then
                    ValidPWD = True
                End If
            End If
        End If
    End Function
    Function Upgrade(ByRef ProgName As String, ByRef ProgID As String) As Boolean
        Dim Password, EMail As String
        Upgrade = False
        EMail = InputBox("Enter the e-mail address you registered with:", ProgName)
        If EMail = "" Then Exit Function
        Password = InputBox("Enter your password:", ProgName)
        If Password = "" Then Exit Function
        If GoodPWD(EMail, ProgID, Password) Then
            SaveSetting(ProgName, "Startup", "User", EMail)
            SaveSetting(ProgName, "Startup", "Password", Password)
            Upgrade = True
        Else
            MsgBox("The password is not valid.", MsgBoxStyle.Exclamation, ProgName)
        End If
    End Function
    Function GoodPWD(ByRef EMail As String, ByRef ProgID As String, ByRef Password As String) As Boolean
        Dim aChar1, aChar2, aChar3, aChar4, aChar5 As Object
        Dim aChar6 As String
        Dim EName As String
        Dim EDomain As String
        Dim M, temp As Object
        Dim TempInt As Short

        ' Strip off any control characters at the end of the eMail address:
        Do While Asc(Right(EMail, 1)) <= 0
            EMail = Left(EMail, Len(EMail) - 1)
        Loop

        M = InStr(EMail, "@")
        Dim D As Integer = InStr(CInt(M), EMail, ".")
        EName = LCase(Left(EMail, M - 1))
        ' The name part must be at least three characters long:
        If Len(EName) < 3 Then EName = EName & "az"
        EDomain = LCase(Mid(EMail, M + 1))

        ' First char of domain plus domain length
        temp = Asc(Left(EDomain, 1)) + Len(EDomain)
        aChar1 = Chr((temp Mod 26) + Asc("A"))
        ' 2nd char of domain plus domain length plus 1
        temp = Asc(Mid(EDomain, 2, 1)) + Len(EDomain) + 1
        aChar2 = Chr((temp Mod 10) + Asc("0"))
        ' 1st char of domain plus productID code first letter, mod 26
        aChar3 = Chr(((Asc(Left(EDomain, 1)) + Asc(Left(ProgID, 1))) Mod 26) + Asc("A"))

        ' first char of name plus length of name plus 2nd char of
        ' Product ID code all mod 10
        TempInt = Asc(Left(EName, 1)) + Len(EName) + Asc(Mid(ProgID, 2, 1))
        aChar4 = Chr((TempInt Mod 10) + Asc("0"))
        ' 2nd char of name plus 3rd char of Product ID code, mod 26
        aChar5 = Chr(((Asc(Mid(EName, 2, 1)) + Asc(Mid(ProgID, 3, 1))) Mod 26) + Asc("A"))
        ' 3rd char of name plus 4th char of Product ID code, mod 10
        aChar6 = Chr(((Asc(Mid(EName, 3, 1)) + Asc(Mid(ProgID, 4, 1))) Mod 10) + Asc("0"))

        If aChar1 + aChar2 + aChar3 + aChar4 + aChar5 + aChar6 = Password Then
            GoodPWD = True
        Else
            GoodPWD = False
        End If
    End Function
End Module
