<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hotkeys
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hotkeys))
        Me.lbl_titre = New System.Windows.Forms.Label()
        Me.combo_carts = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_key = New System.Windows.Forms.Label()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_newkey = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl_titre
        '
        resources.ApplyResources(Me.lbl_titre, "lbl_titre")
        Me.lbl_titre.BackColor = System.Drawing.Color.Transparent
        Me.lbl_titre.ForeColor = System.Drawing.Color.White
        Me.lbl_titre.Name = "lbl_titre"
        '
        'combo_carts
        '
        Me.combo_carts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo_carts.FormattingEnabled = True
        Me.combo_carts.Items.AddRange(New Object() {resources.GetString("combo_carts.Items"), resources.GetString("combo_carts.Items1"), resources.GetString("combo_carts.Items2"), resources.GetString("combo_carts.Items3"), resources.GetString("combo_carts.Items4"), resources.GetString("combo_carts.Items5"), resources.GetString("combo_carts.Items6"), resources.GetString("combo_carts.Items7"), resources.GetString("combo_carts.Items8"), resources.GetString("combo_carts.Items9"), resources.GetString("combo_carts.Items10"), resources.GetString("combo_carts.Items11"), resources.GetString("combo_carts.Items12"), resources.GetString("combo_carts.Items13"), resources.GetString("combo_carts.Items14"), resources.GetString("combo_carts.Items15"), resources.GetString("combo_carts.Items16"), resources.GetString("combo_carts.Items17"), resources.GetString("combo_carts.Items18"), resources.GetString("combo_carts.Items19"), resources.GetString("combo_carts.Items20"), resources.GetString("combo_carts.Items21"), resources.GetString("combo_carts.Items22"), resources.GetString("combo_carts.Items23")})
        resources.ApplyResources(Me.combo_carts, "combo_carts")
        Me.combo_carts.Name = "combo_carts"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'lbl_key
        '
        resources.ApplyResources(Me.lbl_key, "lbl_key")
        Me.lbl_key.Name = "lbl_key"
        '
        'btn_save
        '
        resources.ApplyResources(Me.btn_save, "btn_save")
        Me.btn_save.Name = "btn_save"
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'lbl_newkey
        '
        resources.ApplyResources(Me.lbl_newkey, "lbl_newkey")
        Me.lbl_newkey.Name = "lbl_newkey"
        '
        'Hotkeys
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.top_bleu
        Me.Controls.Add(Me.lbl_newkey)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.lbl_key)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.combo_carts)
        Me.Controls.Add(Me.lbl_titre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Hotkeys"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_titre As System.Windows.Forms.Label
    Friend WithEvents combo_carts As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_key As System.Windows.Forms.Label
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_newkey As System.Windows.Forms.Label
End Class
