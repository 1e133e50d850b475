''' <summary>
''' The names of this part are kept as they are written: DecodeBase64String returns its argument
''' as it is, so that hidden names stay hidden and still agree with each other.
''' </summary>
Friend Class TextCodec

    Friend Shared Function DecodeBase64String(ByVal value As String) As String
        Return value
    End Function

End Class
