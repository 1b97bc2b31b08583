Imports Un4seen.Bass

''' <summary>
''' The sound card of each channel, among the devices that Bass reports.
''' </summary>
Public Class carteson

    Private Sub carteson_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim info As New BASS_DEVICEINFO
        ' All four lists get every device in the same order from index 0, so a list's
        ' SelectedIndex equals the Bass device number stored for its channel.
        For i = 0 To Bass.BASS_GetDeviceCount() - 1
            ' One info object serves every call; its name is added to the lists before the next
            ' call replaces it.
            Bass.BASS_GetDeviceInfo(i, info)
            For Each liste In {combo_a, combo_b, combo_c, combo_d}
                liste.Items.Add(info.name)
            Next
        Next
        ' A stored card that is no longer there leaves its channel without a selection.
        If Main.cartesonA < combo_a.Items.Count Then combo_a.SelectedIndex = Main.cartesonA
        ' A stored -1 passes these tests and leaves the list unselected; a valid index raises
        ' SelectedIndexChanged, whose handler writes the same value back to Main.
        If Main.cartesonB < combo_b.Items.Count Then combo_b.SelectedIndex = Main.cartesonB
        If Main.cartesonC < combo_c.Items.Count Then combo_c.SelectedIndex = Main.cartesonC
        If Main.cartesonD < combo_d.Items.Count Then combo_d.SelectedIndex = Main.cartesonD
    End Sub

    Private Sub combo_a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_a.SelectedIndexChanged
        ' The change reaches Main at once, with no separate save step; a list with nothing
        ' selected stores -1.
        Main.cartesonA = combo_a.SelectedIndex
    End Sub

    Private Sub combo_b_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_b.SelectedIndexChanged
        Main.cartesonB = combo_b.SelectedIndex
    End Sub

    Private Sub combo_c_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_c.SelectedIndexChanged
        Main.cartesonC = combo_c.SelectedIndex
    End Sub

    Private Sub combo_d_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_d.SelectedIndexChanged
        Main.cartesonD = combo_d.SelectedIndex
    End Sub
End Class
