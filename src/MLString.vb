''' <summary>
''' Gives the interface text that MultiLang holds for a number, read from its property
''' LocalizedText plus that number, or the text passed in where MultiLang has none.
''' </summary>
Public Module MLString
    Public Function ml_string(ByVal StringID As Integer, ByVal Text As String) As String
        Dim propriete = GetType(MultiLang).GetProperty("LocalizedText" & StringID, Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
        If propriete Is Nothing Then Return Text
        Try
            Return If(CStr(propriete.GetValue(Nothing, Nothing)), Text)
        Catch ex As Exception
            ' MultiLang's resources can't be found: the text passed in stays.
            Return Text
        End Try
    End Function
End Module
