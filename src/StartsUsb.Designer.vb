<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartsUsb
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartsUsb))
        Me.timer = New System.Windows.Forms.Timer(Me.components)
        Me.deviceslist = New System.Windows.Forms.ListBox()
        Me.deviceslistgui = New System.Windows.Forms.ListBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.desc_gp = New System.Windows.Forms.Label()
        Me.lbl_titre = New System.Windows.Forms.Label()
        Me.lbl_current = New System.Windows.Forms.Label()
        Me.lbl_buttonpressed = New System.Windows.Forms.Label()
        Me.btn_saveA = New System.Windows.Forms.Button()
        Me.btn_saveB = New System.Windows.Forms.Button()
        Me.btn_saveC = New System.Windows.Forms.Button()
        Me.btn_saveD = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'deviceslist
        '
        Me.deviceslist.FormattingEnabled = True
        resources.ApplyResources(Me.deviceslist, "deviceslist")
        Me.deviceslist.Name = "deviceslist"
        '
        'deviceslistgui
        '
        Me.deviceslistgui.FormattingEnabled = True
        resources.ApplyResources(Me.deviceslistgui, "deviceslistgui")
        Me.deviceslistgui.Name = "deviceslistgui"
        '
        'btn_save
        '
        resources.ApplyResources(Me.btn_save, "btn_save")
        Me.btn_save.Name = "btn_save"
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'desc_gp
        '
        resources.ApplyResources(Me.desc_gp, "desc_gp")
        Me.desc_gp.Name = "desc_gp"
        '
        'lbl_titre
        '
        resources.ApplyResources(Me.lbl_titre, "lbl_titre")
        Me.lbl_titre.BackColor = System.Drawing.Color.Transparent
        Me.lbl_titre.ForeColor = System.Drawing.Color.White
        Me.lbl_titre.Name = "lbl_titre"
        '
        'lbl_current
        '
        resources.ApplyResources(Me.lbl_current, "lbl_current")
        Me.lbl_current.Name = "lbl_current"
        '
        'lbl_buttonpressed
        '
        resources.ApplyResources(Me.lbl_buttonpressed, "lbl_buttonpressed")
        Me.lbl_buttonpressed.Name = "lbl_buttonpressed"
        '
        'btn_saveA
        '
        resources.ApplyResources(Me.btn_saveA, "btn_saveA")
        Me.btn_saveA.Name = "btn_saveA"
        Me.btn_saveA.UseVisualStyleBackColor = True
        '
        'btn_saveB
        '
        resources.ApplyResources(Me.btn_saveB, "btn_saveB")
        Me.btn_saveB.Name = "btn_saveB"
        Me.btn_saveB.UseVisualStyleBackColor = True
        '
        'btn_saveC
        '
        resources.ApplyResources(Me.btn_saveC, "btn_saveC")
        Me.btn_saveC.Name = "btn_saveC"
        Me.btn_saveC.UseVisualStyleBackColor = True
        '
        'btn_saveD
        '
        resources.ApplyResources(Me.btn_saveD, "btn_saveD")
        Me.btn_saveD.Name = "btn_saveD"
        Me.btn_saveD.UseVisualStyleBackColor = True
        '
        'StartsUsb
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.top_rouge
        Me.Controls.Add(Me.btn_saveD)
        Me.Controls.Add(Me.btn_saveC)
        Me.Controls.Add(Me.btn_saveB)
        Me.Controls.Add(Me.btn_saveA)
        Me.Controls.Add(Me.lbl_buttonpressed)
        Me.Controls.Add(Me.lbl_current)
        Me.Controls.Add(Me.lbl_titre)
        Me.Controls.Add(Me.desc_gp)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.deviceslistgui)
        Me.Controls.Add(Me.deviceslist)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StartsUsb"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents timer As System.Windows.Forms.Timer
    Friend WithEvents deviceslist As System.Windows.Forms.ListBox
    Friend WithEvents deviceslistgui As System.Windows.Forms.ListBox
    Private WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents desc_gp As System.Windows.Forms.Label
    Friend WithEvents lbl_titre As System.Windows.Forms.Label
    Friend WithEvents lbl_current As System.Windows.Forms.Label
    Friend WithEvents lbl_buttonpressed As System.Windows.Forms.Label
    Friend WithEvents btn_saveA As System.Windows.Forms.Button
    Friend WithEvents btn_saveB As System.Windows.Forms.Button
    Friend WithEvents btn_saveC As System.Windows.Forms.Button
    Friend WithEvents btn_saveD As System.Windows.Forms.Button
End Class
