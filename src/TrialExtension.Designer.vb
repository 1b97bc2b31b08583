<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TrialExtension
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
        Me.lbl_code = New System.Windows.Forms.Label()
        Me.txt_code = New System.Windows.Forms.TextBox()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_annuler = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_code
        '
        Me.lbl_code.Location = New System.Drawing.Point(12, 15)
        Me.lbl_code.Name = "lbl_code"
        Me.lbl_code.Size = New System.Drawing.Size(300, 20)
        Me.lbl_code.Text = "Code d'extension de l'essai"
        '
        'txt_code
        '
        Me.txt_code.Location = New System.Drawing.Point(12, 40)
        Me.txt_code.Name = "txt_code"
        Me.txt_code.Size = New System.Drawing.Size(306, 20)
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(132, 75)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(90, 25)
        Me.btn_ok.Text = "OK"
        '
        'btn_annuler
        '
        Me.btn_annuler.Location = New System.Drawing.Point(228, 75)
        Me.btn_annuler.Name = "btn_annuler"
        Me.btn_annuler.Size = New System.Drawing.Size(90, 25)
        Me.btn_annuler.Text = "Annuler"
        Me.btn_annuler.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'TrialExtension
        '
        Me.ClientSize = New System.Drawing.Size(330, 110)
        Me.Controls.Add(Me.lbl_code)
        Me.Controls.Add(Me.txt_code)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.btn_annuler)
        Me.AcceptButton = Me.btn_ok
        Me.CancelButton = Me.btn_annuler
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "TrialExtension"
        Me.Text = "Prolonger l'essai"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_code As System.Windows.Forms.Label
    Friend WithEvents txt_code As System.Windows.Forms.TextBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_annuler As System.Windows.Forms.Button
End Class
