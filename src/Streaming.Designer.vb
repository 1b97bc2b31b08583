<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Streaming
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_serveur = New System.Windows.Forms.Label()
        Me.txt_serveur = New System.Windows.Forms.TextBox()
        Me.lbl_port = New System.Windows.Forms.Label()
        Me.txt_port = New System.Windows.Forms.TextBox()
        Me.lbl_motdepasse = New System.Windows.Forms.Label()
        Me.txt_motdepasse = New System.Windows.Forms.TextBox()
        Me.lbl_point = New System.Windows.Forms.Label()
        Me.txt_point = New System.Windows.Forms.TextBox()
        Me.lbl_station = New System.Windows.Forms.Label()
        Me.txt_station = New System.Windows.Forms.TextBox()
        Me.lbl_genre = New System.Windows.Forms.Label()
        Me.txt_genre = New System.Windows.Forms.TextBox()
        Me.lbl_url = New System.Windows.Forms.Label()
        Me.txt_url = New System.Windows.Forms.TextBox()
        Me.lbl_icq = New System.Windows.Forms.Label()
        Me.txt_icq = New System.Windows.Forms.TextBox()
        Me.lbl_irc = New System.Windows.Forms.Label()
        Me.txt_irc = New System.Windows.Forms.TextBox()
        Me.lbl_aim = New System.Windows.Forms.Label()
        Me.txt_aim = New System.Windows.Forms.TextBox()
        Me.lbl_kbps = New System.Windows.Forms.Label()
        Me.num_kbps = New System.Windows.Forms.NumericUpDown()
        Me.chk_public = New System.Windows.Forms.CheckBox()
        Me.chk_wma = New System.Windows.Forms.CheckBox()
        Me.btn_enregistrer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_serveur
        '
        Me.lbl_serveur.Location = New System.Drawing.Point(12, 15)
        Me.lbl_serveur.Name = "lbl_serveur"
        Me.lbl_serveur.Size = New System.Drawing.Size(110, 20)
        Me.lbl_serveur.Text = "Serveur"
        '
        'txt_serveur
        '
        Me.txt_serveur.Location = New System.Drawing.Point(125, 12)
        Me.txt_serveur.Name = "txt_serveur"
        Me.txt_serveur.Size = New System.Drawing.Size(250, 20)
        '
        'lbl_port
        '
        Me.lbl_port.Location = New System.Drawing.Point(12, 43)
        Me.lbl_port.Name = "lbl_port"
        Me.lbl_port.Size = New System.Drawing.Size(110, 20)
        Me.lbl_port.Text = "Port"
        '
        'txt_port
        '
        Me.txt_port.Location = New System.Drawing.Point(125, 40)
        Me.txt_port.Name = "txt_port"
        Me.txt_port.Size = New System.Drawing.Size(250, 20)
        '
        'lbl_motdepasse
        '
        Me.lbl_motdepasse.Location = New System.Drawing.Point(12, 71)
        Me.lbl_motdepasse.Name = "lbl_motdepasse"
        Me.lbl_motdepasse.Size = New System.Drawing.Size(110, 20)
        Me.lbl_motdepasse.Text = "Mot de passe"
        '
        'txt_motdepasse
        '
        Me.txt_motdepasse.Location = New System.Drawing.Point(125, 68)
        Me.txt_motdepasse.Name = "txt_motdepasse"
        Me.txt_motdepasse.Size = New System.Drawing.Size(250, 20)
        '
        'lbl_point
        '
        Me.lbl_point.Location = New System.Drawing.Point(12, 99)
        Me.lbl_point.Name = "lbl_point"
        Me.lbl_point.Size = New System.Drawing.Size(110, 20)
        Me.lbl_point.Text = "Point de montage"
        '
        'txt_point
        '
        Me.txt_point.Location = New System.Drawing.Point(125, 96)
        Me.txt_point.Name = "txt_point"
        Me.txt_point.Size = New System.Drawing.Size(250, 20)
        '
        'lbl_station
        '
        Me.lbl_station.Location = New System.Drawing.Point(12, 127)
        Me.lbl_station.Name = "lbl_station"
        Me.lbl_station.Size = New System.Drawing.Size(110, 20)
        Me.lbl_station.Text = "Station"
        '
        'txt_station
        '
        Me.txt_station.Location = New System.Drawing.Point(125, 124)
        Me.txt_station.Name = "txt_station"
        Me.txt_station.Size = New System.Drawing.Size(250, 20)
        '
        'lbl_genre
        '
        Me.lbl_genre.Location = New System.Drawing.Point(12, 155)
        Me.lbl_genre.Name = "lbl_genre"
        Me.lbl_genre.Size = New System.Drawing.Size(110, 20)
        Me.lbl_genre.Text = "Genre"
        '
        'txt_genre
        '
        Me.txt_genre.Location = New System.Drawing.Point(125, 152)
        Me.txt_genre.Name = "txt_genre"
        Me.txt_genre.Size = New System.Drawing.Size(250, 20)
        '
        'lbl_url
        '
        Me.lbl_url.Location = New System.Drawing.Point(12, 183)
        Me.lbl_url.Name = "lbl_url"
        Me.lbl_url.Size = New System.Drawing.Size(110, 20)
        Me.lbl_url.Text = "Url"
        '
        'txt_url
        '
        Me.txt_url.Location = New System.Drawing.Point(125, 180)
        Me.txt_url.Name = "txt_url"
        Me.txt_url.Size = New System.Drawing.Size(250, 20)
        '
        'lbl_icq
        '
        Me.lbl_icq.Location = New System.Drawing.Point(12, 211)
        Me.lbl_icq.Name = "lbl_icq"
        Me.lbl_icq.Size = New System.Drawing.Size(110, 20)
        Me.lbl_icq.Text = "Icq"
        '
        'txt_icq
        '
        Me.txt_icq.Location = New System.Drawing.Point(125, 208)
        Me.txt_icq.Name = "txt_icq"
        Me.txt_icq.Size = New System.Drawing.Size(250, 20)
        '
        'lbl_irc
        '
        Me.lbl_irc.Location = New System.Drawing.Point(12, 239)
        Me.lbl_irc.Name = "lbl_irc"
        Me.lbl_irc.Size = New System.Drawing.Size(110, 20)
        Me.lbl_irc.Text = "Irc"
        '
        'txt_irc
        '
        Me.txt_irc.Location = New System.Drawing.Point(125, 236)
        Me.txt_irc.Name = "txt_irc"
        Me.txt_irc.Size = New System.Drawing.Size(250, 20)
        '
        'lbl_aim
        '
        Me.lbl_aim.Location = New System.Drawing.Point(12, 267)
        Me.lbl_aim.Name = "lbl_aim"
        Me.lbl_aim.Size = New System.Drawing.Size(110, 20)
        Me.lbl_aim.Text = "Aim"
        '
        'txt_aim
        '
        Me.txt_aim.Location = New System.Drawing.Point(125, 264)
        Me.txt_aim.Name = "txt_aim"
        Me.txt_aim.Size = New System.Drawing.Size(250, 20)
        '
        'lbl_kbps
        '
        Me.lbl_kbps.Location = New System.Drawing.Point(12, 295)
        Me.lbl_kbps.Name = "lbl_kbps"
        Me.lbl_kbps.Size = New System.Drawing.Size(110, 20)
        Me.lbl_kbps.Text = "Débit (indice)"
        '
        'num_kbps
        '
        Me.num_kbps.Location = New System.Drawing.Point(125, 292)
        Me.num_kbps.Name = "num_kbps"
        Me.num_kbps.Size = New System.Drawing.Size(60, 20)
        '
        'chk_public
        '
        Me.chk_public.Location = New System.Drawing.Point(12, 322)
        Me.chk_public.Name = "chk_public"
        Me.chk_public.Size = New System.Drawing.Size(180, 20)
        Me.chk_public.Text = "Annuaire public"
        '
        'chk_wma
        '
        Me.chk_wma.Location = New System.Drawing.Point(200, 322)
        Me.chk_wma.Name = "chk_wma"
        Me.chk_wma.Size = New System.Drawing.Size(180, 20)
        Me.chk_wma.Text = "Publication WMA"
        '
        'btn_enregistrer
        '
        Me.btn_enregistrer.Location = New System.Drawing.Point(225, 352)
        Me.btn_enregistrer.Name = "btn_enregistrer"
        Me.btn_enregistrer.Size = New System.Drawing.Size(150, 25)
        Me.btn_enregistrer.Text = "Enregistrer"
        '
        'Streaming
        '
        Me.ClientSize = New System.Drawing.Size(390, 389)
        Me.Controls.Add(Me.lbl_serveur)
        Me.Controls.Add(Me.txt_serveur)
        Me.Controls.Add(Me.lbl_port)
        Me.Controls.Add(Me.txt_port)
        Me.Controls.Add(Me.lbl_motdepasse)
        Me.Controls.Add(Me.txt_motdepasse)
        Me.Controls.Add(Me.lbl_point)
        Me.Controls.Add(Me.txt_point)
        Me.Controls.Add(Me.lbl_station)
        Me.Controls.Add(Me.txt_station)
        Me.Controls.Add(Me.lbl_genre)
        Me.Controls.Add(Me.txt_genre)
        Me.Controls.Add(Me.lbl_url)
        Me.Controls.Add(Me.txt_url)
        Me.Controls.Add(Me.lbl_icq)
        Me.Controls.Add(Me.txt_icq)
        Me.Controls.Add(Me.lbl_irc)
        Me.Controls.Add(Me.txt_irc)
        Me.Controls.Add(Me.lbl_aim)
        Me.Controls.Add(Me.txt_aim)
        Me.Controls.Add(Me.lbl_kbps)
        Me.Controls.Add(Me.num_kbps)
        Me.Controls.Add(Me.chk_public)
        Me.Controls.Add(Me.chk_wma)
        Me.Controls.Add(Me.btn_enregistrer)
        Me.Name = "Streaming"
        Me.Text = "Streaming"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_serveur As System.Windows.Forms.Label
    Friend WithEvents txt_serveur As System.Windows.Forms.TextBox
    Friend WithEvents lbl_port As System.Windows.Forms.Label
    Friend WithEvents txt_port As System.Windows.Forms.TextBox
    Friend WithEvents lbl_motdepasse As System.Windows.Forms.Label
    Friend WithEvents txt_motdepasse As System.Windows.Forms.TextBox
    Friend WithEvents lbl_point As System.Windows.Forms.Label
    Friend WithEvents txt_point As System.Windows.Forms.TextBox
    Friend WithEvents lbl_station As System.Windows.Forms.Label
    Friend WithEvents txt_station As System.Windows.Forms.TextBox
    Friend WithEvents lbl_genre As System.Windows.Forms.Label
    Friend WithEvents txt_genre As System.Windows.Forms.TextBox
    Friend WithEvents lbl_url As System.Windows.Forms.Label
    Friend WithEvents txt_url As System.Windows.Forms.TextBox
    Friend WithEvents lbl_icq As System.Windows.Forms.Label
    Friend WithEvents txt_icq As System.Windows.Forms.TextBox
    Friend WithEvents lbl_irc As System.Windows.Forms.Label
    Friend WithEvents txt_irc As System.Windows.Forms.TextBox
    Friend WithEvents lbl_aim As System.Windows.Forms.Label
    Friend WithEvents txt_aim As System.Windows.Forms.TextBox
    Friend WithEvents lbl_kbps As System.Windows.Forms.Label
    Friend WithEvents num_kbps As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk_public As System.Windows.Forms.CheckBox
    Friend WithEvents chk_wma As System.Windows.Forms.CheckBox
    Friend WithEvents btn_enregistrer As System.Windows.Forms.Button
End Class
