''' <summary>
''' Drives the configuration, hotkey, streaming and trial-extension windows and checks where each
''' setting lands. The fade box, mode, language and sound-card choices take effect as soon as they
''' change, while lane names, hotkeys and streaming fields are kept only when their save button is
''' clicked. Messages counts the message boxes shown, and it is used wherever an action is refused
''' or finds nothing to open. Tests that change a shared choice set it back afterwards.
''' </summary>
Public Class ReglagesTests

    Private Function Configuration() As Pelrivio.Configuration
        ' The window is shown after a start and the same window is returned each time, so a choice
        ' left changed by one test is seen by the next.
        Demarrer()
        Formes.Configuration.Show()
        Return Formes.Configuration
    End Function

    <Fact>
    Sub La_duree_du_fondu_ne_prend_que_des_chiffres()
        Executer(Sub()
                     Dim config = Configuration()
                     Dim lettre As New KeyPressEventArgs("a"c)
                     Declencher(config.fadebox, "OnKeyPress", lettre)
                     ' Handled set to True means the letter is swallowed, while a digit is let
                     ' through.
                     Assert.True(lettre.Handled)
                     Dim chiffre As New KeyPressEventArgs("5"c)
                     Declencher(config.fadebox, "OnKeyPress", chiffre)
                     Assert.False(chiffre.Handled)
                     config.fadebox.Text = "2500"
                     Assert.Equal(2500, Formes.Main.fade)
                     ' 99999999999 is beyond the Integer range, so fade keeps its last value,
                     ' 2500.
                     config.fadebox.Text = "99999999999"
                     Assert.Equal(2500, Formes.Main.fade)
                 End Sub)
    End Sub

    <Fact>
    Sub Mode_et_langue_vont_dans_les_reglages()
        Executer(Sub()
                     Dim config = Configuration()
                     Assert.Equal("Carts", config.box_fonctionnement.SelectedItem)
                     config.box_fonctionnement.SelectedItem = "Playlist"
                     config.combo_lang.SelectedItem = "Deutsch"
                     Assert.Equal("Playlist", Reglages.modefonctionnement)
                     Assert.Equal("Deutsch", Reglages.Language)
                     ' The mode and language are put back to Carts and English, since Reglages
                     ' keeps them for later tests and starts.
                     config.box_fonctionnement.SelectedItem = "Carts"
                     config.combo_lang.SelectedItem = "English"
                 End Sub)
    End Sub

    <Fact>
    Sub Les_noms_des_voies_vont_a_Main_et_au_Player_a_l_enregistrement()
        Executer(Sub()
                     Dim config = Configuration()
                     config.txt_voie_a.Text = "Jingles"
                     config.txt_voie_d.Text = "Pubs"
                     ' Typing alone does not reach Main; only btn_sav_denomination copies the
                     ' names, and lane D's name goes to the Player's voie_d label.
                     Assert.NotEqual("Jingles", Formes.Main.Voie_A)
                     config.btn_sav_denomination.PerformClick()
                     Assert.Equal("Jingles", Formes.Main.Voie_A)
                     Assert.Equal("Pubs", Formes.Player.voie_d.Text)
                 End Sub)
    End Sub

    <Fact>
    Sub Supprimer_le_logo_l_enleve_partout()
        Executer(Sub()
                     Dim config = Configuration()
                     Formes.Main.logo_box_url = "/tmp/logo.gif"
                     Formes.Player.logo_box.ImageLocation = "/tmp/logo.gif"
                     config.btn_dellogo.PerformClick()
                     Assert.Equal("", Formes.Main.logo_box_url)
                     Assert.Equal("", config.txt_logo_box.Text)
                     ' After the delete, the Player's ImageLocation is Nothing rather than an
                     ' empty string.
                     Assert.Null(Formes.Player.logo_box.ImageLocation)
                 End Sub)
    End Sub

    <Fact>
    Sub Les_cartes_son_montrent_et_reglent_celles_de_Main()
        Executer(Sub()
                     Dim config = Configuration()
                     CType(Trouver(config, "Bouton_carteson"), Button).PerformClick()
                     Dim cartes = Formes.carteson
                     Assert.True(cartes.Visible)
                     Assert.Equal({"No sound", "Default"}, cartes.combo_b.Items.Cast(Of String)())
                     ' The selected index is the card number stored in Main, so index 0 is "No
                     ' sound".
                     Assert.Equal(Formes.Main.cartesonB, cartes.combo_b.SelectedIndex)
                     cartes.combo_b.SelectedIndex = 0
                     Assert.Equal(0, Formes.Main.cartesonB)
                     cartes.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Le_journal_sans_lecteur_html_donne_un_message()
        Executer(Sub()
                     Dim config = Configuration()
                     ' Neither log opens without an HTML viewer, so each button adds exactly one
                     ' message.
                     config.Button4.PerformClick()
                     Attendre(300, Function() Messages.Count > 0)
                     Assert.Single(Messages)
                     config.btn_log.PerformClick()
                     Attendre(300, Function() Messages.Count > 1)
                     Assert.Equal(2, Messages.Count)
                 End Sub)
    End Sub

    <Fact>
    Sub Une_touche_s_enregistre_pour_l_action_choisie()
        Executer(Sub()
                     Demarrer()
                     Dim touches = Formes.Hotkeys
                     touches.Show()
                     touches.combo_carts.SelectedItem = "Pause"
                     ' A key-down on the form is captured for the action chosen in combo_carts,
                     ' and saving "Pause" writes the key code to HK_13.
                     Declencher(touches, "OnKeyDown", New KeyEventArgs(Keys.K))
                     touches.btn_save.PerformClick()
                     Assert.Equal(CInt(Keys.K), Reglages.HK_13)
                     ' Moving the selection away and back shows that lbl_key is reloaded from the
                     ' stored key.
                     touches.combo_carts.SelectedIndex = 0
                     touches.combo_carts.SelectedItem = "Pause"
                     Assert.Equal("K", touches.lbl_key.Text)
                     touches.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Sans_touche_enregistrer_ne_change_rien()
        Executer(Sub()
                     Demarrer()
                     Dim touches = Formes.Hotkeys
                     touches.Show()
                     touches.combo_carts.SelectedItem = "Vol +"
                     Dim avant = Reglages.HK_PB
                     ' No key was pressed before saving, so HK_PB keeps its earlier value.
                     touches.btn_save.PerformClick()
                     Assert.Equal(avant, Reglages.HK_PB)
                     touches.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Le_streaming_montre_et_garde_les_champs_de_Main()
        Executer(Sub()
                     Demarrer()
                     Dim diffusion = Formes.Streaming
                     diffusion.Show()
                     Assert.Equal(Formes.Main.ServerAddress, diffusion.txt_serveur.Text)
                     diffusion.txt_serveur.Text = "radio.local"
                     diffusion.txt_port.Text = "huit mille"
                     ' A non-numeric port is refused with one message and none of the fields is
                     ' copied to Main, not even the valid server name.
                     diffusion.btn_enregistrer.PerformClick()
                     Attendre(300, Function() Messages.Count > 0)
                     Assert.Single(Messages)
                     Assert.NotEqual("radio.local", Formes.Main.ServerAddress)
                     diffusion.txt_port.Text = "8010"
                     ' An unchecked public box is stored in Main as PublicFlag 0.
                     diffusion.chk_public.Checked = False
                     diffusion.btn_enregistrer.PerformClick()
                     Assert.Equal("radio.local", Formes.Main.ServerAddress)
                     Assert.Equal(8010, Formes.Main.ServerPort)
                     Assert.Equal(0, Formes.Main.PublicFlag)
                     diffusion.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub La_prolongation_d_essai_est_refusee()
        Executer(Sub()
                     Demarrer()
                     Dim prolongation As New Pelrivio.TrialExtension
                     prolongation.Show()
                     ' An empty code and then a code the licence service refuses each give a
                     ' message, the two messages differ, and the dialog result never becomes OK.
                     prolongation.btn_ok.PerformClick()
                     Attendre(300, Function() Messages.Count > 0)
                     prolongation.txt_code.Text = "ABCD-1234"
                     prolongation.btn_ok.PerformClick()
                     Attendre(300, Function() Messages.Count > 1)
                     Assert.Equal(2, Messages.Count)
                     Assert.NotEqual(Messages(0), Messages(1))
                     Assert.NotEqual(DialogResult.OK, prolongation.DialogResult)
                     prolongation.Close()
                 End Sub)
    End Sub
End Class
