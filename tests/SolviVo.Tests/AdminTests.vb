Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' The administrative side (fPrincipal's Adm button and ml_Inicio): body page, users and rights,
''' settings, company, sales goals, tasks, terminal and alerts, through the default form instances
''' and the real database.
''' </summary>
Public Class AdminTests

    ' Under Xvfb with no window manager no window is ever activated; the screens that load on
    ' Activated get the event here as a window manager would raise it.
    Private Shared Sub Abre(f As Form)
        f.Show()
        Application.DoEvents()
        If Not Form.ActiveForm Is f Then
            GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {EventArgs.Empty})
        End If
        Application.DoEvents()
    End Sub

    ' The maintenance screen, on its tab of tools.
    Private Shared Function AbreManutencao() As fManutencao
        Dim f = SolviVo.My.MyProject.Forms.fManutencao
        Abre(f)
        f.tabAbas.SelectedTab = f.TabPage2
        Return f
    End Function


    ' Answers (OK) the message boxes a job opens and keeps their texts.
    Private Class Mensagens
        Implements IDisposable
        Public Textos As New List(Of String)
        Private WithEvents vTimer As New Timer With {.Interval = 100}
        Public Sub New()
            vTimer.Start()
        End Sub
        Private Sub vTimer_Tick(sender As Object, e As EventArgs) Handles vTimer.Tick
            For Each vF As Form In Application.OpenForms.Cast(Of Form).ToList
                If vF.GetType.Name.Contains("MessageBox") Then
                    Textos.Add(CStr(vF.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(vF)))
                    vF.DialogResult = DialogResult.OK
                End If
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            vTimer.Dispose()
        End Sub
    End Class

    <Fact>
    Public Sub Administrativo_BotaoAdm_MostraMetaDoMes()
        TestDb.Inicia()
        Dim vMes As New Date(Date.Now.Year, Date.Now.Month, 1)
        Le("Delete from vendametageral Where Data = @p0", vMes)
        Le("Insert into vendametageral (Data, Valor) Values (@p0, 2500.5)", vMes)

        Dim vForms = SolviVo.My.MyProject.Forms
        vForms.fPrincipal.Show()
        Application.DoEvents()
        vForms.fPrincipal.btnMAdm.PerformClick()
        Application.DoEvents()

        Assert.Same(vForms.fBodyAdministrativo, vForms.fPrincipal.pnlBody.Tag)
        Assert.Same(vForms.ml_Inicio, vForms.fPrincipal.pnlMenuL.Tag)
        Assert.Equal("2.500,50", vForms.fBodyAdministrativo.lblValorMeta.Text)

        ' ml_Inicio's vendor page: the licence server refuses, so the licence is unknown.
        vForms.ml_Inicio.btnVeltatia.PerformClick()
        Assert.Same(vForms.fBodyVeltatia, vForms.fPrincipal.pnlBody.Tag)
        Assert.Equal("Desconhecida", vForms.fBodyVeltatia.lblLicenca.Text)
    End Sub

    <Fact>
    Public Sub Usuarios_NovoUsuario_LogaComOsDireitosMarcados()
        TestDb.Inicia()
        Dim vNome As String = "Usuario Adm " & Date.Now.Ticks
        ' Two functions known to the rights tables, as Usuario_Acesso registers them.
        Le("Insert into usu_telas (NomeTela) Select 'Teste Admin' From Dual Where Not Exists (Select 1 From usu_telas Where NomeTela = 'Teste Admin')")
        Dim vTela = Le("Select Id From usu_telas Where NomeTela = 'Teste Admin'").Rows(0)(0)
        For Each vFuncao In {"TesteAdm.Liberada", "TesteAdm.Negada"}
            Le("Insert into usu_funcoes (TelaId, CodigoFuncao, Descricao, ValorPadrao) Select @p0, @p1, @p1, '0' From Dual Where Not Exists (Select 1 From usu_funcoes Where CodigoFuncao = @p1)", vTela, vFuncao)
        Next

        Dim f = SolviVo.My.MyProject.Forms.fUsuarios
        f.Show()
        Application.DoEvents()
        Dim vQtd As Integer = f.grdUsuarios.Rows.Count
        Assert.True(vQtd > 0)

        ' An empty name is refused.
        f.btnNovo.PerformClick()
        f.txtSenha.Text = "s3nha"
        f.btnGravar.PerformClick()
        Assert.Equal(vQtd, f.grdUsuarios.Rows.Count)

        f.txtNome.Text = vNome
        For Each vLinha As DataGridViewRow In f.grdAcessos.Rows
            vLinha.Cells("colAAcesso").Value = (vLinha.Cells("colAFuncao").Value = "TesteAdm.Liberada")
        Next
        f.btnGravar.PerformClick()
        Assert.Equal(vQtd + 1, f.grdUsuarios.Rows.Count)
        Dim vCodigo As String = f.txtCodigo.Text
        f.Close()

        Dim vUsuario = cUsuario.LoginCodigo(vCodigo, "s3nha", vgADOComLoc)
        Assert.Equal(vNome, vUsuario.Nome)
        Assert.False(vUsuario.ADM)
        Assert.True(cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, "Teste Admin", "TesteAdm.Liberada", vUsuario, vgADOComLoc))
        Assert.False(cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, "Teste Admin", "TesteAdm.Negada", vUsuario, vgADOComLoc))
        ' Checked in another company, the user gets that company's default; the right given here stays.
        Assert.False(cUsuario.Usuario_Acesso("45.723.174/0001-10", "Teste Admin", "TesteAdm.Liberada", vUsuario, vgADOComLoc))
        Assert.True(cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, "Teste Admin", "TesteAdm.Liberada", vUsuario, vgADOComLoc))
        Assert.Null(cUsuario.LoginCodigo(vCodigo, "errada", vgADOComLoc))
    End Sub

    <Fact>
    Public Sub Config_Vendas_GravaERecarrega_NumeracaoMenorRecusada()
        TestDb.Inicia()
        Dim f = SolviVo.My.MyProject.Forms.fConfig
        Abre(f)
        f.btnLAVendas.PerformClick()
        f.txtDesconto.Text = "7"
        f.chkPgtoPIX.Checked = True
        f.cboTela.SelectedIndex = 2
        f.btnGravarVd.PerformClick()
        f.Close()
        Assert.Equal("7", mBDRaldevel.Config_VeltaTia2("DescontoMaximo", "10", False, False))

        f = SolviVo.My.MyProject.Forms.fConfig
        Abre(f)
        f.btnLAVendas.PerformClick()
        Assert.Equal("7", f.txtDesconto.Text)
        Assert.True(f.chkPgtoPIX.Checked)
        Assert.Equal("Check-Out", f.cboTela.Text)

        ' A series with no notes yet starts at 000001; a number lower than the next one shown is
        ' refused: no placeholder row is written.
        Dim vSerie As String = mBDRaldevel.Config_VeltaTia2("NFe.Serie", "001", False, False)
        mBDRaldevel.Config_VeltaTia2("NFe.Serie", "987", False, True)
        f.btnNum.PerformClick()
        mBDRaldevel.Config_VeltaTia2("NFe.Serie", vSerie, False, True)
        Assert.Equal("000001", f.txtPNumNFe.Text)
        f.btnReloadNum.PerformClick()
        Dim vQtd = Le("Select count(*) From dfec").Rows(0)(0)
        f.txtPNumNFe.Text = cFormat.Digito6(f.txtPNumNFeAt.Text * 1 - 1)
        f.PN_BtnFA2.PerformClick()
        Assert.Equal(vQtd, Le("Select count(*) From dfec").Rows(0)(0))

        ' The A4 test print is made as a PDF and sent to the chosen printer (the printing program's
        ' stand-in spools it).
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Teste-A4.PDF")
        Dim vSpool As String = IO.Path.Combine(Funcoes.App_Path(), "P.Auxiliares", "SumatraPDF", "Impressoes", "Padrao")
        ' cFile.MKDirSub makes no folder under a path with a dot in it (SolviVo.Tests): the folders
        ' the installed program has are made here.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(vPDF))
        IO.Directory.CreateDirectory(IO.Path.Combine(Funcoes.App_Path(), "PDFs"))
        If IO.Directory.Exists(vSpool) Then IO.Directory.Delete(vSpool, True)
        f.btnACadastro.PerformClick()
        f.cboImpA4.SelectedIndex = -1
        f.btnImpA4.PerformClick()
        f.Close()
        Assert.Equal(New IO.FileInfo(vPDF).Length, New IO.FileInfo(IO.Directory.GetFiles(vSpool).Single).Length)
    End Sub

    ' Maintenance recodes every client to its Id in six digits.
    <Fact>
    Public Sub Manutencao_CodificaClientesPeloId()
        TestDb.Inicia()
        ' Every client is recoded: the test runs in a transaction rolled back at its end, so other tests
        ' find their clients by code on the next run.
        Le("Start Transaction")
        Try
            Le("Insert into clientes (Codigo, Nome, Ativo) Values ('T400', 'Cliente Recodificado', '1')")
            Dim vId As Integer = Le("Select Max(Id) From clientes").Rows(0)(0)
            Le("Insert into pagamentos (CodigoCliente, Valor) Values ('T400', 1)")
            Dim vPgto As Integer = Le("Select Max(Id) From pagamentos").Rows(0)(0)
            Dim f = AbreManutencao()
            f.PN_Tab1.SelectedTab = f.TabPage3
            f.chkTecnico.Checked = True
            f.txtSenha.Text = f.LblSenha.Text
            f.btnCodClientes.PerformClick()
            f.Close()
            Assert.Equal(Format(vId, "000000"), Le("Select Codigo From clientes Where Id = @p0", vId).Rows(0)(0))
            Assert.Equal(Format(vId, "000000"), Le("Select CodigoCliente From pagamentos Where Id = @p0", vPgto).Rows(0)(0))
        Finally
            Le("Rollback")
        End Try
    End Sub

    ' Importing products whose barcode field holds several codes makes one product per barcode,
    ' each with its own code from the counter, also across source rows.
    <Fact>
    Public Sub Manutencao_ImportaProdutos_UmCodigoPorCodigoDeBarras()
        TestDb.Inicia()
        Le("Start Transaction")
        Try
            Le("Delete from _produtos")
            Le("Insert into _produtos (Ativo, CodigoProduto, CodigoBarras, Descricao) Values ('1', 'A1', '|7890000000011||7890000000028|', 'Parafuso Importado'), ('1', 'B2', '|7890000000035||7890000000042|', 'Porca Importada')")
            Dim f = AbreManutencao()
            f.PN_Tab1.SelectedTab = f.TabPage3
            f.txtMySql.Text = "930001"
            f.PN_BtnFA2.PerformClick()
            f.Close()
            Dim vProdutos = Le("Select CodigoProduto, CodigoBarras From produtos Where CodigoBarras in ('7890000000011', '7890000000028', '7890000000035', '7890000000042') Order by CodigoBarras")
            Assert.Equal({"930001", "930002", "930003", "930004"}, vProdutos.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("CodigoProduto"))).ToArray)
        Finally
            Le("Rollback")
        End Try
    End Sub

    ' Repairing registration dates: a client without one and without any activity gets its own
    ' key date, also when it is the first client handled.
    <Fact>
    Public Sub Manutencao_DataCadastro_SemMovimentoRecebeAKeyDate()
        TestDb.Inicia()
        Le("Start Transaction")
        Try
            ' Only this client lacks a registration date (the clients of other tests get one).
            Le("Update clientes Set DataCadastro = Now() Where DataCadastro is null")
            Le("Insert into clientes (Codigo, Nome, Ativo, KeyDate) Values ('T401', 'Cliente Sem Cadastro', '1', '2020-05-04 10:00:00')")
            Dim f = AbreManutencao()
            f.PN_Tab1.SelectedTab = f.TabPage4
            f.PN_BtnFA12.PerformClick()
            f.Close()
            Assert.Equal(New Date(2020, 5, 4, 10, 0, 0), CDate(Le("Select DataCadastro From clientes Where Codigo = 'T401'").Rows(0)(0)))
        Finally
            Le("Rollback")
        End Try
    End Sub

    ' Recoding products whose codes differ in length (9 and 100): both are unique, so each ID
    ' becomes its code and no duplicate is reported.
    <Fact>
    Public Sub Manutencao_CodProdutos_CodigosDeTamanhosDiferentes()
        TestDb.Inicia()
        ' The job ends in an ALTER TABLE, which commits any transaction: it runs on a temporary
        ' produtos, which hides the table from this connection alone until it is dropped.
        Le("Create Temporary Table produtos Select * From produtos Where 1 = 0")
        Try
            Le("Alter Table produtos Modify Id Int Auto_Increment Primary Key")
            Le("Insert into produtos (Id, CodigoProduto, Descricao) Values (1, '9', 'Prego'), (2, '100', 'Parafuso')")
            Dim f = AbreManutencao()
            f.PN_Tab1.SelectedTab = f.TabPage3
            f.chkTecnico.Checked = True
            f.txtSenha.Text = f.LblSenha.Text
            Using vMensagens As New Mensagens
                f.btnCodProdutos.PerformClick()
                Assert.Empty(vMensagens.Textos)
            End Using
            f.Close()
            Assert.Equal(100, CInt(Le("Select Id From produtos Where CodigoProduto = '100'").Rows(0)(0)))
        Finally
            Le("Drop Temporary Table If Exists produtos")
        End Try
    End Sub

    <Fact>
    Public Sub Empresa_Grava_RecusaCNPJInvalido()
        TestDb.Inicia()
        Dim f = SolviVo.My.MyProject.Forms.fEmpresaCad
        Abre(f)
        Dim vQtd = Le("Select count(*) From empresas").Rows(0)(0)

        f.txtCPF.SetFocus()
        f.txtCPF.Text = "11.111.111/1111-11"
        f.txtNome.SetFocus()
        f.txtNome.Text = "Filial Teste"
        Using vMsg As New Mensagens
            f.btnGravar.PerformClick()
            Assert.Contains("Erro no CPF ou CNPJ do cliente.", vMsg.Textos)
        End Using
        Assert.Equal(vQtd, Le("Select count(*) From empresas").Rows(0)(0))

        Dim vCNPJ As String = "45.723.174/0001-10"
        Le("Delete from empresas Where CPF = @p0", vCNPJ)
        f.btnDesfazer.PerformClick()
        f.txtCPF.SetFocus()
        f.txtCPF.Text = vCNPJ
        f.txtNome.SetFocus()
        f.txtNome.Text = "Filial Teste"
        f.txtNomeFantasia.Text = "Filial"
        CepLocal()
        f.txtCEP.SetFocus()
        f.txtCEP.Text = "01001000"
        f.txtNome.SetFocus()
        Assert.Equal("São Paulo", f.cboMunicipio.Text)
        f.btnGravar.PerformClick()
        f.Close()

        Dim vEmp = Le("Select Codigo, Nome, UF, Municipio From empresas Where CPF = @p0", vCNPJ)
        Assert.Equal(1, vEmp.Rows.Count)
        Assert.Equal("Filial Teste", vEmp.Rows(0)("Nome"))
        Assert.Equal("São Paulo", vEmp.Rows(0)("Municipio"))
        Assert.Equal(6, vEmp.Rows(0)("Codigo").ToString.Length)
    End Sub

    ' "Enviar" reads the company's .pfx (made here by openssl) and checks its expiry before any upload.
    <Fact>
    Public Sub Empresa_Certificado_LeVencimentoERecusaSenhaErrada()
        TestDb.Inicia()
        Process.Start("bash", "-c ""cd /tmp && openssl req -x509 -newkey rsa:2048 -nodes -keyout v.key -out v.crt -subj /C=BR/OU=Teste/CN=EMPRESA:45723174000110 && openssl x509 -in v.crt -signkey v.key -days -1 | openssl pkcs12 -export -legacy -inkey v.key -passout pass:1234 -out vencido.pfx""").WaitForExit()
        Dim f = SolviVo.My.MyProject.Forms.fEmpresaCad
        Abre(f)
        f.tabAbas0.SelectedTab = f.TabPage6
        f.lblCertificado.Text = "/tmp/vencido.pfx"
        For Each vSenha In {"1234", "errada"}
            f.txtSenhaCert.Text = vSenha
            f.btnEnviar.PerformClick()
            Assert.Equal(If(vSenha = "1234", "Certificado vencido", "Erro ao ler certificado"), Application.OpenForms.OfType(Of PN_Alert).Last.Controls.Find("lblMsg", True)(0).Text)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub VendaMeta_Distribui_GravaERecarregaOMesEscolhido()
        TestDb.Inicia()
        Dim vMes As New Date(2031, 3, 1)
        Le("Delete from vendametageral Where Data = @p0", vMes)
        Dim vVendedores As Integer = Le("Select count(*) From usuarios Where Vendedor = '1' and Ativo = '1'").Rows(0)(0)

        Le("Delete from feriados Where Data >= @p0", vMes)

        Dim f = SolviVo.My.MyProject.Forms.fVendaMeta
        Abre(f)
        f.dtDataMes.Value = New Date(2031, 3, 15)
        Assert.Equal("26", f.lblDiaUteis.Text)

        ' A holiday on a Monday takes one working day off the month (31 days, 5 Sundays).
        f.btnFeriado.PerformClick()
        Dim vLinha As Integer = f.grdFeriados.Rows.Add()
        f.grdFeriados.Rows(vLinha).Cells("colFData").Value = "10/03/2031"
        f.grdFeriados.Rows(vLinha).Cells("colfDescricao").Value = "Feriado teste"
        f.btnSalvarFer.PerformClick()
        Assert.Equal("Feriado teste", Le("Select Descricao From feriados Where Data = @p0", New Date(2031, 3, 10)).Rows(0)(0))
        Assert.Equal("25", f.lblDiaUteis.Text)
        f.btnVoltarG.PerformClick()
        f.txtValor.Text = "10.000,00"
        f.btnDistribuir.PerformClick()
        Assert.Equal(vVendedores, f.grdVendaMeta.Rows.Count)
        f.btnGravar.PerformClick()

        Assert.Equal(10000D, CDec(Le("Select Valor From vendametageral Where Data = @p0", vMes).Rows(0)(0)))
        Assert.Equal(100D, CDec(Le("Select sum(Participacao) From vendametavendedor Where Data = @p0", vMes).Rows(0)(0)), 0)

        f.dtDataMes.Value = New Date(2031, 3, 15)
        f.btnAtualizar.PerformClick()
        Assert.Equal(vVendedores, f.grdVendaMeta.Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub Atividades_TarefaAtrasada_MarcadaEExecutada()
        TestDb.Inicia()
        Dim vDescricao As String = "Tarefa adm " & Date.Now.Ticks
        Le("Insert into tarefa_cartao (Id_Referencia, DataInclusao, Fase, LembrarEm, Titulo, Descricao) Values ('T-ADM', NOW(), 'Aberta', @p0, 'Teste', @p1)", Date.Now.AddDays(-3), vDescricao)

        Dim f = SolviVo.My.MyProject.Forms.fAtividades
        Abre(f)
        f.txtDescricao.Text = vDescricao
        f.btnAtualizar.PerformClick()
        Assert.Equal(1, f.grdTarefas.Rows.Count)
        Assert.Equal("Atrasado", f.grdTarefas.Rows(0).Cells("colcDataPraz").Value)

        f.grdTarefas.CurrentCell = f.grdTarefas.Rows(0).Cells("colcSituacao")
        f.btnExecutada.PerformClick()
        f.Close()
        Assert.Equal("Executada", Le("Select Fase From tarefa_cartao Where Descricao = @p0", vDescricao).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Terminal_Registro_RecusaCNPJInvalido_LicencaNaoLiberada()
        TestDb.Inicia()
        Dim f = SolviVo.My.MyProject.Forms.fTerminal
        f.Show()
        Application.DoEvents()

        f.txtCNPJ.Text = "11.111.111/1111-11"
        f.btnProximoInicio.PerformClick()
        Assert.Equal("CNPJ inválido", f.lblNomeFantasiaLib.Text)

        f.txtCNPJ.Text = vgEmpresaDados.CNPJ
        f.btnProximoInicio.PerformClick()
        Assert.Equal(vgNTerminal, f.lblTerminal.Text)
        Assert.Equal("Terminal não liberado", f.lblStatus.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Alerta_AbreEFechaSozinho()
        mPNAlert.ShowAlert("Teste de alerta", mPNAlert.PNAlertType.Success, "")
        Application.DoEvents()
        Dim vAlerta = Application.OpenForms.OfType(Of PN_Alert).LastOrDefault
        Assert.NotNull(vAlerta)
        Dim vFim As Date = Date.Now.AddSeconds(10)
        While Not vAlerta.IsDisposed And Date.Now < vFim
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(vAlerta.IsDisposed)

        ' The timed alert is modal and closes itself when its count reaches zero.
        Dim vInicio As Date = Date.Now
        mPNAlert.ShowAlert(2, "Aviso", "Fecha sozinho")
        Assert.False(SolviVo.My.MyProject.Forms.PN_AlertTimer.Visible)
        Assert.InRange((Date.Now - vInicio).TotalSeconds, 1, 5)
    End Sub

End Class
