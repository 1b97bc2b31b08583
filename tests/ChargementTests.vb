''' <summary>
''' Loads sound files into the Player's carts through the loader window, the library window and the
''' Player's own ChargerCartouche, then checks what the target cart shows. In both windows the
''' chosen file comes from liste_fichiers and the target cart from combo_cartouche, and btn_charger
''' loads nothing into cart 9 until a cart is chosen. The library lists only the sound files of
''' Main.dossierdefaut, so the text file placed beside the wav is left out. A right click on a
''' loaded cart's artist label opens Infos, which shows the path and the tags.
''' </summary>
Public Class ChargementTests

    Private Function Cartouche(ByVal numero As Integer) As Pelrivio.Cartouche
        ' Unlike the lookup in CartoucheTests, this one neither starts the program nor shows the
        ' Player, so each test calls Demarrer before using it.
        Return Formes.Player.Controls("Cartouche" & numero)
    End Function

    <Fact>
    Sub Le_chargeur_charge_le_fichier_choisi_dans_la_cartouche_choisie()
        Executer(Sub()
                     Demarrer()
                     Dim fichier = EcrireWav(Path.Combine(Dossier(), "Moby - Porcelain.wav"), 1)
                     Dim chargeur = Formes.Chargeur
                     chargeur.Show()
                     ' As the file dialog leaves it: the chosen files listed.
                     chargeur.liste_fichiers.Items.Add(fichier)
                     chargeur.liste_fichiers.SelectedIndex = 0
                     ' With no cart chosen in combo_cartouche, this click leaves cart 9 empty.
                     chargeur.btn_charger.PerformClick()
                     Assert.Equal("", Cartouche(9).url_var)
                     chargeur.combo_cartouche.SelectedItem = 9
                     chargeur.btn_charger.PerformClick()
                     Assert.Equal(fichier, Cartouche(9).url_var)
                     ' The artist comes from the file name "Moby - Porcelain", upper-cased.
                     Assert.Equal("MOBY", Trouver(Cartouche(9), "lbl_artiste").Text)
                     chargeur.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub La_bibliotheque_liste_les_sons_du_dossier_par_defaut_et_les_charge()
        Executer(Sub()
                     Demarrer()
                     Dim d = Dossier()
                     Dim son = EcrireWav(Path.Combine(d, "Justice - Genesis.wav"), 1)
                     File.WriteAllText(Path.Combine(d, "notes.txt"), "texte")
                     ' The folder is set before the library is shown, and the list is checked
                     ' right after Show.
                     Formes.Main.dossierdefaut = d
                     Dim biblio = Formes.Biblio
                     biblio.Show()
                     Assert.Equal({son}, biblio.liste_fichiers.Items.Cast(Of String)())
                     biblio.liste_fichiers.SelectedIndex = 0
                     biblio.combo_cartouche.SelectedItem = 10
                     biblio.btn_charger.PerformClick()
                     Assert.Equal(son, Cartouche(10).url_var)
                     Assert.Equal("Genesis", Trouver(Cartouche(10), "Lbl_titre").Text)
                     biblio.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Un_clic_droit_sur_l_artiste_montre_les_tags()
        Executer(Sub()
                     Demarrer()
                     Dim fichier = EcrireWav(Path.Combine(Dossier(), "piste.wav"), 1, "Daft Punk", "Veridis Quo")
                     Formes.Player.ChargerCartouche(fichier, 11)
                     ' The right button on the artist label is what opens the tag window; the
                     ' three Contains checks rely on the labels "Fichier :", "Artiste :" and
                     ' "Titre :".
                     Declencher(Trouver(Cartouche(11), "lbl_artiste"), "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
                     Assert.True(Formes.Infos.Visible)
                     Assert.Contains("Fichier : " & fichier, Formes.Infos.txt_infos.Text)
                     Assert.Contains("Artiste : Daft Punk", Formes.Infos.txt_infos.Text)
                     Assert.Contains("Titre : Veridis Quo", Formes.Infos.txt_infos.Text)
                     Formes.Infos.Close()
                 End Sub)
    End Sub
End Class
