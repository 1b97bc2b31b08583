<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.lbl_license = New System.Windows.Forms.ToolStripLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HotKeysMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BuyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.D_ActivateMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtendTrialMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_heure = New System.Windows.Forms.Label()
        Me.chargeur_btn = New System.Windows.Forms.Button()
        Me.btn_player = New System.Windows.Forms.Button()
        Me.bouton_biblio = New System.Windows.Forms.Button()
        Me.btn_streaming = New System.Windows.Forms.Button()
        Me.timer_global = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_titre = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        resources.ApplyResources(Me.UpdateToolStripMenuItem, "UpdateToolStripMenuItem")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ControlLightLight
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbl_license})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'lbl_license
        '
        Me.lbl_license.Name = "lbl_license"
        resources.ApplyResources(Me.lbl_license, "lbl_license")
        '
        'MenuStrip1
        '
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.ToolsToolStripMenuItem1, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        resources.ApplyResources(Me.FileToolStripMenuItem1, "FileToolStripMenuItem1")
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        resources.ApplyResources(Me.ExitToolStripMenuItem1, "ExitToolStripMenuItem1")
        '
        'ToolsToolStripMenuItem1
        '
        Me.ToolsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem1, Me.HotKeysMenuItem})
        Me.ToolsToolStripMenuItem1.Name = "ToolsToolStripMenuItem1"
        resources.ApplyResources(Me.ToolsToolStripMenuItem1, "ToolsToolStripMenuItem1")
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        resources.ApplyResources(Me.OptionsToolStripMenuItem1, "OptionsToolStripMenuItem1")
        '
        'HotKeysMenuItem
        '
        Me.HotKeysMenuItem.Name = "HotKeysMenuItem"
        resources.ApplyResources(Me.HotKeysMenuItem, "HotKeysMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateToolStripMenuItem, Me.toolStripSeparator6, Me.BuyMenuItem, Me.D_ActivateMenuItem, Me.ExtendTrialMenuItem, Me.ToolStripSeparator1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        resources.ApplyResources(Me.toolStripSeparator6, "toolStripSeparator6")
        '
        'BuyMenuItem
        '
        Me.BuyMenuItem.Name = "BuyMenuItem"
        resources.ApplyResources(Me.BuyMenuItem, "BuyMenuItem")
        '
        'D_ActivateMenuItem
        '
        Me.D_ActivateMenuItem.Name = "D_ActivateMenuItem"
        resources.ApplyResources(Me.D_ActivateMenuItem, "D_ActivateMenuItem")
        '
        'ExtendTrialMenuItem
        '
        Me.ExtendTrialMenuItem.Name = "ExtendTrialMenuItem"
        resources.ApplyResources(Me.ExtendTrialMenuItem, "ExtendTrialMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'lbl_heure
        '
        Me.lbl_heure.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lbl_heure, "lbl_heure")
        Me.lbl_heure.ForeColor = System.Drawing.Color.White
        Me.lbl_heure.Name = "lbl_heure"
        '
        'chargeur_btn
        '
        Me.chargeur_btn.BackColor = System.Drawing.Color.Transparent
        Me.chargeur_btn.BackgroundImage = My.Resources.Resources.Bouton_bleu
        resources.ApplyResources(Me.chargeur_btn, "chargeur_btn")
        Me.chargeur_btn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.chargeur_btn.FlatAppearance.BorderSize = 0
        Me.chargeur_btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.chargeur_btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.chargeur_btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.chargeur_btn.ForeColor = System.Drawing.Color.Transparent
        Me.chargeur_btn.Name = "chargeur_btn"
        Me.chargeur_btn.UseVisualStyleBackColor = False
        '
        'btn_player
        '
        Me.btn_player.BackColor = System.Drawing.Color.Transparent
        Me.btn_player.BackgroundImage = My.Resources.Resources.Bouton_bleu
        resources.ApplyResources(Me.btn_player, "btn_player")
        Me.btn_player.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btn_player.FlatAppearance.BorderSize = 0
        Me.btn_player.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btn_player.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn_player.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn_player.ForeColor = System.Drawing.Color.Transparent
        Me.btn_player.Name = "btn_player"
        Me.btn_player.UseVisualStyleBackColor = False
        '
        'bouton_biblio
        '
        Me.bouton_biblio.BackColor = System.Drawing.Color.Transparent
        Me.bouton_biblio.BackgroundImage = My.Resources.Resources.Bouton
        resources.ApplyResources(Me.bouton_biblio, "bouton_biblio")
        Me.bouton_biblio.FlatAppearance.BorderSize = 0
        Me.bouton_biblio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.bouton_biblio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.bouton_biblio.ForeColor = System.Drawing.Color.Transparent
        Me.bouton_biblio.Name = "bouton_biblio"
        Me.bouton_biblio.UseVisualStyleBackColor = False
        '
        'btn_streaming
        '
        Me.btn_streaming.BackColor = System.Drawing.Color.Transparent
        Me.btn_streaming.BackgroundImage = My.Resources.Resources.Bouton_rouge
        resources.ApplyResources(Me.btn_streaming, "btn_streaming")
        Me.btn_streaming.FlatAppearance.BorderSize = 0
        Me.btn_streaming.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn_streaming.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn_streaming.ForeColor = System.Drawing.Color.Transparent
        Me.btn_streaming.Name = "btn_streaming"
        Me.btn_streaming.UseVisualStyleBackColor = False
        '
        'timer_global
        '
        '
        'lbl_titre
        '
        resources.ApplyResources(Me.lbl_titre, "lbl_titre")
        Me.lbl_titre.BackColor = System.Drawing.Color.Transparent
        Me.lbl_titre.ForeColor = System.Drawing.Color.White
        Me.lbl_titre.Name = "lbl_titre"
        '
        'Main
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.top_bleu
        Me.Controls.Add(Me.lbl_titre)
        Me.Controls.Add(Me.lbl_heure)
        Me.Controls.Add(Me.chargeur_btn)
        Me.Controls.Add(Me.btn_player)
        Me.Controls.Add(Me.bouton_biblio)
        Me.Controls.Add(Me.btn_streaming)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents timer_global As System.Windows.Forms.Timer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_heure As System.Windows.Forms.Label
    Friend WithEvents chargeur_btn As System.Windows.Forms.Button
    Friend WithEvents btn_player As System.Windows.Forms.Button
    Friend WithEvents bouton_biblio As System.Windows.Forms.Button
    Friend WithEvents btn_streaming As System.Windows.Forms.Button
    Friend WithEvents lbl_license As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D_ActivateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExtendTrialMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HotKeysMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_titre As System.Windows.Forms.Label

End Class
