''' <summary>
''' Encrypt shifts each character code up by 15 and Decrypt shifts it down by 15, so Decrypt undoes
''' Encrypt; "A" (65) becomes "P" (80).
''' </summary>
Module Modulo_Registrazione
    Function Encrypt(ByVal strText As String) As String
        Dim I As Single
        For I = 1 To Len(strText)
            Dim s As String = Mid(strText, I, 1)
            Encrypt = Encrypt + Chr(Asc(s) + 15)
        Next
    End Function

    Function Decrypt(ByVal strText As String) As String
        Dim i As Single
        For i = 1 To Len(strText)
            Dim s As String = Mid(strText, i, 1)
            Decrypt = Decrypt + Chr(Asc(s) - 15)
        Next
    End Function
End Module
