Namespace CSV
    ''' <summary>
    ''' The Polish DOS code page Mazovia: ASCII below 128, above it code page 437 with the Polish
    ''' letters in its place.
    ''' </summary>
    Public Class MazoviaEncoding
        Inherits System.Text.Encoding

        ''' <summary>
        ''' One shared instance, so callers can pass it wherever an Encoding is expected without
        ''' creating their own.
        ''' </summary>
        Public Shared ReadOnly Mazovia As System.Text.Encoding = New MazoviaEncoding()

        ''' <summary>
        ''' The character at position n of this table is the one for byte 128 + n, and both GetBytes
        ''' and GetChars index it, so its order must match the byte order.
        ''' </summary>
        Private Shared ReadOnly Znaki As Char() = ( _
            "ÇüéâäàąçêëèïîćÄĄĘęłôöĆûùŚÖÜ¢Ł¥śƒŹŻóÓńŃźż¿⌐¬½¼¡«»" & _
            "░▒▓│┤╡╢╖╕╣║╗╝╜╛┐└┴┬├─┼╞╟╚╔╩╦╠═╬╧╨╤╥╙╘╒╓╫╪┘┌█▄▌▐▀" & _
            "αßΓπΣσµτΦΘΩδ∞φε∩≡±≥≤⌠⌡÷≈°∙·√ⁿ²■" & ChrW(160)).ToCharArray()

        ''' <summary>
        ''' GetBytes writes one byte per character, so the byte count is the character count
        ''' whatever the characters are.
        ''' </summary>
        Public Overrides Function GetByteCount(ByVal chars() As Char, ByVal index As Integer, ByVal count As Integer) As Integer
            Return count
        End Function

        Public Overrides Function GetBytes(ByVal chars() As Char, ByVal charIndex As Integer, ByVal charCount As Integer, ByVal bytes() As Byte, ByVal byteIndex As Integer) As Integer
            For i As Integer = 0 To charCount - 1
                Dim c As Char = chars(charIndex + i)
                ' Below 128 the byte is the character code itself: "A" (65) gives byte 65.
                If AscW(c) < 128 Then
                    bytes(byteIndex + i) = CByte(AscW(c))
                Else
                    ' A character missing from the table gives -1 and is written as "?"; a table
                    ' character at position 3 gives byte 131.
                    Dim n As Integer = Array.IndexOf(Znaki, c)
                    bytes(byteIndex + i) = IIf(n < 0, CByte(AscW("?"c)), CByte(128 + n))
                End If
            Next
            Return charCount
        End Function

        Public Overrides Function GetCharCount(ByVal bytes() As Byte, ByVal index As Integer, ByVal count As Integer) As Integer
            Return count
        End Function

        Public Overrides Function GetChars(ByVal bytes() As Byte, ByVal byteIndex As Integer, ByVal byteCount As Integer, ByVal chars() As Char, ByVal charIndex As Integer) As Integer
            For i As Integer = 0 To byteCount - 1
                Dim b As Byte = bytes(byteIndex + i)
                ' Byte 131 reads table position 3, which reverses what GetBytes does.
                chars(charIndex + i) = If(b < 128, ChrW(b), Znaki(b - 128))
            Next
            Return byteCount
        End Function

        ''' <summary>
        ''' No character takes more than one byte, and no byte gives more than one character, so the
        ''' maximum equals the input count.
        ''' </summary>
        Public Overrides Function GetMaxByteCount(ByVal charCount As Integer) As Integer
            Return charCount
        End Function

        Public Overrides Function GetMaxCharCount(ByVal byteCount As Integer) As Integer
            Return byteCount
        End Function
    End Class
End Namespace
