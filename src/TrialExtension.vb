''' <summary>
''' Asks for a trial extension code and hands it to the licence service. OK closes the dialog only
''' when the service accepts the code.
''' </summary>
Public Class TrialExtension

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        If Trim(txt_code.Text) = "" Then
            MsgBox("Veuillez saisir le code d'extension.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            TurboActivate.ExtendTrial(Trim(txt_code.Text))
            DialogResult = DialogResult.OK
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
