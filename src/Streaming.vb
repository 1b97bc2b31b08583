''' <summary>
''' The streaming settings that Main keeps and saves on exit. Changes reach Main on Save.
''' </summary>
Public Class Streaming

    Private Sub Streaming_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt_serveur.Text = Main.ServerAddress
        txt_port.Text = Main.ServerPort.ToString
        txt_motdepasse.Text = Main.Password
        txt_point.Text = Main.MountPoint
        txt_station.Text = Main.StationName
        txt_genre.Text = Main.Genre
        txt_url.Text = Main.Url
        txt_icq.Text = Main.Icq
        txt_irc.Text = Main.Irc
        txt_aim.Text = Main.Aim
        ' NumericUpDown throws when Value is set outside its Minimum and Maximum, so a stored Kbps
        ' out of that range ends the load here and leaves both check boxes unset.
        num_kbps.Value = Main.Kbps
        ' Only a stored 1 checks a box; any other value shows unchecked, and a save then writes
        ' back 0.
        chk_public.Checked = Main.PublicFlag = 1
        chk_wma.Checked = Main.WMAPublish = 1
    End Sub

    Private Sub btn_enregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_enregistrer.Click
        Dim port As Integer
        ' The port is parsed before anything is copied, so text such as 80a leaves every setting
        ' in Main unchanged, not only the port.
        If Not Integer.TryParse(txt_port.Text, port) Then
            MsgBox("Le port doit être un nombre.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Main.ServerAddress = txt_serveur.Text
        Main.ServerPort = port
        Main.Password = txt_motdepasse.Text
        Main.MountPoint = txt_point.Text
        Main.StationName = txt_station.Text
        Main.Genre = txt_genre.Text
        Main.Url = txt_url.Text
        Main.Icq = txt_icq.Text
        Main.Irc = txt_irc.Text
        Main.Aim = txt_aim.Text
        Main.Kbps = CInt(num_kbps.Value)
        Main.PublicFlag = If(chk_public.Checked, 1, 0)
        Main.WMAPublish = If(chk_wma.Checked, 1, 0)
    End Sub
End Class
