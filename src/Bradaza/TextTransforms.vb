Friend Class TextTransforms
    Private Shared enabled As Boolean

    Private Shared firstFlag As Boolean = False
    Private Shared secondFlag As Boolean = False
    Private Shared thirdFlag As Boolean = False

    Friend Shared Sub SetEnabled(ByVal value As Boolean)
    End Sub

    Friend Shared Function InvertChars(ByVal text As String) As String
        Dim result As String = ""
        Dim index As Integer

        For index = 0 To text.Length - 1
            ' Only the low byte is kept, so each output code is 255 minus it: "A" (65) becomes
            ' code 190. Codes above 255 lose their high byte and don't round-trip.
            result = result & (ChrW(255 - (AscW(text.Chars(index)) And &HFF)))
        Next

        Return result
    End Function

    Friend Shared Function DecodeBase64Unicode(ByVal text As String) As String
        Dim bytes() As Byte = Convert.FromBase64String(text)
        ' Bytes are read as UTF-16 little-endian, two per character.
        Dim decoded As String = System.Text.Encoding.Unicode.GetString(bytes, 0, bytes.Length)

        Return decoded
    End Function

    Friend Shared Function GetDefaultCount() As Integer
        Return 0
    End Function

    Friend Shared Function GetEmptyObject() As Object
        Return Nothing
    End Function

    Friend Shared Sub Initialize()
    End Sub
End Class
