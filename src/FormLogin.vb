''' <summary>
''' Gates access to the main form by comparing the typed password with the saved Password setting; a
''' match hides this form and shows the main form, while links open the recovery form or close this
''' one.
''' </summary>
Public Class FormLogin

    Private Sub btnAbrirDiario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbrirDiario.Click
        If txtPassword.Text = My.Settings.Password Then
            ' Hides rather than closes, so this form remains loaded behind the main form.
            Me.Hide()
            FormMain.Show()
        Else
            MsgBox("Senha Inválida!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub lnklbEsqueciASenha_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklbEsqueciASenha.LinkClicked
        FormSecQues.Show()
    End Sub

    Private Sub FormLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtPassword.Focus()
    End Sub

    Private Sub lnklbSair_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklbSair.LinkClicked
        Me.Close()
    End Sub
End Class
