''' <summary>
''' The loader: picks audio files and loads the chosen one into the chosen cart of the Player.
''' </summary>
Public Class Chargeur

    Private Sub Chargeur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i = 1 To 16
            combo_cartouche.Items.Add(i)
        Next
    End Sub

    Private Sub btn_parcourir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_parcourir.Click
        Dim openFileDialog1 As New OpenFileDialog
        With openFileDialog1
            .Filter = Main.Filtres
            .Multiselect = True
            .InitialDirectory = Main.dossierdefaut
            If .ShowDialog = DialogResult.OK Then liste_fichiers.Items.AddRange(.FileNames)
        End With
    End Sub

    Private Sub btn_charger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_charger.Click
        Player.ChargerCartouche(liste_fichiers.SelectedItem, combo_cartouche.SelectedItem)
    End Sub
End Class
