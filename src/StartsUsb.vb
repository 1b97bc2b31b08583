' Lists attached DirectInput devices in two parallel list boxes, names in deviceslist and instance
' GUIDs in deviceslistgui, so one index refers to one device in both. On load the device matching
' the saved GamepadGui setting is preselected; saving stores the chosen GUID and calls
' Player.AttachGamePadDevice. A timer shows Player.LastGamePadButtonPressed, and each A–D button
' stores that value for its slot.
Imports SlimDX
Imports SlimDX.DirectInput

Public Class StartsUsb

    Private Sub SearchDevices()
        Dim directinput As New SlimDX.DirectInput.DirectInput

        ' Both lists are filled in the same loop, so item i in each list belongs to the same
        ' device, and the save handler relies on that pairing.
        For Each di As SlimDX.DirectInput.DeviceInstance In directinput.GetDevices(SlimDX.DirectInput.DeviceClass.All, SlimDX.DirectInput.DeviceEnumerationFlags.AttachedOnly)
            Me.deviceslist.Items.Add(di.InstanceName)
            Me.deviceslistgui.Items.Add(di.InstanceGuid)
        Next

    End Sub

    Private Sub StartsUsb_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the ticks that write to the label once the form has closed.
        timer.Stop()
    End Sub

    Private Sub StartsUsb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        timer.Start()
        SearchDevices()


        Dim resultGui As Integer
        Dim selectedGui As String

        selectedGui = My.Settings.GamepadGui.ToString
        ' FindString matches by case-insensitive prefix and returns -1 when no entry matches,
        ' which clears the selection rather than raising an error.
        resultGui = deviceslistgui.FindString(selectedGui)
        deviceslistgui.SelectedIndex = resultGui
        deviceslist.SelectedIndex = deviceslistgui.SelectedIndex

    End Sub

#Region "gp"

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' With no device selected, the saved setting is left unchanged.
        If deviceslist.SelectedIndex < 0 Then Exit Sub
        'set client device
        Dim stringgui As String = deviceslistgui.Items(deviceslist.SelectedIndex).ToString
        Dim selectedGui As New Guid(stringgui)
        My.Settings.GamepadGui = selectedGui
        My.Settings.Save()
        Player.AttachGamePadDevice()
    End Sub

    Private Sub timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer.Tick

        lbl_buttonpressed.Text = Player.LastGamePadButtonPressed
    End Sub

    Private Sub btn_saveA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_saveA.Click
        ' This stores whichever button was reported last, so the gamepad button must be pressed
        ' before clicking.
        My.Settings.GP_A = Player.LastGamePadButtonPressed
        My.Settings.Save()
    End Sub

    Private Sub btn_saveB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_saveB.Click
        My.Settings.GP_B = Player.LastGamePadButtonPressed
        My.Settings.Save()
    End Sub

    Private Sub btn_saveC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_saveC.Click
        My.Settings.GP_C = Player.LastGamePadButtonPressed
        My.Settings.Save()
    End Sub

    Private Sub btn_saveD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_saveD.Click
        My.Settings.GP_D = Player.LastGamePadButtonPressed
        My.Settings.Save()
    End Sub

#End Region

End Class
