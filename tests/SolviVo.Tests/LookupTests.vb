Imports SolviVo.mVariaveisG

' pGeral (the look-up dialog) and fCadastroSimples (the code/description editor), through their
' default instances and the real database.
Public Class LookupTests

    ''' <summary>
    ''' Each read goes through My.Forms, which hands back a new default instance once the previous
    ''' one has been disposed, so every test starts from an empty dialog.
    ''' </summary>
    Private Shared ReadOnly Property pGeral As pGeral
        Get
            Return SolviVo.My.MyProject.Forms.pGeral
        End Get
    End Property

    ''' <summary>
    ''' Builds the shared connection only on first use and keeps it in vgADOComLoc. The forms are
    ''' given no connection of their own, so this global is presumably the one they query. The test
    ''' fails at once with vMessage if OpenBD returns False.
    ''' </summary>
    Private Shared Function Banco() As cBancoDados
        If IsNothing(vgADOComLoc) Then vgADOComLoc = New cBancoDados("Veltatia")
        varServidorWebBool = False
        Assert.True(vgADOComLoc.OpenBD(""), vgADOComLoc.vMessage)
        Return vgADOComLoc
    End Function

    <Fact>
    Public Sub pGeral_PesquisaComWhere_DevolveALinhaEscolhida()
        Dim vBD As cBancoDados = Banco()
        ' Clearing the T9 codes first keeps rows left by an earlier failed run from changing the
        ' row count below.
        vBD.Comando_SQL("Delete from profissoes where Codigo like 'T9%'")
        vBD.Comando_SQL("Insert into profissoes (Codigo, Descricao) values ('T91','Teste Pedreiro'), ('T92','Teste Padeiro'), ('T93','Teste Motorista')")
        Try
            pGeral.grdAddColumn("Codigo", "Código", 120, HorizontalAlignment.Center, "", True)
            pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
            pGeral.vTabela = "profissoes"
            pGeral.vCampoLike = "descricao"
            ' "Teste P" matches Pedreiro (T91) and Padeiro (T92) but not Motorista (T93). This
            ' extra condition drops T91, which leaves exactly one row, T92.
            pGeral.vWhere = "and Codigo <> 'T91' "
            pGeral.txtPesquisa.Text = "Teste P"
            pGeral.Processa_Pesquisa()

            Assert.Equal(1, pGeral.grdPesquisa.Rows.Count)
            Assert.Equal("T92", pGeral.lblCodigo.Text)
            Assert.Equal("Teste Padeiro", pGeral.lblDescricao.Text)

            ' A quote in the typed text is a value, not SQL.
            pGeral.txtPesquisa.Text = "x' or '1'='1"
            pGeral.Processa_Pesquisa()
            ' The quoted text must be matched literally, so it finds nothing and the code label is
            ' left empty.
            Assert.Equal(0, pGeral.grdPesquisa.Rows.Count)
            Assert.Equal("", pGeral.lblCodigo.Text)
        Finally
            ' Disposing makes the next pGeral access build a fresh form, without the columns and
            ' filters added here.
            pGeral.Dispose()
            vBD.Comando_SQL("Delete from profissoes where Codigo like 'T9%'")
        End Try
    End Sub

    <Fact>
    Public Sub fCadastroSimples_Gravar_InsereOuAltera()
        Dim vBD As cBancoDados = Banco()
        vBD.Comando_SQL("Delete from fabricantes where Descricao like 'Fabricante Teste%'")
        Dim vForm As New fCadastroSimples()
        Try
            vForm.vTabela = "fabricantes"
            vForm.lblTitulo.Text = "Cadastro de Fabricantes"
            vForm.Show()
            ' Lets pending window messages be handled after Show, before the test drives the
            ' controls.
            Application.DoEvents()

            ' New row without a code: the code comes from its Id.
            vForm.txtCodigo.Text = ""
            vForm.txtDescricao.Text = "Fabricante Teste A"
            vForm.btnGravar.PerformClick()
            Dim vRow As DataRow = vBD.FindRow("Select * from fabricantes where Descricao = 'Fabricante Teste A'")
            Assert.False(vBD.vIDNew)
            ' The code is the Id padded to three digits, so Id 7 gives "007" and Id 1234 gives
            ' "1234".
            Assert.Equal(Format(CInt(vRow("Id")), "000"), vRow("Codigo").ToString)

            ' Editing the row found in the grid updates it instead of adding one.
            vForm.Atualiza_grdCadastro()
            ' Setting lblID to the existing Id is what makes the save change that row; the count
            ' of 1 below proves no second row was added.
            vForm.lblID.Text = vRow("Id").ToString
            vForm.txtCodigo.Text = vRow("Codigo").ToString
            vForm.txtDescricao.Text = "Fabricante Teste B"
            vForm.btnGravar.PerformClick()
            Dim vTabela As DataTable = vBD.FillTable("Select * from fabricantes where Descricao like 'Fabricante Teste%'")
            Assert.Equal(1, vTabela.Rows.Count)
            Assert.Equal("Fabricante Teste B", vTabela.Rows(0)("Descricao").ToString)
        Finally
            vForm.Close()
            ' The prefix pattern removes the row under either of its two descriptions.
            vBD.Comando_SQL("Delete from fabricantes where Descricao like 'Fabricante Teste%'")
        End Try
    End Sub

End Class
