<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Configuration
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Configuration))
        Me.Bouton_carteson = New System.Windows.Forms.Button()
        Me.btn_log = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btn_configure_starts = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_ast = New System.Windows.Forms.Label()
        Me.lbl_soundcards = New System.Windows.Forms.Label()
        Me.lbl_lang = New System.Windows.Forms.Label()
        Me.combo_lang = New System.Windows.Forms.ComboBox()
        Me.btn_dellogo = New System.Windows.Forms.Button()
        Me.btn_ouvrir_logo = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_logo_box = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.box_fonctionnement = New System.Windows.Forms.ComboBox()
        Me.BtnOuvrir = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_dossierdefaut = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.fadebox = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btn_sav_denomination = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_voie_d = New System.Windows.Forms.TextBox()
        Me.txt_voie_c = New System.Windows.Forms.TextBox()
        Me.txt_voie_b = New System.Windows.Forms.TextBox()
        Me.txt_voie_a = New System.Windows.Forms.TextBox()
        Me.lbl_titre = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_restart = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bouton_carteson
        '
        resources.ApplyResources(Me.Bouton_carteson, "Bouton_carteson")
        Me.Bouton_carteson.Name = "Bouton_carteson"
        Me.Bouton_carteson.UseVisualStyleBackColor = True
        '
        'btn_log
        '
        resources.ApplyResources(Me.btn_log, "btn_log")
        Me.btn_log.Name = "btn_log"
        Me.btn_log.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.btn_log)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.btn_configure_starts)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.lbl_ast)
        Me.GroupBox3.Controls.Add(Me.lbl_soundcards)
        Me.GroupBox3.Controls.Add(Me.Bouton_carteson)
        Me.GroupBox3.Controls.Add(Me.lbl_lang)
        Me.GroupBox3.Controls.Add(Me.combo_lang)
        Me.GroupBox3.Controls.Add(Me.btn_dellogo)
        Me.GroupBox3.Controls.Add(Me.btn_ouvrir_logo)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txt_logo_box)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.box_fonctionnement)
        Me.GroupBox3.Controls.Add(Me.BtnOuvrir)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txt_dossierdefaut)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.fadebox)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'btn_configure_starts
        '
        resources.ApplyResources(Me.btn_configure_starts, "btn_configure_starts")
        Me.btn_configure_starts.Name = "btn_configure_starts"
        Me.btn_configure_starts.UseVisualStyleBackColor = True
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Name = "Label1"
        '
        'lbl_ast
        '
        resources.ApplyResources(Me.lbl_ast, "lbl_ast")
        Me.lbl_ast.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl_ast.Name = "lbl_ast"
        '
        'lbl_soundcards
        '
        resources.ApplyResources(Me.lbl_soundcards, "lbl_soundcards")
        Me.lbl_soundcards.Name = "lbl_soundcards"
        '
        'lbl_lang
        '
        resources.ApplyResources(Me.lbl_lang, "lbl_lang")
        Me.lbl_lang.Name = "lbl_lang"
        '
        'combo_lang
        '
        resources.ApplyResources(Me.combo_lang, "combo_lang")
        Me.combo_lang.FormattingEnabled = True
        Me.combo_lang.Items.AddRange(New Object() {resources.GetString("combo_lang.Items"), resources.GetString("combo_lang.Items1"), resources.GetString("combo_lang.Items2"), resources.GetString("combo_lang.Items3")})
        Me.combo_lang.Name = "combo_lang"
        '
        'btn_dellogo
        '
        resources.ApplyResources(Me.btn_dellogo, "btn_dellogo")
        Me.btn_dellogo.BackgroundImage = Global.Pelrivio.My.Resources.Resources.delete
        Me.btn_dellogo.FlatAppearance.BorderSize = 0
        Me.btn_dellogo.Name = "btn_dellogo"
        Me.btn_dellogo.UseVisualStyleBackColor = True
        '
        'btn_ouvrir_logo
        '
        resources.ApplyResources(Me.btn_ouvrir_logo, "btn_ouvrir_logo")
        Me.btn_ouvrir_logo.BackgroundImage = Global.Pelrivio.My.Resources.Resources.folder
        Me.btn_ouvrir_logo.FlatAppearance.BorderSize = 0
        Me.btn_ouvrir_logo.Name = "btn_ouvrir_logo"
        Me.btn_ouvrir_logo.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'txt_logo_box
        '
        resources.ApplyResources(Me.txt_logo_box, "txt_logo_box")
        Me.txt_logo_box.Name = "txt_logo_box"
        Me.txt_logo_box.ReadOnly = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'box_fonctionnement
        '
        resources.ApplyResources(Me.box_fonctionnement, "box_fonctionnement")
        Me.box_fonctionnement.FormattingEnabled = True
        Me.box_fonctionnement.Items.AddRange(New Object() {resources.GetString("box_fonctionnement.Items"), resources.GetString("box_fonctionnement.Items1")})
        Me.box_fonctionnement.Name = "box_fonctionnement"
        '
        'BtnOuvrir
        '
        resources.ApplyResources(Me.BtnOuvrir, "BtnOuvrir")
        Me.BtnOuvrir.BackgroundImage = Global.Pelrivio.My.Resources.Resources.folder
        Me.BtnOuvrir.FlatAppearance.BorderSize = 0
        Me.BtnOuvrir.Name = "BtnOuvrir"
        Me.BtnOuvrir.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'txt_dossierdefaut
        '
        resources.ApplyResources(Me.txt_dossierdefaut, "txt_dossierdefaut")
        Me.txt_dossierdefaut.Name = "txt_dossierdefaut"
        Me.txt_dossierdefaut.ReadOnly = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'fadebox
        '
        resources.ApplyResources(Me.fadebox, "fadebox")
        Me.fadebox.Name = "fadebox"
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.btn_sav_denomination)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.txt_voie_d)
        Me.GroupBox4.Controls.Add(Me.txt_voie_c)
        Me.GroupBox4.Controls.Add(Me.txt_voie_b)
        Me.GroupBox4.Controls.Add(Me.txt_voie_a)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'btn_sav_denomination
        '
        resources.ApplyResources(Me.btn_sav_denomination, "btn_sav_denomination")
        Me.btn_sav_denomination.BackColor = System.Drawing.SystemColors.Control
        Me.btn_sav_denomination.Name = "btn_sav_denomination"
        Me.btn_sav_denomination.UseVisualStyleBackColor = False
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Name = "Label6"
        '
        'txt_voie_d
        '
        resources.ApplyResources(Me.txt_voie_d, "txt_voie_d")
        Me.txt_voie_d.Name = "txt_voie_d"
        '
        'txt_voie_c
        '
        resources.ApplyResources(Me.txt_voie_c, "txt_voie_c")
        Me.txt_voie_c.Name = "txt_voie_c"
        '
        'txt_voie_b
        '
        resources.ApplyResources(Me.txt_voie_b, "txt_voie_b")
        Me.txt_voie_b.Name = "txt_voie_b"
        '
        'txt_voie_a
        '
        resources.ApplyResources(Me.txt_voie_a, "txt_voie_a")
        Me.txt_voie_a.Name = "txt_voie_a"
        '
        'lbl_titre
        '
        resources.ApplyResources(Me.lbl_titre, "lbl_titre")
        Me.lbl_titre.BackColor = System.Drawing.Color.Transparent
        Me.lbl_titre.ForeColor = System.Drawing.Color.White
        Me.lbl_titre.Name = "lbl_titre"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.DarkRed
        Me.Label5.Name = "Label5"
        '
        'lbl_restart
        '
        resources.ApplyResources(Me.lbl_restart, "lbl_restart")
        Me.lbl_restart.Name = "lbl_restart"
        '
        'Configuration
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = Global.Pelrivio.My.Resources.Resources.top_bleu
        Me.Controls.Add(Me.lbl_restart)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_titre)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Configuration"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Bouton_carteson As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btn_log As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_dellogo As System.Windows.Forms.Button
    Friend WithEvents btn_ouvrir_logo As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_logo_box As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents box_fonctionnement As System.Windows.Forms.ComboBox
    Friend WithEvents BtnOuvrir As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_dossierdefaut As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents fadebox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_sav_denomination As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_voie_d As System.Windows.Forms.TextBox
    Friend WithEvents txt_voie_c As System.Windows.Forms.TextBox
    Friend WithEvents txt_voie_b As System.Windows.Forms.TextBox
    Friend WithEvents txt_voie_a As System.Windows.Forms.TextBox
    Friend WithEvents lbl_soundcards As System.Windows.Forms.Label
    Friend WithEvents lbl_lang As System.Windows.Forms.Label
    Friend WithEvents combo_lang As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_titre As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_ast As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_restart As System.Windows.Forms.Label
    Friend WithEvents btn_configure_starts As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
