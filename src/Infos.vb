''' <summary>
''' Shows a loaded file's path and tags.
''' </summary>
Public Class Infos

    Dim audio As New Bass_Audio

    Public Sub afficher(ByVal url As String)
        ' Every tag starts as an empty string, so any tag that TagsAudio leaves unchanged shows as
        ' an empty value after its label.
        Dim artiste As String = "", titre As String = "", commentaires As String = "", album As String = "", annee As String = ""
        audio.TagsAudio(url, artiste, titre, commentaires, album, annee)
        txt_infos.Text = "Fichier : " & url & vbCrLf & "Artiste : " & artiste & vbCrLf & "Titre : " & titre & vbCrLf &
            "Album : " & album & vbCrLf & "Année : " & annee & vbCrLf & "Commentaire : " & commentaires
        Show()
        Focus()
    End Sub
End Class
