<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Player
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
        Me.components = New System.ComponentModel.Container()
        Me.logo_box = New System.Windows.Forms.PictureBox()
        Me.voie_a = New System.Windows.Forms.Label()
        Me.voie_b = New System.Windows.Forms.Label()
        Me.voie_c = New System.Windows.Forms.Label()
        Me.voie_d = New System.Windows.Forms.Label()
        Me.timer_manette = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'logo_box
        '
        Me.logo_box.Location = New System.Drawing.Point(10, 5)
        Me.logo_box.Name = "logo_box"
        Me.logo_box.Size = New System.Drawing.Size(200, 45)
        Me.logo_box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Controls.Add(Me.logo_box)
        '
        'voie_a ... voie_d, au-dessus de leur colonne de cartouches
        '
        Dim voies() As System.Windows.Forms.Label = {Me.voie_a, Me.voie_b, Me.voie_c, Me.voie_d}
        For i = 0 To 3
            voies(i).Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
            voies(i).ForeColor = System.Drawing.Color.White
            voies(i).Location = New System.Drawing.Point(10 + i * 270, 55)
            voies(i).Name = "voie_" & "abcd".Chars(i)
            voies(i).Size = New System.Drawing.Size(260, 22)
            Me.Controls.Add(voies(i))
        Next
        '
        'Cartouche1 ... Cartouche16 : une colonne par voie, A = 1-4, B = 5-8, C = 9-12, D = 13-16
        '
        For i = 1 To 16
            Dim cartouche As New Pelrivio.Cartouche()
            cartouche.Location = New System.Drawing.Point(10 + ((i - 1) \ 4) * 270, 80 + ((i - 1) Mod 4) * 96)
            cartouche.Name = "Cartouche" & i
            Me.Controls.Add(cartouche)
        Next
        '
        'timer_manette
        '
        Me.timer_manette.Interval = 50
        '
        'Player
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1090, 466)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Player"
        Me.Text = "Player"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents logo_box As System.Windows.Forms.PictureBox
    Friend WithEvents voie_a As System.Windows.Forms.Label
    Friend WithEvents voie_b As System.Windows.Forms.Label
    Friend WithEvents voie_c As System.Windows.Forms.Label
    Friend WithEvents voie_d As System.Windows.Forms.Label
    Friend WithEvents timer_manette As System.Windows.Forms.Timer
End Class
