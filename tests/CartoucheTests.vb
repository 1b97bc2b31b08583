Imports Un4seen.Bass

Public Class CartoucheTests

    ' The Player's cart, as Main and the carts themselves find it.
    Private Function Cartouche(ByVal numero As Integer) As Pelrivio.Cartouche
        Demarrer()
        Formes.Player.Show()
        Attendre(50)
        Return Formes.Player.Controls("Cartouche" & numero)
    End Function

    Private Function Charger(ByVal cart As Pelrivio.Cartouche, ByVal fichier As String) As Boolean
        cart.url_var = fichier
        Return cart.chargement(fichier)
    End Function

    <Fact>
    Sub Le_chargement_prend_artiste_et_titre_des_tags()
        Executer(Sub()
                     Dim cart = Cartouche(1)
                     Assert.True(Charger(cart, EcrireWav(Path.Combine(Dossier(), "piste.wav"), 2, "Daft Punk", "Veridis Quo")))
                     Assert.Equal("DAFT PUNK", Trouver(cart, "lbl_artiste").Text)
                     Assert.Equal("Veridis Quo", Trouver(cart, "Lbl_titre").Text)
                 End Sub)
    End Sub

    <Fact>
    Sub Sans_tags_le_chargement_lit_le_nom_du_fichier()
        Executer(Sub()
                     Dim cart = Cartouche(2)
                     Assert.True(Charger(cart, EcrireWav(Path.Combine(Dossier(), "Air - La femme d'argent.wav"), 1)))
                     Assert.Equal("AIR", Trouver(cart, "lbl_artiste").Text)
                     Assert.Equal("La femme d'argent", Trouver(cart, "Lbl_titre").Text)
                     ' A dash only in a folder name keeps the whole file name as the artist.
                     Dim tiret = Path.Combine(Dossier(), "a-b")
                     Directory.CreateDirectory(tiret)
                     Assert.True(Charger(cart, EcrireWav(Path.Combine(tiret, "jingle.wav"), 1)))
                     Assert.Equal("JINGLE", Trouver(cart, "lbl_artiste").Text)
                     Assert.Equal("", Trouver(cart, "Lbl_titre").Text)
                 End Sub)
    End Sub

    <Fact>
    Sub Rien_ne_joue_quand_la_licence_est_expiree()
        Executer(Sub()
                     Dim cart = Cartouche(4)
                     Charger(cart, EcrireWav(Path.Combine(Dossier(), "Artiste - Titre.wav"), 2))
                     cart.play()
                     Attendre(100)
                     Assert.False(cart.enlecture())
                     Assert.False(File.Exists(Formes.Main.AppDataFolder & "/_Titre.txt"))
                 End Sub)
    End Sub

    <Fact>
    Sub La_boucle_se_met_et_s_enleve()
        Executer(Sub()
                     Dim cart = Cartouche(5)
                     Charger(cart, EcrireWav(Path.Combine(Dossier(), "boucle.wav"), 1))
                     cart.mettreenboucle()
                     Assert.Equal(BASSFlag.BASS_SAMPLE_LOOP, Bass.BASS_ChannelFlags(cart.stream, 0, 0) And BASSFlag.BASS_SAMPLE_LOOP)
                     cart.mettreenboucle()
                     Assert.Equal(BASSFlag.BASS_DEFAULT, Bass.BASS_ChannelFlags(cart.stream, 0, 0) And BASSFlag.BASS_SAMPLE_LOOP)
                 End Sub)
    End Sub

    <Fact>
    Sub Liberer_vide_la_cartouche()
        Executer(Sub()
                     Dim cart = Cartouche(6)
                     Charger(cart, EcrireWav(Path.Combine(Dossier(), "Artiste - Titre.wav"), 1))
                     Dim flux = cart.stream
                     CType(Trouver(cart, "btn_del"), Button).PerformClick()
                     Assert.Equal("", Trouver(cart, "lbl_artiste").Text)
                     Assert.Equal("", cart.url_var)
                     Assert.Equal(-1, Bass.BASS_ChannelGetLength(flux))
                 End Sub)
    End Sub

    <Fact>
    Sub Un_clic_sur_la_barre_deplace_la_lecture()
        Executer(Sub()
                     Dim cart = Cartouche(7)
                     Charger(cart, EcrireWav(Path.Combine(Dossier(), "long.wav"), 4))
                     Declencher(cart.ProgressBar, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, cart.ProgressBar.Width \ 4, 5, 0))
                     Assert.Equal(Bass.BASS_ChannelGetLength(cart.stream) \ 4, Bass.BASS_ChannelGetPosition(cart.stream))
                 End Sub)
    End Sub

    <Fact>
    Sub A_l_arret_le_minuteur_affiche_la_duree()
        Executer(Sub()
                     Dim cart = Cartouche(8)
                     Charger(cart, EcrireWav(Path.Combine(Dossier(), "long.wav"), 4))
                     cart.intro_var = 1.5
                     cart.selectionner()
                     Attendre(200)
                     Assert.Equal("00:04.00", Trouver(cart, "Chrono").Text)
                     Assert.Equal("00:01.50", Trouver(cart, "lbl_intro").Text)
                     Assert.Equal(Drawing.Color.Gold, Trouver(cart, "lbl_artiste").BackColor)
                 End Sub)
    End Sub
End Class
