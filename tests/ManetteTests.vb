Imports System.Threading

Public Class ManetteTests

    Private Function DossierPads(ByVal avecPad As Boolean) As String
        ' Each call uses a fresh folder, and SLIMDX_INPUT_DIR points the gamepad input there; with
        ' avecPad, a FIFO named js0 is made in it with mkfifo, which needs a Unix host.
        Dim d = Dossier()
        If avecPad Then Process.Start("mkfifo", Path.Combine(d, "js0")).WaitForExit()
        ' The variable is set after the FIFO exists, so the device list already holds js0 when the
        ' window is shown.
        Environment.SetEnvironmentVariable("SLIMDX_INPUT_DIR", d)
        Return d
    End Function

    <Fact>
    Sub Une_manette_se_choisit_et_ses_boutons_vont_aux_voies()
        Executer(Sub()
                     Demarrer()
                     Dim pad = Path.Combine(DossierPads(True), "js0")
                     Dim fenetre = Formes.StartsUsb
                     fenetre.Show()
                     Assert.Equal({"js0"}, fenetre.deviceslist.Items.Cast(Of String)())
                     fenetre.deviceslist.SelectedIndex = 0
                     CType(Trouver(fenetre, "btn_save"), Button).PerformClick()
                     ' Saving stores the entry of deviceslistgui at the chosen index, not the
                     ' device name.
                     Assert.Equal(fenetre.deviceslistgui.Items(0), Reglages.GamepadGui)

                     ' The pad presses its button 3: a js_event of type button, value 1.
                     Using ecriture As New FileStream(pad, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
                         ecriture.Write({0, 0, 0, 0, 1, 0, 1, 3}, 0, 8)
                         ecriture.Flush()
                         Attendre(1000, Function() fenetre.lbl_buttonpressed.Text = "3")
                         Assert.Equal("3", Formes.Player.LastGamePadButtonPressed)
                         Assert.Equal("3", fenetre.lbl_buttonpressed.Text)
                         ' btn_saveB stores the last button pressed as lane B's button.
                         fenetre.btn_saveB.PerformClick()
                         Assert.Equal("3", Reglages.GP_B)
                     End Using
                     Formes.Player.ReleaseGamePadDevice()
                     fenetre.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Sans_manette_les_listes_sont_vides_et_rien_ne_s_enregistre()
        Executer(Sub()
                     Demarrer()
                     ' With no FIFO the folder is empty, so both lists stay empty, and saving with
                     ' nothing chosen keeps GamepadGui as it was.
                     DossierPads(False)
                     Dim avant = Reglages.GamepadGui
                     Dim fenetre = Formes.StartsUsb
                     fenetre.Show()
                     Assert.Empty(fenetre.deviceslist.Items)
                     Assert.Empty(fenetre.deviceslistgui.Items)
                     CType(Trouver(fenetre, "btn_save"), Button).PerformClick()
                     Assert.Equal(avant, Reglages.GamepadGui)
                     fenetre.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Sans_l_edition_USB_configurer_les_departs_propose_l_achat()
        Executer(Sub()
                     Demarrer()
                     Dim config = Formes.Configuration
                     config.Show()
                     ' The main window is not in the USB edition, so this click gives exactly one
                     ' purchase message and StartsUsb stays hidden.
                     config.btn_configure_starts.PerformClick()
                     Attendre(300, Function() Messages.Count > 0)
                     Assert.Single(Messages)
                     Assert.False(Formes.StartsUsb.Visible)
                     config.Close()
                 End Sub)
    End Sub
End Class
