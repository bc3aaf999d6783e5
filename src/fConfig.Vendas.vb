' Lets the user view and save program settings: sales options, default printers, stock options and
' accounts-receivable options. Each tab follows the same cycle. A load routine reads keys through
' mBDRaldevel.Config_VeltaTia2 with a fallback value and a final argument of False, and fills the
' controls. A save handler writes the control values back to the same keys, with a final argument
' of True, or through vlADOCom.Config_Set, and then shows a success alert. The CheckedChanged
' handlers only recolour their checkbox, except chkBalancas, which clears the stored scale path
' when it is unchecked.
Partial Public Class fConfig
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Fills the three printer combo boxes with one list and then selects the printers stored under
  ''' the keys that btnSalvarGeral_Click writes.
  ''' </summary>
  Private Sub Carrega_CboImpressoras()
    Dim cont As Int32
    Dim qt As Int32
    Dim cb As System.Drawing.Printing.PrinterSettings.StringCollection
    Dim sp As String

    ' InstalledPrinters is read once, so all three combos get the same names in the same order.
    cb = System.Drawing.Printing.PrinterSettings.InstalledPrinters
    qt = cb.Count

    ' Clearing first means a repeated call replaces the list rather than appending duplicates.
    cboImpA4.Items.Clear()
    cboImp48.Items.Clear()
    cboImpEtq.Items.Clear()
    For cont = 0 To qt - 1
      cboImpA4.Items.Add(cb(cont))
      cboImp48.Items.Add(cb(cont))
      cboImpEtq.Items.Add(cb(cont))
    Next

    ' Each key falls back to an empty string when nothing has been stored; SetIndex receives that
    ' name together with -1.
    sp = mBDRaldevel.Config_VeltaTia2("ImpressoraPadrao-A4", "", True, False)

    cboImpA4.SetIndex(sp, -1)
    cboImp48.SetIndex(mBDRaldevel.Config_VeltaTia2("ImpressoraPadrao-48", "", True, False), -1)
    cboImpEtq.SetIndex(mBDRaldevel.Config_VeltaTia2("ImpressoraPadrao-Etq", "", True, False), -1)

  End Sub

