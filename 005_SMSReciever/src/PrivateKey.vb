''' <summary>
''' Reversible encryption of the values School SMS and its tools keep in the registry, and the
''' registered flag that frmRegister sets. An empty text stays empty.
''' </summary>
Module PrivateKey
    Public boolRegistered As Boolean
    Private Const strKey As String = "PriroRioSchoolSMS"

    Public Function Encrypt(ByVal strText As String) As String
        Dim sbResult As New System.Text.StringBuilder
        For i As Integer = 0 To strText.Length - 1
            sbResult.Append((AscW(strText.Chars(i)) Xor AscW(strKey.Chars(i Mod strKey.Length))).ToString("X4"))
        Next
        Return sbResult.ToString
    End Function

    Public Function Decrypt(ByVal strText As String) As String
        Dim sbResult As New System.Text.StringBuilder
        For i As Integer = 0 To strText.Length \ 4 - 1
            sbResult.Append(ChrW(Convert.ToInt32(strText.Substring(i * 4, 4), 16) Xor AscW(strKey.Chars(i Mod strKey.Length))))
        Next
        Return sbResult.ToString
    End Function
End Module
