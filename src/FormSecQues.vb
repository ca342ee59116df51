''' <summary>
''' Recovers the password: shows the stored secret question on load and, when the typed answer
''' equals the stored answer, reveals the stored password in a message box.
''' </summary>
Public Class FormSecQues

    Private Sub FormSecQues_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblQuestaoSecreta.Text = My.Settings.SecQues
    End Sub

    Private Sub btnVerificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerificar.Click
        ' The answer is compared exactly as typed, with no trimming.
        If txtRespostaSecreta.Text = My.Settings.SecAns Then
            MsgBox("Sua senha é: " & My.Settings.Password, MsgBoxStyle.Information)
        Else
            MsgBox("Resposta inválida!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub
End Class
