Partial Class ProgressBar
    Inherits System.Windows.Forms.Panel

    ' Dispose
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '!! Requise par le Concepteur de composants. Ne pas supprimer ou modifier 
    '!! la procédure suivante
    Private components As System.ComponentModel.IContainer

    '!! Elle peut être modifiée à l'aide du Concepteur de composants.  
    '!! Ne la modifier pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        '
        'ProgressBar
        '
        Me.Name = "ProgressBar"
        Me.Size = New System.Drawing.Size(208, 25)

    End Sub
End Class
