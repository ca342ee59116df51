''' <summary>
''' Lets the user replace the saved password, secret question and secret answer in application
''' settings, after checking the current password and confirming the new one.
''' </summary>
Public Class FormAcc

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        ' Exact, case-sensitive comparison with the stored setting; on mismatch nothing is
        ' changed.
        If txtSenhaAtual.Text = My.Settings.Password Then

            If txtNovaSenha.Text = "" Or txtVerificaSenha.Text = "" Or cboQuestaoSecreta.Text = "" Or txtRespostaSecreta.Text = "" Then
                MsgBox("Preencha todos os campos.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Settings are only assigned when both new-password entries are identical.
            If txtNovaSenha.Text = txtVerificaSenha.Text Then
                My.Settings.Password = txtNovaSenha.Text
                My.Settings.SecAns = txtRespostaSecreta.Text
                My.Settings.SecQues = cboQuestaoSecreta.Text
                ' Save persists all three values together before the form closes.
                My.Settings.Save()
                MsgBox("Configurações Salvas!", MsgBoxStyle.Information)
                Me.Close()
            Else
                MsgBox("A nova senha não confere !", MsgBoxStyle.Critical)
            End If

        Else
            MsgBox("A senha atual não confere !", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub
End Class
