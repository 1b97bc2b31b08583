''' <summary>
''' Checks the main window's start and close, the two text-file writers and the bounds of the custom
''' progress bar. A fresh start while the licence service refuses leaves the window expired, with
''' the player, loader, streaming and library buttons disabled and the Player hidden. Closing asks a
''' question answered through Reponse: No keeps the window open and saves nothing, while Yes writes
''' fade, lane name, port and folder to Reglages, which the next start reads back. The bar test pins
''' how each bound pushes the other and how Pas and Valeur are clamped.
''' </summary>
Public Class MainTests

    <Fact>
    Sub Le_demarrage_s_arrete_a_la_licence_refusee()
        Executer(Sub()
                     ' A new main window, as at the program's start.
                     Formes.Main.Dispose()
                     Formes.Player.Hide()
                     Formes.Main.Show()
                     Attendre(300)
                     Dim m = Formes.Main
                     ' The refused start must have shown at least one message.
                     Assert.True(Messages.Count >= 1)
                     Assert.True(m.isExpired)
                     ' Or on Booleans evaluates all three, so any one of them being True fails the
                     ' test.
                     Assert.False(m.isActivated Or m.isTrial Or m.isUSB)
                     For Each bouton In {"btn_player", "chargeur_btn", "btn_streaming", "bouton_biblio"}
                         Assert.False(Trouver(m, bouton).Enabled)
                     Next
                     Assert.False(Formes.Player.Visible)
                 End Sub)
    End Sub

    <Fact>
    Sub Fermer_avec_Oui_enregistre_les_reglages_et_Non_garde_la_fenetre()
        Executer(Sub()
                     Demarrer()
                     Dim m = Formes.Main
                     m.fade = 2345
                     m.Voie_A = "Matin"
                     m.ServerPort = 9000
                     Dim absent = Path.Combine(Dossier(), "absent")
                     m.dossierdefaut = absent
                     ' With No as the answer to the close prompt, the close is cancelled and no
                     ' setting is written.
                     Reponse = DialogResult.No
                     m.Close()
                     Attendre(200)
                     Assert.True(m.Visible)
                     Assert.NotEqual(2345, Reglages.fade)

                     Reponse = DialogResult.Yes
                     m.Close()
                     ' With Yes the window saves and is disposed; up to 2 s is allowed for that.
                     Attendre(2000, Function() m.IsDisposed)
                     Assert.True(m.IsDisposed)
                     Assert.Equal(2345, Reglages.fade)
                     Assert.Equal("Matin", Reglages.voie_a)
                     Assert.Equal(9000, Reglages.ServerPort)
                     Assert.Equal(absent, Reglages.dossierdefaut)
                     ' A new start reads them back.
                     Demarrer()
                     Assert.Equal(2345, Formes.Main.fade)
                     Assert.Equal("Matin", Formes.Main.Voie_A)
                     ' A stored folder that is gone falls back to My Music.
                     Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.MyMusic), Formes.Main.dossierdefaut)
                 End Sub)
    End Sub

    <Fact>
    Sub ErrorLogger_ecrit_son_enregistrement()
        Executer(Sub()
                     Dim Log As New Pelrivio.ErrorLogger
                     Log.WriteToErrorLog("le message", "la pile", "le titre")
                     Dim texte = File.ReadAllText(Formes.Main.AppDataFolder & "/errorlog/errlog.txt")
                     ' The fields are separated by vbCr alone, not by CR LF.
                     Assert.Contains("Title: le titre" & vbCr & "Message: le message" & vbCr & "StackTrace: la pile" & vbCr, texte)
                 End Sub)
    End Sub

    <Fact>
    Sub Ecriture_fichier_remplace_tout_le_contenu()
        Executer(Sub()
                     Dim ecriture As New Pelrivio.Ecriture_fichier
                     ecriture.EcrireFichierTexte("_Essai.txt", "un texte bien plus long")
                     ' Writing a long text and then a short one shows the file is replaced; a
                     ' leftover tail of the long text would fail the exact match.
                     ecriture.EcrireFichierTexte("_Essai.txt", "court")
                     Assert.Equal("court" & Environment.NewLine, File.ReadAllText(Formes.Main.AppDataFolder & "/_Essai.txt"))
                 End Sub)
    End Sub

    <Fact>
    Sub ProgressBar_garde_ses_bornes()
        Executer(Sub()
                     Dim barre As New Pelrivio.ProgressBar
                     barre.Min = 50
                     ' Min 50 then Max 20 pushes Max up to Min + 1 = 51; Max 100 then Min 150
                     ' pulls Min down to Max − 1 = 99; and Min 0 then Max 0 gives Max 1, so Max
                     ' always stays above Min.
                     barre.Max = 20
                     Assert.Equal(51, barre.Max)
                     barre.Max = 100
                     barre.Min = 150
                     Assert.Equal(99, barre.Min)
                     barre.Min = 0
                     barre.Max = 0
                     Assert.Equal(1, barre.Max)
                     barre.Max = 100
                     ' Pas is capped at 100 here. With a step of 5, Incrémente from 98 stops at
                     ' Max 100, and Décrémente from 3 stops at 0.
                     barre.Pas = 250
                     Assert.Equal(100, barre.Pas)
                     barre.Pas = 5
                     barre.Valeur = 98
                     barre.Incrémente()
                     Assert.Equal(100, barre.Valeur)
                     barre.Valeur = 3
                     barre.Décrémente()
                     Assert.Equal(0, barre.Valeur)
                 End Sub)
    End Sub
End Class
