''' <summary>
''' A Windows Forms dialog where the user binds a keyboard key to each cart or playback action
''' listed in combo_carts, and the bindings are kept in application settings. Pressing a key on the
''' form captures that key's code and shows its name. Clicking save writes the captured code to the
''' settings entry for the selected combo item, saves the settings, and then refreshes the label
''' that shows the current binding. Choosing a combo item reads its entry back and displays it as a
''' character. StoredKeyValue carries the captured code from the key press to the save click.
''' </summary>
Public Class Hotkeys

    Private SelectedCart As Integer = 0
    ''' <summary>
    ''' Last key code captured by the KeyDown handler. It stays zero until a key is pressed and is
    ''' not cleared after saving, so a second save click writes the same code to whatever item is
    ''' selected then.
    ''' </summary>
    Private StoredKeyValue As Integer = 0

    ''' <summary>
    ''' The label shows KeyData, which includes modifier flags (for example "A, Shift"). Only
    ''' KeyValue, the bare key code, is stored, so Shift+A and A save the same value.
    ''' </summary>
    Private Sub Hotkeys_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
            lbl_newkey.Text = e.KeyData.ToString
            StoredKeyValue = e.KeyValue
    End Sub

    Private Sub btn_save_Click(sender As System.Object, e As System.EventArgs) Handles btn_save.Click

        ' Zero means no key has been captured yet. Returning here keeps the selected item's
        ' existing binding from being overwritten.
        If StoredKeyValue = 0 Then Return

        ' Each combo item's text is matched exactly against a literal to pick its settings entry.
        ' If an item's text in the list changes without this string changing, save quietly writes
        ' nothing for it. Load selects index 0, so SelectedItem is already set when this runs.
        If combo_carts.SelectedItem.ToString = "1" Then My.Settings.HK_1 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "2" Then My.Settings.HK_2 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "3" Then My.Settings.HK_3 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "4" Then My.Settings.HK_4 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "5" Then My.Settings.HK_5 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "6" Then My.Settings.HK_6 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "7" Then My.Settings.HK_7 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "8" Then My.Settings.HK_8 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "9" Then My.Settings.HK_9 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "10" Then My.Settings.HK_10 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "-" Then My.Settings.HK_11 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "+" Then My.Settings.HK_12 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "Pause" Then My.Settings.HK_13 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "Stop/Pause Tout" Then My.Settings.HK_14 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "Loop En Cours Oui/Non" Then My.Settings.HK_15 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "Loop Carts Oui/Non" Then My.Settings.HK_16 = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "+5 Secondes" Then My.Settings.HK_PA = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "-5 Secondes" Then My.Settings.HK_SA = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "Vol +" Then My.Settings.HK_PB = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "Vol -" Then My.Settings.HK_SB = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "Media suivant" Then My.Settings.HK_PC = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "Media précédent" Then My.Settings.HK_SC = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "Shift enfoncé" Then My.Settings.HK_PD = StoredKeyValue
        If combo_carts.SelectedItem.ToString = "Ctrl enfoncé" Then My.Settings.HK_SD = StoredKeyValue

        ' Persists user settings so the bindings survive a restart of the program.
        My.Settings.Save()
        ' The current-key label shows the binding just saved.
        combo_carts_SelectedIndexChanged(sender, e)

    End Sub

    Private Sub Hotkeys_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        ' Moving the selection from none to index 0 raises SelectedIndexChanged, so lbl_key shows
        ' the first item's binding before the form appears.
        combo_carts.SelectedIndex = 0
        lbl_newkey.Text = "Pas de raccourci clavier"

    End Sub

    ''' <summary>
    ''' Reads the selected item's stored code through the same text-to-entry mapping as the save
    ''' handler. Convert.ToChar turns the integer into the character with that code, so a stored 65
    ''' (Keys.A) displays as "A". This label shows a character, not the key name that lbl_newkey
    ''' shows.
    ''' </summary>
    Private Sub combo_carts_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles combo_carts.SelectedIndexChanged

        If combo_carts.SelectedItem.ToString = "1" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_1)
        If combo_carts.SelectedItem.ToString = "2" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_2)
        If combo_carts.SelectedItem.ToString = "3" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_3)
        If combo_carts.SelectedItem.ToString = "4" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_4)
        If combo_carts.SelectedItem.ToString = "5" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_5)
        If combo_carts.SelectedItem.ToString = "6" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_6)
        If combo_carts.SelectedItem.ToString = "7" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_7)
        If combo_carts.SelectedItem.ToString = "8" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_8)
        If combo_carts.SelectedItem.ToString = "9" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_9)
        If combo_carts.SelectedItem.ToString = "10" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_10)
        If combo_carts.SelectedItem.ToString = "-" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_11)
        If combo_carts.SelectedItem.ToString = "+" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_12)
        If combo_carts.SelectedItem.ToString = "Pause" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_13)
        If combo_carts.SelectedItem.ToString = "Stop/Pause Tout" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_14)
        If combo_carts.SelectedItem.ToString = "Loop En Cours Oui/Non" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_15)
        If combo_carts.SelectedItem.ToString = "Loop Carts Oui/Non" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_16)
        If combo_carts.SelectedItem.ToString = "+5 Secondes" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_PA)
        If combo_carts.SelectedItem.ToString = "-5 Secondes" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_SA)
        If combo_carts.SelectedItem.ToString = "Vol +" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_PB)
        If combo_carts.SelectedItem.ToString = "Vol -" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_SB)
        If combo_carts.SelectedItem.ToString = "Media suivant" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_PC)
        If combo_carts.SelectedItem.ToString = "Media précédent" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_SC)
        If combo_carts.SelectedItem.ToString = "Shift enfoncé" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_PD)
        If combo_carts.SelectedItem.ToString = "Ctrl enfoncé" Then lbl_key.Text = Convert.ToChar(My.Settings.HK_SD)

    End Sub

End Class
