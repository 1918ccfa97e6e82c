Public Class MELRADEXCrypto

    ''' <summary>
    ''' A reversible transform of a text, keyed by an Integer: the text's UTF-8 bytes mixed with a
    ''' key stream, written in Base64, so the output never holds a "|".
    ''' </summary>
    Public Class Symmetric

        Public Shared Function TranslateTo(ByVal Value As String, ByVal Key As Integer) As String
            Return Convert.ToBase64String(Mix(System.Text.Encoding.UTF8.GetBytes(Value), Key))
        End Function

        ''' <summary>
        ''' Undoes TranslateTo with the same key. Throws when the text is not of TranslateTo's form.
        ''' </summary>
        Public Shared Function TranslateFrom(ByVal Text As String, ByVal Key As Integer) As String
            Return System.Text.Encoding.UTF8.GetString(Mix(Convert.FromBase64String(Text), Key))
        End Function

        Private Shared Function Mix(ByVal Bytes() As Byte, ByVal Key As Integer) As Byte()
            Dim Stream As Long = Key
            For i As Integer = 0 To Bytes.Length - 1
                Stream = (Stream * 1103515245L + 12345L) And &H7FFFFFFFL
                Bytes(i) = Bytes(i) Xor CByte((Stream >> 16) And &HFF)
            Next
            Return Bytes
        End Function
    End Class
End Class
