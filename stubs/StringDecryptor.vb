' Stand-in for EmbeddedAssets.StringDecryptor, whose table of hidden strings is not part of these
' sources. It decodes nothing: every offset gives Nothing.
Namespace EmbeddedAssets
    Public Class StringDecryptor
        Public Shared Function ReadString(ByVal offset As Integer) As String
            Return Nothing
        End Function
    End Class
End Namespace
