''' <summary>
''' Lets the user edit application settings and writes each change straight into shared state:
''' fields on Main, controls on the Player form, and My.Settings. Load copies the current values
''' into the controls. After that, the fade box and the two combo boxes write back as soon as they
''' change, while the folder, logo and track names change only through their buttons. Several
''' buttons open a log page in the system's default HTML handler and show a localized message if
''' that fails.
''' </summary>
Public Class Configuration

    Private Sub Configuration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Setting Text here raises fadebox_TextChanged, which parses the text back into Main.fade,
        ' so the value only makes a round trip.
        fadebox.Text = Main.fade.ToString


        txt_dossierdefaut.Text = Main.dossierdefaut
        ' This can raise SelectedIndexChanged, whose handler writes the same string back into
        ' My.Settings.
        box_fonctionnement.SelectedItem = My.Settings.modefonctionnement
        combo_lang.SelectedItem = My.Settings.Language
        ' The track names are read from the Player labels, not from Main, so the boxes show what
        ' the player currently displays.
        txt_voie_a.Text = Player.voie_a.Text
        txt_voie_b.Text = Player.voie_b.Text
        txt_voie_c.Text = Player.voie_c.Text
        txt_voie_d.Text = Player.voie_d.Text

        txt_logo_box.Text = Main.logo_box_url


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' A bare file name is resolved against the process's current working directory, unlike
            ' btn_log, which builds a path under Main.AppDataFolder.
            Process.Start("log.html")
        Catch ex As Exception
            MsgBox(MLString.ml_string(236, "Votre systeme ne peut pas lancer le lecture d'une page HTML. Veuillez assigner une application par defaut a lecture de page .html "))
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Process.Start("log.html")

        Catch ex As Exception
            MsgBox(MLString.ml_string(237, "Votre systeme ne peut pas lancer le lecture d'une page HTML. Veuillez assigner une application par defaut a lecture de page .html "))
        End Try
    End Sub
    ''' <summary>
    ''' Swallows a keystroke by setting Handled unless it is a digit, a control key such as
    ''' Backspace, or the extra character autorise. For example, "7" and Backspace get through but
    ''' "a" does not.
    ''' </summary>
    Sub myFiltre(ByVal e As System.Windows.Forms.KeyPressEventArgs, ByVal autorise As String)

        ' n'empêche les traitements que si l'utilisateur n'a pas saisi un chiffre ou une touche spécifique

        If Char.IsDigit(e.KeyChar) = False And _
            Char.IsControl(e.KeyChar) = False And _
            e.KeyChar <> autorise Then

            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub fadebox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fadebox.KeyPress
        ' Only digits and control keys are allowed here. Text pasted into the box skips KeyPress,
        ' which is why TextChanged still parses with TryParse.
        myFiltre(e, "")
    End Sub

    Private Sub fadebox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fadebox.TextChanged
        Select Case fadebox.Text
            Case Is = ""

            Case Else
                ' An empty box leaves Main.fade at its last value, so clearing the field does not
                ' reset the fade. So does pasted text that is not a number, or one too long for
                ' an Integer.
                Dim valeur As Integer
                If Integer.TryParse(fadebox.Text, valeur) Then Main.fade = valeur
        End Select
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Process.Start("log.html")
        Catch ex As Exception
            MsgBox(MLString.ml_string(238, "Votre systeme ne peut pas lancer le lecture d'une page HTML. Veuillez assigner une application par defaut a lecture de page .html "))
        End Try
    End Sub

    Private Sub Bouton_carteson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bouton_carteson.Click


        carteson.Show()
        ' Focus brings the form forward when it was already open behind this one.
        carteson.Focus()

    End Sub

    Private Sub BtnOuvrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOuvrir.Click
        ' Create a new instance 
        ' of the FolderBrowserDialog class. 
        Dim folderDlg As New _
            FolderBrowserDialog

        ' Show the FolderBrowserDialog. 
        folderDlg.ShowDialog()

        ' ShowDialog's result is not checked, so this test is what ignores a cancel. A fresh
        ' dialog's SelectedPath is empty, and VB treats an empty string as equal to Nothing.
        If folderDlg.SelectedPath <> Nothing Then

            Main.dossierdefaut = folderDlg.SelectedPath
            txt_dossierdefaut.Text = Main.dossierdefaut

        End If

    End Sub

    Private Sub box_fonctionnement_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles box_fonctionnement.SelectedIndexChanged
        ' The mode is stored in My.Settings at once, with no separate save step.
        My.Settings.modefonctionnement = box_fonctionnement.SelectedItem.ToString
    End Sub

    Private Sub btn_log_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_log.Click
        Try
            Process.Start(Main.AppDataFolder + "\" + "logs.html")
        Catch ex As Exception
            MsgBox(MLString.ml_string(236, "Votre systeme ne peut pas lancer le lecture d'une page HTML. Veuillez assigner une application par defaut a lecture de page .html "))
        End Try
    End Sub

    Private Sub btn_dellogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_dellogo.Click
        ' Clears the logo in the same three places that btn_ouvrir_logo sets it, so Player, Main
        ' and the text box stay in step.
        Player.logo_box.ImageLocation = Nothing
        txt_logo_box.Text = ""
        Main.logo_box_url = ""

    End Sub

    Private Sub btn_sav_denomination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sav_denomination.Click
        ' Editing the text boxes alone changes nothing; each name is pushed to Main and to the
        ' matching Player label only when this button is clicked.
        Main.Voie_A = txt_voie_a.Text
        Player.voie_a.Text = Main.Voie_A
        Main.Voie_B = txt_voie_b.Text
        Player.voie_b.Text = Main.Voie_B
        Main.Voie_C = txt_voie_c.Text
        Player.voie_c.Text = Main.Voie_C
        Main.Voie_D = txt_voie_d.Text
        Player.voie_d.Text = Main.Voie_D
    End Sub

    Private Sub Configuration_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

    End Sub

    Private Sub combo_lang_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_lang.SelectedIndexChanged
        My.Settings.Language = combo_lang.SelectedItem.ToString
    End Sub

    Private Sub btn_ouvrir_logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ouvrir_logo.Click

        Dim openFileDialog1 As New OpenFileDialog
        With openFileDialog1
            ' Only .gif files are listed; the filter string passes through MLString with the id
            ' 239.
            .Filter = MLString.ml_string(239, "Fichiers GIF (*.GIF)|*.gif")
            .Multiselect = False ' Impossible de saisir plusieurs fichiers.

            .CheckFileExists = True ' Exige que le fichier saisi existe.
            .FileName = ""
            ' The dialog starts in the default folder chosen with BtnOuvrir.
            .InitialDirectory = Main.dossierdefaut
            'Affiche les fichiers image
            If .ShowDialog = DialogResult.OK Then
                Player.logo_box.ImageLocation = openFileDialog1.FileName
                Main.logo_box_url = openFileDialog1.FileName
                txt_logo_box.Text = openFileDialog1.FileName
            End If
        End With
    End Sub

    Private Sub btn_configure_starts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_configure_starts.Click

        ' The start configuration form opens only when Main.isUSB is set; otherwise control goes
        ' to Main.GobuyFeature and nothing else runs.
        If Main.isUSB = True Then

            StartsUsb.Show()

        Else

            Main.GobuyFeature()

            Exit Sub

        End If


    End Sub
End Class
