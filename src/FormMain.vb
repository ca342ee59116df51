''' <summary>
''' Keeps a diary as one text file per day in a MeuDiario folder under the user's application-data
''' directory. ArquivoDoDia turns the picker's date into a path. The load and date-change handler
''' reads that file into the text box, and the save button writes the box back, so both act on
''' whichever date is selected.
''' </summary>
Public Class FormMain

    Private Function ArquivoDoDia() As String
        Dim pasta As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "MeuDiario")
        IO.Directory.CreateDirectory(pasta)
        ' For example, 1 March 2026 maps to 2026-03-01.txt.
        Return IO.Path.Combine(pasta, dtpData.Value.ToString("yyyy-MM-dd") & ".txt")
    End Function

    Private Sub dtpData_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, dtpData.ValueChanged
        Dim arquivo As String = ArquivoDoDia()
        If IO.File.Exists(arquivo) Then
            txtTexto.Text = IO.File.ReadAllText(arquivo)
        Else
            ' A day with no file shows an empty box, and unsaved text from the previous date is
            ' replaced either way.
            txtTexto.Text = ""
        End If
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        IO.File.WriteAllText(ArquivoDoDia(), txtTexto.Text)
    End Sub

    Private Sub btnSenha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSenha.Click
        FormAcc.Show()
    End Sub

    Private Sub FormMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        FormLogin.Close()
    End Sub
End Class
