<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cartouche
    Inherits System.Windows.Forms.UserControl

    'UserControl1 remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cartouche))
        Me.btn_fleche = New System.Windows.Forms.Button()
        Me.btn_loop = New System.Windows.Forms.Button()
        Me.lbl_numero = New System.Windows.Forms.Label()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.lbl_intro = New System.Windows.Forms.Label()
        Me.lbl_txt_intro = New System.Windows.Forms.Label()
        Me.timer = New System.Windows.Forms.Timer(Me.components)
        Me.Lbl_titre = New System.Windows.Forms.Label()
        Me.lbl_artiste = New System.Windows.Forms.Label()
        Me.btn_stop = New System.Windows.Forms.Button()
        Me.btn_start = New System.Windows.Forms.Button()
        Me.Chrono = New System.Windows.Forms.Label()
        Me.ProgressBar = New Pelrivio.ProgressBar()
        Me.SuspendLayout()
        '
        'btn_fleche
        '
        resources.ApplyResources(Me.btn_fleche, "btn_fleche")
        Me.btn_fleche.BackColor = System.Drawing.Color.Black
        Me.btn_fleche.BackgroundImage = My.Resources.bouton_fleche_off
        Me.btn_fleche.FlatAppearance.BorderSize = 0
        Me.btn_fleche.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_fleche.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btn_fleche.Name = "btn_fleche"
        Me.btn_fleche.UseVisualStyleBackColor = True
        '
        'btn_loop
        '
        resources.ApplyResources(Me.btn_loop, "btn_loop")
        Me.btn_loop.BackColor = System.Drawing.Color.Black
        Me.btn_loop.BackgroundImage = My.Resources.forme_loop_off
        Me.btn_loop.FlatAppearance.BorderSize = 0
        Me.btn_loop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_loop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btn_loop.Name = "btn_loop"
        Me.btn_loop.UseVisualStyleBackColor = True
        '
        'lbl_numero
        '
        resources.ApplyResources(Me.lbl_numero, "lbl_numero")
        Me.lbl_numero.BackColor = System.Drawing.Color.Black
        Me.lbl_numero.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_numero.Name = "lbl_numero"
        '
        'btn_del
        '
        resources.ApplyResources(Me.btn_del, "btn_del")
        Me.btn_del.BackColor = System.Drawing.Color.Black
        Me.btn_del.BackgroundImage = My.Resources.bouton_croix
        Me.btn_del.FlatAppearance.BorderSize = 0
        Me.btn_del.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_del.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btn_del.Name = "btn_del"
        Me.btn_del.UseVisualStyleBackColor = False
        '
        'lbl_intro
        '
        resources.ApplyResources(Me.lbl_intro, "lbl_intro")
        Me.lbl_intro.BackColor = System.Drawing.Color.Black
        Me.lbl_intro.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.lbl_intro.Name = "lbl_intro"
        '
        'lbl_txt_intro
        '
        resources.ApplyResources(Me.lbl_txt_intro, "lbl_txt_intro")
        Me.lbl_txt_intro.BackColor = System.Drawing.Color.Transparent
        Me.lbl_txt_intro.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.lbl_txt_intro.Name = "lbl_txt_intro"
        '
        'timer
        '
        Me.timer.Interval = 1
        '
        'Lbl_titre
        '
        resources.ApplyResources(Me.Lbl_titre, "Lbl_titre")
        Me.Lbl_titre.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_titre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_titre.Name = "Lbl_titre"
        '
        'lbl_artiste
        '
        resources.ApplyResources(Me.lbl_artiste, "lbl_artiste")
        Me.lbl_artiste.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_artiste.Name = "lbl_artiste"
        '
        'btn_stop
        '
        resources.ApplyResources(Me.btn_stop, "btn_stop")
        Me.btn_stop.BackColor = System.Drawing.Color.Transparent
        Me.btn_stop.BackgroundImage = My.Resources.bouton_stop
        Me.btn_stop.FlatAppearance.BorderSize = 0
        Me.btn_stop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn_stop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn_stop.Name = "btn_stop"
        Me.btn_stop.UseVisualStyleBackColor = False
        '
        'btn_start
        '
        resources.ApplyResources(Me.btn_start, "btn_start")
        Me.btn_start.BackColor = System.Drawing.Color.Transparent
        Me.btn_start.BackgroundImage = My.Resources.bouton_play
        Me.btn_start.FlatAppearance.BorderSize = 0
        Me.btn_start.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn_start.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn_start.Name = "btn_start"
        Me.btn_start.UseVisualStyleBackColor = False
        '
        'Chrono
        '
        resources.ApplyResources(Me.Chrono, "Chrono")
        Me.Chrono.BackColor = System.Drawing.Color.Black
        Me.Chrono.ForeColor = System.Drawing.Color.SteelBlue
        Me.Chrono.Name = "Chrono"
        '
        'ProgressBar
        '
        Me.ProgressBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ProgressBar.CouleurDépart = System.Drawing.Color.Red
        Me.ProgressBar.CouleurFin = System.Drawing.Color.Yellow
        Me.ProgressBar.Dégradé = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.ProgressBar.Disposition = Pelrivio.ProgressBar.EDisposition.Horizontal
        Me.ProgressBar.FillColor = System.Drawing.Color.Aquamarine
        Me.ProgressBar.ForeColor = System.Drawing.SystemColors.Desktop
        resources.ApplyResources(Me.ProgressBar, "ProgressBar")
        Me.ProgressBar.Max = 100
        Me.ProgressBar.Min = 0
        Me.ProgressBar.Mode = Pelrivio.ProgressBar.EMode.Normal
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Pas = 5
        Me.ProgressBar.Valeur = 0
        Me.ProgressBar.VoirPourcentage = False
        '
        'Cartouche
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.CausesValidation = False
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.btn_fleche)
        Me.Controls.Add(Me.btn_loop)
        Me.Controls.Add(Me.lbl_numero)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.lbl_intro)
        Me.Controls.Add(Me.lbl_txt_intro)
        Me.Controls.Add(Me.Lbl_titre)
        Me.Controls.Add(Me.lbl_artiste)
        Me.Controls.Add(Me.btn_stop)
        Me.Controls.Add(Me.btn_start)
        Me.Controls.Add(Me.Chrono)
        Me.DoubleBuffered = True
        Me.Name = "Cartouche"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btn_fleche As System.Windows.Forms.Button
    Private WithEvents btn_loop As System.Windows.Forms.Button
    Friend WithEvents lbl_numero As System.Windows.Forms.Label
    Private WithEvents btn_del As System.Windows.Forms.Button
    Private WithEvents lbl_intro As System.Windows.Forms.Label
    Private WithEvents lbl_txt_intro As System.Windows.Forms.Label
    Friend WithEvents timer As System.Windows.Forms.Timer
    Private WithEvents Lbl_titre As System.Windows.Forms.Label
    Private WithEvents lbl_artiste As System.Windows.Forms.Label
    Private WithEvents btn_stop As System.Windows.Forms.Button
    Private WithEvents btn_start As System.Windows.Forms.Button
    Private WithEvents Chrono As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As Pelrivio.ProgressBar
End Class
