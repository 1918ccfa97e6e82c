Public Class MELRADEXCrypto

    ''' <summary>
    ''' A reversible transform of a text, keyed by an Integer. The output is hexadecimal, four
    ''' digits a character, so it never holds a "|".
    ''' </summary>
    Public Class Symmetric

        Public Shared Function TranslateTo(ByVal Value As String, ByVal Key As Integer) As String
            Dim Result As New System.Text.StringBuilder(Value.Length * 4)
            For i As Integer = 0 To Value.Length - 1
                Result.Append((AscW(Value(i)) Xor KeyAt(Key, i)).ToString("X4"))
            Next
            Return Result.ToString
        End Function

        ''' <summary>
        ''' Undoes TranslateTo with the same key. Throws when the text is not of TranslateTo's form.
        ''' </summary>
        Public Shared Function TranslateFrom(ByVal Text As String, ByVal Key As Integer) As String
            If Text.Length Mod 4 <> 0 Then Throw New FormatException("The text is not of TranslateTo's form.")
            Dim Result As New System.Text.StringBuilder(Text.Length \ 4)
            For i As Integer = 0 To Text.Length \ 4 - 1
                Result.Append(ChrW(Integer.Parse(Text.Substring(i * 4, 4), Globalization.NumberStyles.AllowHexSpecifier) Xor KeyAt(Key, i)))
            Next
            Return Result.ToString
        End Function

        Private Shared Function KeyAt(ByVal Key As Integer, ByVal Position As Integer) As Integer
            Return CInt((CLng(Key) * (Position + 7) * 40503) And &HFFFF)
        End Function
    End Class
End Class
