Imports System.IO

''' <summary>
''' The library: the audio files of the default folder, each loaded on demand into the chosen cart.
''' </summary>
Public Class Biblio

    Dim audio As New Bass_Audio

    Private Sub Biblio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i = 1 To 16
            combo_cartouche.Items.Add(i)
        Next
        For Each fichier In Directory.GetFiles(Main.dossierdefaut)
            If audio.ExtensionSupporteeoupas(fichier) Then liste_fichiers.Items.Add(fichier)
        Next
    End Sub

    Private Sub btn_charger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_charger.Click
        Player.ChargerCartouche(liste_fichiers.SelectedItem, combo_cartouche.SelectedItem)
    End Sub
End Class
