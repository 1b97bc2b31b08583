Imports Un4seen.Bass

Public Class CartoucheTests

    ' The Player's cart, as Main and the carts themselves find it.
    Private Function Cartouche(ByVal numero As Integer) As Pelrivio.Cartouche
        Demarrer()
        Formes.Player.Show()
        Attendre(50)
        ' The cart is looked up by control name, and a name that matches no control gives Nothing;
        ' several tests reuse cart 3 or 4, and each one loads its own file first.
        Return Formes.Player.Controls("Cartouche" & numero)
    End Function

    Private Function Charger(ByVal cart As Pelrivio.Cartouche, ByVal fichier As String) As Boolean
        ' url_var is set before chargement, so the cart holds the path as it does when loaded
        ' through the app; chargement's Boolean says whether the file loaded.
        cart.url_var = fichier
        Return cart.chargement(fichier)
    End Function

    ''' <summary>
    ''' Tags written into the wav win over the file name, and the artist is shown upper-cased while
    ''' the title is kept as written.
    ''' </summary>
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
                     ' With no tags, "Air - La femme d'argent" is split at the dash into the
                     ' artist AIR and the title "La femme d'argent".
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

    ''' <summary>
    ''' Without SansLicence, Main.isExpired stays True because the licence service refuses, so play
    ''' must neither start the stream nor write _Titre.txt.
    ''' </summary>
    <Fact>
    Sub Rien_ne_joue_quand_la_licence_est_expiree()
        Executer(Sub()
                     Dim cart = Cartouche(4)
                     Charger(cart, EcrireWav(Path.Combine(Dossier(), "Artiste - Titre.wav"), 2))
                     ' The file is removed first, so its absence afterwards shows that this play
                     ' wrote nothing.
                     File.Delete(Formes.Main.AppDataFolder & "/_Titre.txt")
                     cart.play()
                     Attendre(100)
                     Assert.False(cart.enlecture())
                     Assert.False(File.Exists(Formes.Main.AppDataFolder & "/_Titre.txt"))
                 End Sub)
    End Sub

    ' Runs a test past the licence check, which the refusing licence stand-in keeps set. The main
    ' window's start runs that check, so the window is started first; the fade is short.
    Private Sub SansLicence(ByVal test As Action)
        Executer(Sub()
                     Demarrer()
                     ' The Finally sets isExpired back, so a failing test cannot leave later tests
                     ' running past the licence check.
                     Formes.Main.isExpired = False
                     Try
                         ' A 200 ms fade keeps the stop in Arreter_fait_un_fondu_puis_arrete well
                         ' inside its 2 s wait.
                         Formes.Main.fade = 200
                         test()
                     Finally
                         Formes.Main.isExpired = True
                     End Try
                 End Sub)
    End Sub

    Private Function Bouton(ByVal cart As Pelrivio.Cartouche, ByVal nom As String) As Button
        ' The return narrows Trouver's result to Button; a control of another type named nom would
        ' throw InvalidCastException.
        Return Trouver(cart, nom)
    End Function

    <Fact>
    Sub Lancer_joue_et_ecrit_le_titre_et_le_journal()
        SansLicence(Sub()
                        Dim cart = Cartouche(3)
                        Charger(cart, EcrireWav(Path.Combine(Dossier(), "Artist - Title.wav"), 3))
                        Dim journal = Formes.Main.AppDataFolder & "_Tracklog.txt"
                        ' The count of lines already in the log is taken first, so exactly one
                        ' line added by this start can be checked, whatever earlier tests left
                        ' there.
                        Dim lignes = If(File.Exists(journal), File.ReadAllLines(journal).Length, 0)
                        Bouton(cart, "btn_start").PerformClick()
                        ' Both labels turn Green once the cart is playing.
                        Attendre(2000, Function() Trouver(cart, "lbl_artiste").BackColor = Drawing.Color.Green)
                        Assert.True(cart.enlecture())
                        Assert.Equal(Drawing.Color.Green, Trouver(cart, "Lbl_titre").BackColor)
                        ' _Titre.txt holds the upper-cased artist, a dash and the title as
                        ' written; TrimEnd drops the trailing line break.
                        Assert.Equal("ARTIST - Title", File.ReadAllText(Formes.Main.AppDataFolder & "/_Titre.txt").TrimEnd())
                        Dim ajout = File.ReadAllLines(journal).Skip(lignes)
                        Assert.Single(ajout)
                        Assert.StartsWith("ARTIST - Title", ajout(0))
                        cart.Stopper(False)
                    End Sub)
    End Sub

    <Fact>
    Sub Un_clic_droit_met_en_pause_et_lancer_reprend_au_meme_endroit()
        SansLicence(Sub()
                        Dim cart = Cartouche(3)
                        Charger(cart, EcrireWav(Path.Combine(Dossier(), "pause.wav"), 3))
                        Bouton(cart, "btn_start").PerformClick()
                        ' Positions are in bytes, and waiting until the position passes 4000 makes
                        ' the pause happen mid-play rather than at the start.
                        Attendre(2000, Function() Bass.BASS_ChannelGetPosition(cart.stream) > 4000)
                        ' A right button-up on the start button pauses the cart instead of
                        ' stopping it.
                        Declencher(Bouton(cart, "btn_start"), "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
                        Dim arret = Bass.BASS_ChannelGetPosition(cart.stream)
                        Assert.True(arret > 4000)
                        ' The position is given 200 ms to move, and the check that it did not
                        ' shows the channel is held still.
                        Attendre(200, Function() Bass.BASS_ChannelGetPosition(cart.stream) <> arret)
                        Assert.Equal(arret, Bass.BASS_ChannelGetPosition(cart.stream))
                        Bouton(cart, "btn_start").PerformClick()
                        Assert.True(cart.enlecture())
                        ' The check uses >= rather than =, since playback resumes at once and may
                        ' already have moved on.
                        Assert.True(Bass.BASS_ChannelGetPosition(cart.stream) >= arret)
                        cart.Stopper(False)
                    End Sub)
    End Sub

    <Fact>
    Sub Arreter_fait_un_fondu_puis_arrete()
        SansLicence(Sub()
                        Dim cart = Cartouche(3)
                        Charger(cart, EcrireWav(Path.Combine(Dossier(), "fondu.wav"), 3))
                        Bouton(cart, "btn_start").PerformClick()
                        ' The stop comes right after the start: the labels turn Firebrick while
                        ' the fade runs, and the cart stops once the 200 ms fade is over.
                        Bouton(cart, "btn_stop").PerformClick()
                        Attendre(1000, Function() Trouver(cart, "lbl_artiste").BackColor = Drawing.Color.Firebrick)
                        Assert.Equal(Drawing.Color.Firebrick, Trouver(cart, "Lbl_titre").BackColor)
                        Attendre(2000, Function() Not cart.enlecture())
                        Assert.False(cart.enlecture())
                    End Sub)
    End Sub

    <Fact>
    Sub La_fleche_enchaine_la_premiere_cartouche_du_groupe()
        SansLicence(Sub()
                        ' Cart 4 fades out over Main.fade as cart 1 starts, and so plays to its end.
                        Formes.Main.fade = 1800
                        Dim quatre = Cartouche(4), un = Cartouche(1)
                        Charger(quatre, EcrireWav(Path.Combine(Dossier(), "quatre.wav"), 2))
                        Charger(un, EcrireWav(Path.Combine(Dossier(), "un.wav"), 3))
                        ' The first click on btn_fleche chains cart 4 to cart 1; the click in the
                        ' Finally turns it off again so the chain does not carry into later tests.
                        Bouton(quatre, "btn_fleche").PerformClick()
                        Try
                            Bouton(quatre, "btn_start").PerformClick()
                            ' Cart 1 does not start with cart 4's start but only later, near cart
                            ' 4's end.
                            Assert.False(un.enlecture())
                            Attendre(1000, Function() un.enlecture())
                            Assert.True(un.enlecture())
                            Attendre(3000, Function() Not quatre.enlecture())
                            Assert.False(quatre.enlecture())
                            ' A position past 95% of the byte length shows cart 4 ran nearly to
                            ' its end rather than being cut when cart 1 began.
                            Assert.True(Bass.BASS_ChannelGetPosition(quatre.stream) > Bass.BASS_ChannelGetLength(quatre.stream) * 0.95)
                        Finally
                            Bouton(quatre, "btn_fleche").PerformClick()
                            un.Stopper(False)
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Sub La_boucle_se_met_et_s_enleve()
        SansLicence(Sub()
                        Dim cart = Cartouche(5)
                        Charger(cart, EcrireWav(Path.Combine(Dossier(), "boucle.wav"), 1))
                        cart.mettreenboucle()
                        ' Flags 0 with mask 0 change nothing and only return the current flags,
                        ' and And with BASS_SAMPLE_LOOP isolates the loop bit.
                        Assert.Equal(BASSFlag.BASS_SAMPLE_LOOP, Bass.BASS_ChannelFlags(cart.stream, 0, 0) And BASSFlag.BASS_SAMPLE_LOOP)
                        ' Played past its length, the looping cart starts over and plays on.
                        Dim moitie = Bass.BASS_ChannelGetLength(cart.stream) \ 2
                        Bouton(cart, "btn_start").PerformClick()
                        Attendre(2000, Function() Bass.BASS_ChannelGetPosition(cart.stream) > moitie)
                        ' The position falling back below the half after passing it shows the
                        ' stream wrapped to its start instead of ending.
                        Attendre(2000, Function() Bass.BASS_ChannelGetPosition(cart.stream) < moitie)
                        Assert.True(cart.enlecture())
                        ' mettreenboucle toggles, so this second call clears the loop flag set by
                        ' the first.
                        cart.mettreenboucle()
                        Assert.Equal(BASSFlag.BASS_DEFAULT, Bass.BASS_ChannelFlags(cart.stream, 0, 0) And BASSFlag.BASS_SAMPLE_LOOP)
                        cart.Stopper(False)
                    End Sub)
    End Sub

    <Fact>
    Sub Liberer_vide_la_cartouche()
        Executer(Sub()
                     Dim cart = Cartouche(6)
                     Charger(cart, EcrireWav(Path.Combine(Dossier(), "Artiste - Titre.wav"), 1))
                     ' The handle is kept before the delete so it can be queried afterwards; BASS
                     ' gives -1 as the length of a handle that has been freed.
                     Dim flux = cart.stream
                     Bouton(cart, "btn_del").PerformClick()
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
                     ' A click at a quarter of the bar's width seeks to a quarter of the byte
                     ' length; for example, a 400-pixel bar is clicked at x = 100 and lands at
                     ' length \ 4.
                     Declencher(cart.ProgressBar, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, cart.ProgressBar.Width \ 4, 5, 0))
                     Assert.Equal(Bass.BASS_ChannelGetLength(cart.stream) \ 4, Bass.BASS_ChannelGetPosition(cart.stream))
                 End Sub)
    End Sub

    <Fact>
    Sub A_l_arret_le_minuteur_affiche_la_duree()
        Executer(Sub()
                     Dim cart = Cartouche(8)
                     Charger(cart, EcrireWav(Path.Combine(Dossier(), "long.wav"), 4))
                     ' intro_var is in seconds, so 1.5 shows as "00:01.50"; when stopped, the
                     ' chrono shows the 4 s length as "00:04.00", and Gold marks the selected
                     ' cart.
                     cart.intro_var = 1.5
                     cart.selectionner()
                     Attendre(2000, Function() Trouver(cart, "Chrono").Text = "00:04.00")
                     Assert.Equal("00:04.00", Trouver(cart, "Chrono").Text)
                     Assert.Equal("00:01.50", Trouver(cart, "lbl_intro").Text)
                     Assert.Equal(Drawing.Color.Gold, Trouver(cart, "lbl_artiste").BackColor)
                 End Sub)
    End Sub
End Class
