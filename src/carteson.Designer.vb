<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class carteson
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
        Me.lbl_a = New System.Windows.Forms.Label()
        Me.combo_a = New System.Windows.Forms.ComboBox()
        Me.lbl_b = New System.Windows.Forms.Label()
        Me.combo_b = New System.Windows.Forms.ComboBox()
        Me.lbl_c = New System.Windows.Forms.Label()
        Me.combo_c = New System.Windows.Forms.ComboBox()
        Me.lbl_d = New System.Windows.Forms.Label()
        Me.combo_d = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'lbl_a
        '
        Me.lbl_a.Location = New System.Drawing.Point(12, 15)
        Me.lbl_a.Name = "lbl_a"
        Me.lbl_a.Size = New System.Drawing.Size(60, 20)
        Me.lbl_a.Text = "Voie A"
        '
        'combo_a
        '
        Me.combo_a.Location = New System.Drawing.Point(80, 12)
        Me.combo_a.Name = "combo_a"
        Me.combo_a.Size = New System.Drawing.Size(208, 21)
        Me.combo_a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lbl_b
        '
        Me.lbl_b.Location = New System.Drawing.Point(12, 45)
        Me.lbl_b.Name = "lbl_b"
        Me.lbl_b.Size = New System.Drawing.Size(60, 20)
        Me.lbl_b.Text = "Voie B"
        '
        'combo_b
        '
        Me.combo_b.Location = New System.Drawing.Point(80, 42)
        Me.combo_b.Name = "combo_b"
        Me.combo_b.Size = New System.Drawing.Size(208, 21)
        Me.combo_b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lbl_c
        '
        Me.lbl_c.Location = New System.Drawing.Point(12, 75)
        Me.lbl_c.Name = "lbl_c"
        Me.lbl_c.Size = New System.Drawing.Size(60, 20)
        Me.lbl_c.Text = "Voie C"
        '
        'combo_c
        '
        Me.combo_c.Location = New System.Drawing.Point(80, 72)
        Me.combo_c.Name = "combo_c"
        Me.combo_c.Size = New System.Drawing.Size(208, 21)
        Me.combo_c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lbl_d
        '
        Me.lbl_d.Location = New System.Drawing.Point(12, 105)
        Me.lbl_d.Name = "lbl_d"
        Me.lbl_d.Size = New System.Drawing.Size(60, 20)
        Me.lbl_d.Text = "Voie D"
        '
        'combo_d
        '
        Me.combo_d.Location = New System.Drawing.Point(80, 102)
        Me.combo_d.Name = "combo_d"
        Me.combo_d.Size = New System.Drawing.Size(208, 21)
        Me.combo_d.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'carteson
        '
        Me.ClientSize = New System.Drawing.Size(300, 140)
        Me.Controls.Add(Me.lbl_a)
        Me.Controls.Add(Me.combo_a)
        Me.Controls.Add(Me.lbl_b)
        Me.Controls.Add(Me.combo_b)
        Me.Controls.Add(Me.lbl_c)
        Me.Controls.Add(Me.combo_c)
        Me.Controls.Add(Me.lbl_d)
        Me.Controls.Add(Me.combo_d)
        Me.Name = "carteson"
        Me.Text = "Cartes son"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_a As System.Windows.Forms.Label
    Friend WithEvents combo_a As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_b As System.Windows.Forms.Label
    Friend WithEvents combo_b As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_c As System.Windows.Forms.Label
    Friend WithEvents combo_c As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_d As System.Windows.Forms.Label
    Friend WithEvents combo_d As System.Windows.Forms.ComboBox
End Class