#Region " Gerência de Vendas "
  Private Sub btnGravarVd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGravarVd.Click

    ' A non-numeric discount is simply not written, so the value already stored stays in place.
    If IsNumeric(txtDesconto.Text) Then
      mBDRaldevel.Config_VeltaTia2("DescontoMaximo", txtDesconto.Text, False, True)
    End If

    ' A non-numeric series is replaced before saving. For example, a blank box becomes "001", and
    ' that text is then passed through cFormat.Digito3 below.
    If Not IsNumeric(txtNFe.Text) Then txtNFe.Text = "001"
    If Not IsNumeric(txtNFCe.Text) Then txtNFCe.Text = "001"

    ' These four keys go through vlADOCom.Config_Set with "*" instead of Config_VeltaTia2; each
    ' key keeps the path used here.
    vlADOCom.Config_Set("Venda.ExigeVendedor", cFormat.chkTo01(chkVendedorObrigatorio), "*")
    vlADOCom.Config_Set("Operacao.ConsultaColunaID", cFormat.chkTo01(chkConsultaColunaID), "*")

    mBDRaldevel.Config_VeltaTia2("Orcamento.Observacao", txtObservacaoOrc.Text, False, True)
    vlADOCom.Config_Set("Orcamento.BotaoGravar", cFormat.chkTo01(chkOrcBtnSalvar), "*")
    mBDRaldevel.Config_VeltaTia2("Venda.Observacao", txtObservacaoVnd.Text, False, True)

    ' Some flags are stored as cFormat.chkTo01 output and others as the raw Checked Boolean. The
    ' loaders assign the stored text straight to Checked, and VB's String-to-Boolean conversion
    ' accepts both numeric text and "True"/"False".
    mBDRaldevel.Config_VeltaTia2("Operacao.MostraEstoque", cFormat.chkTo01(chkMostraEstoque), False, True)
    mBDRaldevel.Config_VeltaTia2("Venda-PrecoAtacado", cFormat.chkTo01(chkAtacado), False, True)
    mBDRaldevel.Config_VeltaTia2("Operacao.EditaDescricao", chkEditarDescricao.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("Operacao.Multitela", chkMultiTela.Checked, False, True)

    mBDRaldevel.Config_VeltaTia2("NFe.Serie", cFormat.Digito3(txtNFe.Text), False, True)
    mBDRaldevel.Config_VeltaTia2("NFCe.Serie", cFormat.Digito3(txtNFCe.Text), True, True)
    mBDRaldevel.Config_VeltaTia2("Caixa.AberturaDiaria", cFormat.chkTo01(chkCaixaDiario), False, True)

    mBDRaldevel.Config_VeltaTia2("Operacao.Orcamento", chkOpOrcamento.Checked, True, True)
    mBDRaldevel.Config_VeltaTia2("Operacao.OrcamentoPgto", cFormat.chkTo01(chkOrcamentoPgto), False, True)
    vlADOCom.Config_Set("Venda-NFCe-NaoPresencial", cFormat.chkTo01(chkNFCeNPresencial), "*")
    mBDRaldevel.Config_VeltaTia2("Operacao.PreVenda", chkOpPreVenda.Checked, True, True)
    mBDRaldevel.Config_VeltaTia2("Operacao.Pedido", chkOpPedido.Checked, True, True)
    mBDRaldevel.Config_VeltaTia2("PreVenda.Impressao", chkImpPreVenda.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("Operacao.Condicional", chkOpCondicional.Checked, True, True)
    mBDRaldevel.Config_VeltaTia2("Operacao.Venda", chkOpVenda.Checked, True, True)

    mBDRaldevel.Config_VeltaTia2("Pagamentos.Cartao", chkPgtoCartao.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("Pagamentos.Prazo", chkPgtoPrazo.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("Pagamentos.PIX", chkPgtoPIX.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("Pagamentos.Dep.Bco", chkDepBco.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("Pagamentos.Vale", chkVale.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("Pagamentos.TEF", cFormat.chkTo01(chkTEF), False, True)

    vlADOCom.Config_Set("Operacao.BotaoSalvar", cFormat.chkTo01(chkVendaBtnSalvar), "*")

    mBDRaldevel.Config_VeltaTia2("Operacao.NFCe", chkNFCe.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("Venda-ComprovanteRetirada", chkRetirada.Checked, True, True)

    ' The two keys are always written as a pair. Choosing "C-Out" stores "OI" as the sales screen
    ' and "1" for Venda-CheckOut. Any other choice stores the combo's own value and "0".
    If Me.cboTela.GetValue = "C-Out" Then
      mBDRaldevel.Config_VeltaTia2("TelaVendas-Padrao", "OI", True, True)
      mBDRaldevel.Config_VeltaTia2("Venda-CheckOut", "1", True, True)
    Else
      mBDRaldevel.Config_VeltaTia2("TelaVendas-Padrao", Me.cboTela.GetValue, True, True)
      mBDRaldevel.Config_VeltaTia2("Venda-CheckOut", "0", True, True)
    End If

    ' These two combos save GetValue, while the two keys below save GetTexto, so the stored form
    ' differs between them.
    mBDRaldevel.Config_VeltaTia2("NFCe-Print", Me.cboNFCePrint.GetValue, False, True)
    mBDRaldevel.Config_VeltaTia2("NFCe-PDF", Me.cboNFCePDF.GetValue, False, True)

    mBDRaldevel.Config_VeltaTia2("ImpressaoFormato.Orcamento", Me.cboImpFormOrcamento.GetTexto, True, True)

    mBDRaldevel.Config_VeltaTia2("CaixaPDV.CxPadrao", Me.cboCaixa.GetTexto, True, True)

    ' The alert is shown after every write is attempted; no return value from the calls above is
    ' checked.
    Call mPNAlert.ShowAlert("Salvo com sucesso!", mPNAlert.PNAlertType.Success, "")
  End Sub

#End Region
  ''' <summary>
  ''' Switches to the stock tab and loads its settings; btnSalvarEstoque_Click writes the same keys
  ''' back.
  ''' </summary>
  Private Sub btnAEstoque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAEstoque.Click

    Me.tabAbas.SelectedTab = TabPage6
    ' An empty stored path means that no scale folder is configured.
    Me.lblPathBalancas.Text = mBDRaldevel.Config_VeltaTia2("Filizola-PathD", "", False, False)

    If Me.lblPathBalancas.Text = "" Then
      ' Unchecking fires chkBalancas_CheckedChanged only when the box was previously checked, and
      ' that handler rewrites the key as empty.
      Me.chkBalancas.Checked = False
    Else
      Me.chkBalancas.Checked = True
    End If

    ' Each string default is converted to Boolean on assignment: "0" gives False and "1" gives
    ' True. Stored text that is neither numeric nor "True"/"False" would raise a cast error here.
    chkEtiquetas.Checked = mBDRaldevel.Config_VeltaTia2("Produtos.Etiquetas", "0", False, False)
    chkZeradosCinza.Checked = mBDRaldevel.Config_VeltaTia2("Produtos.ConsultaZeradosCinza", "1", False, False)
    chkEstoqueComprometido.Checked = mBDRaldevel.Config_VeltaTia2("Produtos.EstoqueComprometido", "0", False, False)
    Me.cboTelaProd.SetIndex(mBDRaldevel.Config_VeltaTia2("Produtos.Confeccao", "0", False, False), -1)
    Me.cboMargem.SetIndex(mBDRaldevel.Config_VeltaTia2("CalculoPrecoVenda-MargemGrupo", "0", False, False), -1)
    ' Unlike the flags, this combo defaults to "T" when the key is absent.
    Me.cboEstoqueCons.SetIndex(mBDRaldevel.Config_VeltaTia2("Produtos.ConsultaEstoque", "T", False, False), -1)
    chkReferencia.Checked = mBDRaldevel.Config_VeltaTia2("Produtos.ConsultaReferencia", "0", False, False)

  End Sub

  ''' <summary>
  ''' Stores the chosen folder at once, without waiting for a save button; a cancelled dialog leaves
  ''' both the label and the key unchanged.
  ''' </summary>
  Private Sub btnFindGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindGI.Click

    If fbd.ShowDialog = Windows.Forms.DialogResult.OK Then
      Me.lblPathBalancas.Text = fbd.SelectedPath
      ' The label is set first because its text is the value that gets written.
      mBDRaldevel.Config_VeltaTia2("Filizola-PathD", Me.lblPathBalancas.Text, False, True)
      ' Checking the box raises CheckedChanged, but that handler acts only on an unchecked box, so
      ' the path just saved is kept.
      Me.chkBalancas.Checked = True
    End If

  End Sub

  ''' <summary>
  ''' Clears both the label and the stored path whenever the box becomes unchecked, including when
  ''' btnAEstoque_Click unchecks it.
  ''' </summary>
  Private Sub chkBalancas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBalancas.CheckedChanged
    If Not Me.chkBalancas.Checked Then
      Me.lblPathBalancas.Text = ""
      mBDRaldevel.Config_VeltaTia2("Filizola-PathD", Me.lblPathBalancas.Text, False, True)
    End If
  End Sub

  ''' <summary>
  ''' sender is typed Object, so .Checked and .ForeColor rely on late binding. Checked shows
  ''' DarkGreen and unchecked shows DimGray; the handlers below repeat this for their own
  ''' checkboxes.
  ''' </summary>
  Private Sub chkOpOrcamento_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOpOrcamento.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  Private Sub chkOpPreVenda_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOpPreVenda.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  Private Sub chkOpCondicional_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOpCondicional.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  Private Sub chkOpVenda_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOpVenda.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  Private Sub chkPgtoCartao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPgtoCartao.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  Private Sub chkPgtoPrazo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPgtoPrazo.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  Private Sub chkPgtoPIX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPgtoPIX.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  ''' <summary>
  ''' Saves the combo text as the printer name under the keys that Carrega_CboImpressoras reads.
  ''' </summary>
  Private Sub btnSalvarGeral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvarGeral.Click

    mBDRaldevel.Config_VeltaTia2("ImpressoraPadrao-A4", Me.cboImpA4.GetTexto, True, True)
    mBDRaldevel.Config_VeltaTia2("ImpressoraPadrao-48", Me.cboImp48.GetTexto, True, True)
    mBDRaldevel.Config_VeltaTia2("ImpressoraPadrao-Etq", Me.cboImpEtq.GetTexto, True, True)

    Call mPNAlert.ShowAlert("Salvo com sucesso!", mPNAlert.PNAlertType.Success, "")

  End Sub

  ''' <summary>
  ''' Switches to the accounts-receivable tab and loads its settings; PN_BtnFA1_Click saves the same
  ''' keys.
  ''' </summary>
  Private Sub btnLAReceber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLAReceber.Click

    Me.tabAbas.SelectedTab = Me.TabPage4

    Me.chkContaReceberMFP.Checked = mBDRaldevel.Config_VeltaTia2("CtasRec.PagamentoMFP", "1", False, False)
    Me.chkBotaoImpCarne.Checked = mBDRaldevel.Config_VeltaTia2("CtasRec.BotaoImpCarne", "0", False, False)
    ' The fallback for ImpRecibo is the current BotaoImpCarne value. So if ImpRecibo was never
    ' stored and BotaoImpCarne is "1", the receipt box starts checked.
    Me.chkRecibo.Checked = mBDRaldevel.Config_VeltaTia2("CtasRec.ImpRecibo", mBDRaldevel.Config_VeltaTia2("CtasRec.BotaoImpCarne", "0", False, False), False, False)
    Me.chkContasPLoja.Checked = mBDRaldevel.Config_VeltaTia2("CtasRP.porLoja", "0", False, False)
    Me.chkContasRLoja.Checked = mBDRaldevel.Config_VeltaTia2("CtasRec.porLoja", "0", False, False)

    Me.chkPlanoContas.Checked = mBDRaldevel.Config_VeltaTia2("CtasRP.PlanoContas", "0", False, False)

    ' These text boxes receive the stored text as-is, with "0" when the key is absent.
    Me.txtCarencia.Text = mBDRaldevel.Config_VeltaTia2("CtasRec.Carencia", "0", False, False)
    Me.txtCRMulta.Text = mBDRaldevel.Config_VeltaTia2("CtasRec.Multa", "0", False, False)
    Me.txtCRJuros.Text = mBDRaldevel.Config_VeltaTia2("CtasRec.Juros-Mes", "0", False, False)

  End Sub

  ''' <summary>
  ''' Saves the accounts-receivable tab; the three numeric fields are normalised before writing.
  ''' </summary>
  Private Sub PN_BtnFA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PN_BtnFA1.Click

    mBDRaldevel.Config_VeltaTia2("CtasRec.PagamentoMFP", Me.chkContaReceberMFP.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("CtasRec.BotaoImpCarne", Me.chkBotaoImpCarne.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("CtasRec.ImpRecibo", Me.chkRecibo.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("CtasRP.porLoja", Me.chkContasPLoja.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("CtasRec.porLoja", Me.chkContasRLoja.Checked, False, True)

    mBDRaldevel.Config_VeltaTia2("CtasRP.PlanoContas", Me.chkPlanoContas.Checked, False, True)

    ' AndAlso keeps "* 1" from running on non-numeric text, where the late-bound multiplication
    ' would fail. Results: "abc" stores "0", "-2" stores "0", and "5" stores "5" unchanged.
    If IsNumeric(txtCarencia.Text) AndAlso txtCarencia.Text * 1 > 0 Then
      mBDRaldevel.Config_VeltaTia2("CtasRec.Carencia", Me.txtCarencia.Text, False, True)
    Else
      mBDRaldevel.Config_VeltaTia2("CtasRec.Carencia", "0", False, True)
    End If

    ' Same rule as the grace period: the fine is stored only when positive, otherwise as "0".
    If IsNumeric(txtCRMulta.Text) AndAlso txtCRMulta.Text * 1 > 0 Then
      mBDRaldevel.Config_VeltaTia2("CtasRec.Multa", Me.txtCRMulta.Text, False, True)
    Else
      mBDRaldevel.Config_VeltaTia2("CtasRec.Multa", "0", False, True)
    End If

    ' The monthly interest follows the same rule: "0,0" or blank is saved as "0".
    If IsNumeric(txtCRJuros.Text) AndAlso txtCRJuros.Text * 1 > 0 Then
      mBDRaldevel.Config_VeltaTia2("CtasRec.Juros-Mes", Me.txtCRJuros.Text, False, True)
    Else
      mBDRaldevel.Config_VeltaTia2("CtasRec.Juros-Mes", "0", False, True)
    End If

    Call mPNAlert.ShowAlert("Salvo com sucesso!", mPNAlert.PNAlertType.Success, "")

  End Sub

  Private Sub chkBotaoImpCarne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBotaoImpCarne.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  Private Sub chkContaReceberMFP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkContaReceberMFP.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  Private Sub chkNFCe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNFCe.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  Private Sub chkDepBco_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDepBco.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  ''' <summary>
  ''' Despite the method name, this handles only chkContasPLoja; chkContasRLoja has no recolouring
  ''' handler in this file.
  ''' </summary>
  Private Sub chkContasRPLoja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkContasPLoja.CheckedChanged
    If sender.Checked = True Then
      sender.ForeColor = Color.DarkGreen
    Else
      sender.ForeColor = Color.DimGray
    End If
  End Sub

  ''' <summary>
  ''' Saves the stock tab. Some keys go through vlADOCom.Config_Set and others through
  ''' Config_VeltaTia2. Each key keeps the path it has here.
  ''' </summary>
  Private Sub btnSalvarEstoque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvarEstoque.Click

    ' Two stock keys store GetValue from combos, while the others store checkbox values, one as
    ' Checked and one as chkTo01 output.
    mBDRaldevel.Config_VeltaTia2("Produtos.Etiquetas", Me.chkEtiquetas.Checked, False, True)
    mBDRaldevel.Config_VeltaTia2("Produtos.Confeccao", Me.cboTelaProd.GetValue, False, True)
    mBDRaldevel.Config_VeltaTia2("Produtos.ConsultaEstoque", Me.cboEstoqueCons.GetValue, False, True)
    mBDRaldevel.Config_VeltaTia2("Produtos.ConsultaReferencia", cFormat.chkTo01(chkReferencia), False, True)

    vlADOCom.Config_Set("Produtos.ConsultaZeradosCinza", cFormat.chkTo01(chkZeradosCinza), "*")
    vlADOCom.Config_Set("Produtos.EstoqueComprometido", cFormat.chkTo01(chkEstoqueComprometido), "*")
    vlADOCom.Config_Set("CalculoPrecoVenda-MargemGrupo", Me.cboMargem.GetValue, "*")

    Call mPNAlert.ShowAlert("Salvo com sucesso!", mPNAlert.PNAlertType.Success, "")
  End Sub

End Class
