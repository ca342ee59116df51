''' <summary>
''' xUnit tests that drive the forms through their shared default instances, set control values,
''' simulate clicks and read the message boxes they raise. Executar runs the whole program's message
''' loop to check startup and shutdown, while the other tests show forms directly. My.Settings and
''' the default form instances are shared by all tests, so each test sets the settings it relies on
''' and closes the forms it opened.
''' </summary>
Public Class FormsTests

    Private ReadOnly Forms As MeuDiario.My.MyProject.MyForms = MeuDiario.My.MyProject.Forms
    Private ReadOnly Settings As MeuDiario.My.MySettings = MeuDiario.My.Settings

    ''' <summary>
    ''' Runs before any instance exists and points the XDG config and data variables at a temporary
    ''' folder keyed by process id, so settings and diary files lookups that honour those variables
    ''' stay out of the user's own folders.
    ''' </summary>
    Shared Sub New()
        Dim casa As String = IO.Path.Combine(IO.Path.GetTempPath(), "MeuDiario.Tests." & Process.GetCurrentProcess().Id)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", IO.Path.Combine(casa, "config"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(casa, "data"))
    End Sub

    Private Function Achar(Of T As Control)(ByVal form As Form, ByVal nome As String) As T
        ' Searches nested containers too and takes the first match. A missing name throws on the
        ' index, and a wrong type throws on the cast.
        Return CType(form.Controls.Find(nome, True)(0), T)
    End Function

    Private Sub Clicar(ByVal link As LinkLabel)
        ' OnLinkClicked is protected, so it is reached by reflection with the first link, raising
        ' LinkClicked as a real click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ' Runs acao and returns the text of the message box it opened (Nothing where it opened none), closing that box.
    Private Function Mensagem(ByVal acao As Action) As String
        Dim texto As String = Nothing
        ' The message box is modal, so acao blocks inside its loop. The timer ticks there every
        ' 100 ms, finds the box, records its text and closes it, which lets acao return.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           texto = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                           ' The timer is stopped before closing, so a later box
                                           ' opened by the same action is not consumed.
                                           timer.Stop()
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        acao()
        ' This is needed when no box appeared, in which case texto stays Nothing.
        timer.Stop()
        Return texto
    End Function

    ' Starts the program as its Main does, runs acao on its first tick and returns whether the program then ended by itself.
    Private Function Executar(ByVal acao As Action) As Boolean
        ' This flag starts as True and is cleared only by a second tick, which means the program
        ' was still running 200 ms after acao and had to be ended by force.
        Dim encerrou As Boolean = True
        Dim passo As Integer = 0
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   passo += 1
                                   If passo = 1 Then
                                       acao()
                                   Else
                                       encerrou = False
                                       timer.Stop()
                                       Application.Exit()
                                   End If
                               End Sub
        timer.Start()
        ' Run blocks until the program's message loop ends, and both ticks fire inside it.
        Call New MeuDiario.My.MyApplication().Run(New String() {})
        timer.Stop()
        Return encerrou
    End Function

    <Fact>
    Public Sub Inicio_AbreLoginComFiguraEIcone()
        Dim login As Form = Nothing
        Dim figura As Image = Nothing
        Dim icone As Icon = Nothing
        Executar(Sub()
                     ' The first open form is the one the program started with.
                     login = Application.OpenForms(0)
                     figura = Achar(Of PictureBox)(login, "PictureBox1").Image
                     icone = login.Icon
                     login.Close()
                 End Sub)
        Assert.IsType(Of MeuDiario.FormLogin)(login)
        Assert.NotNull(figura)
        Assert.NotNull(icone)
    End Sub

    <Fact>
    Public Sub Sair_EncerraOPrograma()
        Assert.True(Executar(Sub() Clicar(Achar(Of LinkLabel)(Forms.FormLogin, "lnklbSair"))))
    End Sub

    <Fact>
    Public Sub Login_SenhaCertaAbreODiarioEFecharODiarioEncerra()
        Settings.Password = "segredo"
        Dim abriu As Boolean = False
        Dim encerrou As Boolean = Executar(Sub()
                                               Achar(Of TextBox)(Forms.FormLogin, "txtPassword").Text = "segredo"
                                               Achar(Of Button)(Forms.FormLogin, "btnAbrirDiario").PerformClick()
                                               ' Both visibilities are read right after the click,
                                               ' before FormMain is closed, which is what then ends
                                               ' the program.
                                               abriu = Forms.FormMain.Visible And Not Forms.FormLogin.Visible
                                               Forms.FormMain.Close()
                                           End Sub)
        Assert.True(abriu)
        Assert.True(encerrou)
    End Sub

    <Fact>
    Public Sub Login_SenhaErradaRecusa()
        Settings.Password = "segredo"
        Forms.FormLogin.Show()
        Achar(Of TextBox)(Forms.FormLogin, "txtPassword").Text = "outra"
        ' A wrong password must raise this exact message and leave FormLogin shown and FormMain
        ' hidden.
        Assert.Equal("Senha Inválida!", Mensagem(Sub() Achar(Of Button)(Forms.FormLogin, "btnAbrirDiario").PerformClick()))
        Assert.True(Forms.FormLogin.Visible)
        Assert.False(Forms.FormMain.Visible)
        Forms.FormLogin.Close()
    End Sub

    <Fact>
    Public Sub EsqueciASenha_RespostaCertaMostraASenha()
        Settings.Password = "segredo"
        Settings.SecQues = "Cor Favorita ?"
        Settings.SecAns = "azul"
        Forms.FormLogin.Show()
        Clicar(Achar(Of LinkLabel)(Forms.FormLogin, "lnklbEsqueciASenha"))
        ' Clicking the link is expected to have shown this default instance.
        Dim questao As Form = Forms.FormSecQues
        Assert.True(questao.Visible)
        Assert.Equal("Cor Favorita ?", Achar(Of Label)(questao, "lblQuestaoSecreta").Text)
        Dim resposta As TextBox = Achar(Of TextBox)(questao, "txtRespostaSecreta")
        Dim verificar As Button = Achar(Of Button)(questao, "btnVerificar")
        resposta.Text = "verde"
        ' A wrong answer is checked first, then the right one on the same open form.
        Assert.Equal("Resposta inválida!", Mensagem(Sub() verificar.PerformClick()))
        resposta.Text = "azul"
        Assert.Contains("segredo", Mensagem(Sub() verificar.PerformClick()))
        Achar(Of Button)(questao, "btnSair").PerformClick()
        Assert.False(questao.Visible)
        Forms.FormLogin.Close()
    End Sub

    ''' <summary>
    ''' Opens FormAcc from FormMain's button, fills every field and returns the text of the message
    ''' box that saving raised. Repeated calls reuse the same default instances, so the fields are
    ''' simply overwritten.
    ''' </summary>
    Private Function SalvarConfiguracoes(ByVal atual As String, ByVal nova As String, ByVal verifica As String, ByVal questao As String, ByVal resposta As String) As String
        Forms.FormMain.Show()
        Achar(Of Button)(Forms.FormMain, "btnSenha").PerformClick()
        Dim acc As Form = Forms.FormAcc
        Achar(Of TextBox)(acc, "txtSenhaAtual").Text = atual
        Achar(Of TextBox)(acc, "txtNovaSenha").Text = nova
        Achar(Of TextBox)(acc, "txtVerificaSenha").Text = verifica
        Achar(Of ComboBox)(acc, "cboQuestaoSecreta").Text = questao
        Achar(Of TextBox)(acc, "txtRespostaSecreta").Text = resposta
        Return Mensagem(Sub() Achar(Of Button)(acc, "btnSalvar").PerformClick())
    End Function

    <Fact>
    Public Sub Configuracoes_SalvaSenhaQuestaoEResposta()
        Settings.Password = "segredo"
        Assert.Equal("Configurações Salvas!", SalvarConfiguracoes("segredo", "nova", "nova", "Time Favorito ?", "Santos"))
        Assert.False(Forms.FormAcc.Visible)
        ' Reload rereads the persisted values, proving they were saved and not only held in
        ' memory.
        Settings.Reload()
        Assert.Equal("nova", Settings.Password)
        Assert.Equal("Time Favorito ?", Settings.SecQues)
        Assert.Equal("Santos", Settings.SecAns)
        Forms.FormMain.Close()
    End Sub

    <Fact>
    Public Sub Configuracoes_RecusaSenhaAtualErradaCampoVazioESenhasDiferentes()
        Settings.Password = "segredo"
        ' The three rejection cases are wrong current password, an empty answer, and a mismatched
        ' confirmation.
        Assert.Equal("A senha atual não confere !", SalvarConfiguracoes("outra", "nova", "nova", "Time Favorito ?", "Santos"))
        Assert.Equal("Preencha todos os campos.", SalvarConfiguracoes("segredo", "nova", "nova", "Time Favorito ?", ""))
        Assert.Equal("A nova senha não confere !", SalvarConfiguracoes("segredo", "nova", "outra", "Time Favorito ?", "Santos"))
        ' After three rejected attempts, the password is unchanged and the form is still open for
        ' its exit button.
        Assert.Equal("segredo", Settings.Password)
        Achar(Of Button)(Forms.FormAcc, "btnSair").PerformClick()
        Assert.False(Forms.FormAcc.Visible)
        Forms.FormMain.Close()
    End Sub

    <Fact>
    Public Sub Diario_GuardaOTextoDeCadaDia()
        Dim diario As Form = Forms.FormMain
        diario.Show()
        Dim data As DateTimePicker = Achar(Of DateTimePicker)(diario, "dtpData")
        Dim texto As TextBox = Achar(Of TextBox)(diario, "txtTexto")
        ' Each date change fires ValueChanged, which loads that day's file into the text box.
        data.Value = New Date(2026, 3, 1)
        texto.Text = "Hoje choveu."
        Achar(Of Button)(diario, "btnSalvar").PerformClick()
        data.Value = New Date(2026, 3, 2)
        ' The second day has no file in the fresh temporary folder, so the box is emptied.
        Assert.Equal("", texto.Text)
        data.Value = New Date(2026, 3, 1)
        ' Returning to the first day reads back the text saved for it.
        Assert.Equal("Hoje choveu.", texto.Text)
        diario.Close()
    End Sub
End Class
