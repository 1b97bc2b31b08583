' Replaces a named file in Main's data folder with the given text plus a line break; deleting
' first means no longer old content survives.
Imports System.IO
Public Class Ecriture_fichier
    Public Sub EcrireFichierTexte(ByVal fichier As String, ByVal contenu As String)
        If File.Exists(Main.AppDataFolder & "\" & fichier) Then
            File.Delete(Main.AppDataFolder & "\" & fichier)
        End If
        Dim ecrivain As StreamWriter
        Dim flux As FileStream
        Dim chemin As String = Main.AppDataFolder & "\" & fichier
        flux = New FileStream(chemin, FileMode.OpenOrCreate, FileAccess.Write)
        ecrivain = New StreamWriter(flux)
        ecrivain.WriteLine(contenu)
        ecrivain.Flush()
        ecrivain.Close()
        flux.Close()
    End Sub
End Class
