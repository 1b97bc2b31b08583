Imports System.IO
Public Class Ecriture_fichier
    Public Sub EcrireFichierTexte(ByVal fichier As String, ByVal contenu As String)
        ' Delete first so the new content fully replaces the file; OpenOrCreate alone would keep
        ' old bytes past a shorter write.
        If File.Exists(Main.AppDataFolder & "\" & fichier) Then
            File.Delete(Main.AppDataFolder & "\" & fichier)
        End If
        Dim retour As StreamWriter
        Dim fichierasupprimer As FileStream
        Dim Liste As String = Main.AppDataFolder & "\" & fichier
        fichierasupprimer = New FileStream(Liste, FileMode.OpenOrCreate, FileAccess.Write)
        retour = New StreamWriter(fichierasupprimer)
        retour.WriteLine(contenu)
        retour.Flush()
        retour.Close()
        fichierasupprimer.Close()
    End Sub
End Class
