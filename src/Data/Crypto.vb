Namespace Passwordstate

    Public Class Crypto

        ' Each character XORed with the repeating key, written as two hexadecimal digits so that it travels in a query string.
        Public Shared Function XOREncryption(ByVal Key As String, ByVal Text As String) As String
            Dim Result As New StringBuilder()
            For i As Integer = 0 To Text.Length - 1
                Result.Append((AscW(Text(i)) Xor AscW(Key(i Mod Key.Length))).ToString("X2"))
            Next
            Return Result.ToString()
        End Function

    End Class

End Namespace
