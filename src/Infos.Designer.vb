<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Infos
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
        Me.txt_infos = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txt_infos
        '
        Me.txt_infos.Location = New System.Drawing.Point(12, 12)
        Me.txt_infos.Name = "txt_infos"
        Me.txt_infos.Size = New System.Drawing.Size(396, 126)
        Me.txt_infos.Multiline = True
        Me.txt_infos.ReadOnly = True
        '
        'Infos
        '
        Me.ClientSize = New System.Drawing.Size(420, 150)
        Me.Controls.Add(Me.txt_infos)
        Me.Name = "Infos"
        Me.Text = "Informations"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txt_infos As System.Windows.Forms.TextBox
End Class
