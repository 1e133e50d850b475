''' <summary>
''' Decodes Base64 text to a string, reading its bytes as UTF-16 little-endian; malformed input
''' throws FormatException.
''' </summary>
Friend Class TextCodec

    Friend Shared Function DecodeBase64Unicode(ByVal value As String) As String
        Dim bytes As Byte() = Convert.FromBase64String(value)
        Dim result As String = System.Text.Encoding.Unicode.GetString(bytes, 0, bytes.Length)
        Return result
    End Function

End Class
