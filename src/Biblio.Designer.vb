<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Biblio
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
        Me.liste_fichiers = New System.Windows.Forms.ListBox()
        Me.lbl_cartouche = New System.Windows.Forms.Label()
        Me.combo_cartouche = New System.Windows.Forms.ComboBox()
        Me.btn_charger = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'liste_fichiers
        '
        Me.liste_fichiers.Location = New System.Drawing.Point(12, 12)
        Me.liste_fichiers.Name = "liste_fichiers"
        Me.liste_fichiers.Size = New System.Drawing.Size(396, 233)
        Me.liste_fichiers.HorizontalScrollbar = True
        '
        'lbl_cartouche
        '
        Me.lbl_cartouche.Location = New System.Drawing.Point(12, 258)
        Me.lbl_cartouche.Name = "lbl_cartouche"
        Me.lbl_cartouche.Size = New System.Drawing.Size(80, 20)
        Me.lbl_cartouche.Text = "Cartouche"
        '
        'combo_cartouche
        '
        Me.combo_cartouche.Location = New System.Drawing.Point(95, 255)
        Me.combo_cartouche.Name = "combo_cartouche"
        Me.combo_cartouche.Size = New System.Drawing.Size(60, 21)
        Me.combo_cartouche.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'btn_charger
        '
        Me.btn_charger.Location = New System.Drawing.Point(258, 253)
        Me.btn_charger.Name = "btn_charger"
        Me.btn_charger.Size = New System.Drawing.Size(150, 25)
        Me.btn_charger.Text = "Charger"
        '
        'Biblio
        '
        Me.ClientSize = New System.Drawing.Size(420, 300)
        Me.Controls.Add(Me.liste_fichiers)
        Me.Controls.Add(Me.lbl_cartouche)
        Me.Controls.Add(Me.combo_cartouche)
        Me.Controls.Add(Me.btn_charger)
        Me.Name = "Biblio"
        Me.Text = "Bibliothèque"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents liste_fichiers As System.Windows.Forms.ListBox
    Friend WithEvents lbl_cartouche As System.Windows.Forms.Label
    Friend WithEvents combo_cartouche As System.Windows.Forms.ComboBox
    Friend WithEvents btn_charger As System.Windows.Forms.Button
End Class
