' Event handlers for a settings form. They recolor option checkboxes by state, show and save the
' next NF-e and NFC-e numbers, print test pages to the chosen printers, and exercise the TEF
' card-payment app. For numbering, Carrega_ProxNum reads the highest stored numbers from dfec into
' the edit boxes and copies them into the txtPNum…At boxes as a baseline. PN_BtnFA2_Click checks
' the edits against that baseline and then calls Grava_ProxNumeracao, which writes a row and
' reloads. The numbering steps share vlADOCom and read its vIDNew flag after each FindRow, so
' Carrega_ProxNum must have run before a save.
Partial Public Class fConfig
    Inherits System.Windows.Forms.Form

#Region "Personalizar"
    ''' <summary>
    ''' sender is late-bound Object, so .Checked and .ForeColor resolve at run time. Checked shows
    ''' dark green and unchecked shows dim gray, so enabled options stand out. Every CheckedChanged
    ''' handler below repeats this pattern.
    ''' </summary>
    Private Sub chkVale_CheckedChanged(sender As Object, e As EventArgs) Handles chkVale.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    ''' <summary>
    ''' Same state-to-color rule as chkVale_CheckedChanged.
    ''' </summary>
    Private Sub chkRetirada_CheckedChanged(sender As Object, e As EventArgs) Handles chkRetirada.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    ''' <summary>
    ''' Same state-to-color rule as chkVale_CheckedChanged.
    ''' </summary>
    Private Sub chkContasRLoja_CheckedChanged(sender As Object, e As EventArgs) Handles chkContasRLoja.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

#End Region

    Private Sub btnEmpresa_Click(sender As Object, e As EventArgs) Handles btnEmpresa.Click
        ' Opens the company registration form through the shared child-form helper instead of
        ' showing it directly.
        cForms.openChildForm(fEmpresaCad)
    End Sub

#Region "Numerações"

    ''' <summary>
    ''' Switches to the numbering tab and fills it, so the baseline boxes hold current values before
    ''' the user can press save.
    ''' </summary>
    Private Sub btnNum_Click(sender As Object, e As EventArgs) Handles btnNum.Click
        tabAbas.SelectedTab = TabPage7
        Carrega_ProxNum()
        ' The stored flag, or the "0" default, is assigned to a Boolean property, so late-bound
        ' conversion decides the checkbox state.
        chkVendedorNFe.Checked = Config_VeltaTia2("NFe.ExigirVendedor", "0", False, False)
    End Sub

    ''' <summary>
    ''' The series boxes are filled first because both queries filter on them. Single quotes in a
    ''' series are doubled so the text stays inside the SQL literal.
    ''' </summary>
    Private Sub Carrega_ProxNum()
        txtPNSerieNFe.Text = Config_VeltaTia2("NFe.Serie", "001", False, False)
        txtPNSerieNFCe.Text = Config_VeltaTia2("NFCe.Serie", "001", True, False)
        Dim vResSQL As DataRow
        ' The box shows the next number, one above the highest stored for this store, type and
        ' series. A non-numeric maximum, such as an empty result, counts as 000000, so the first
        ' number is 000001; a maximum of 000149 shows as 000150.
        vResSQL = vlADOCom.FindRow("Select Max(NumeroDFe) as 'MaxNumeroDFe' from dfec Where CodigoLoja = '" & vgEmpresaDados.CNPJ & "' and TipoDFe = 'NFe' and SerieDFe = '" & Replace(txtPNSerieNFe.Text, "'", "''") & "' ")
        ' A box is only overwritten when a row came back. Otherwise it keeps whatever text it
        ' already had.
        If vlADOCom.vIDNew = False And IsNothing(vResSQL) = False Then
            txtPNumNFe.Text = vResSQL.Item("MaxNumeroDFe").ToString()
            If IsNumeric(txtPNumNFe.Text) = False Then txtPNumNFe.Text = "000000"
            ' Multiplying by 1 forces the text to a number before the increment, and Digito6 turns
            ' the result back into the six-digit text form.
            txtPNumNFe.Text = cFormat.Digito6(txtPNumNFe.Text * 1 + 1)
        End If
        vResSQL = vlADOCom.FindRow("Select Max(NumeroDFe) as 'MaxNumeroDFe' from dfec Where CodigoLoja = '" & vgEmpresaDados.CNPJ & "' and TipoDFe = 'NFCe' and SerieDFe = '" & Replace(txtPNSerieNFCe.Text, "'", "''") & "' ")
        If vlADOCom.vIDNew = False And IsNothing(vResSQL) = False Then
            txtPNumNFCe.Text = vResSQL.Item("MaxNumeroDFe").ToString()
            If IsNumeric(txtPNumNFCe.Text) = False Then txtPNumNFCe.Text = "000000"
            txtPNumNFCe.Text = cFormat.Digito6(txtPNumNFCe.Text * 1 + 1)
        End If
        ' These copies are the baseline that PN_BtnFA2_Click compares against, so they must be
        ' refreshed on every load.
        txtPNumNFCeAt.Text = txtPNumNFCe.Text
        txtPNumNFeAt.Text = txtPNumNFe.Text
    End Sub

    ''' <summary>
    ''' Stores, for each type, a row whose number is one below the typed next number.
    ''' Carrega_ProxNum then takes Max + 1 and shows the typed value again. For example, typing
    ''' 000150 stores 000149, which reloads as 000150, as long as no higher number already exists
    ''' for that series.
    ''' </summary>
    Private Sub Grava_ProxNumeracao()
        Dim vResSQL As DataRow
        ' The edit box itself is decremented here, so it briefly holds the stored value until
        ' Carrega_ProxNum rewrites the boxes at the end.
        txtPNumNFe.Text = cFormat.Digito6(txtPNumNFe.Text * 1 - 1)
        ' The series is padded with Digito3 before the lookup and the insert, so the row matches
        ' the form the queries filter on.
        txtPNSerieNFe.Text = cFormat.Digito3(txtPNSerieNFe.Text)
        vResSQL = vlADOCom.FindRow("dfec", "CodigoLoja = '" & vgEmpresaDados.CNPJ & "' and TipoDFe = 'NFe' and NumeroDFe = '" & txtPNumNFe.Text & "' and SerieDFe = '" & Replace(txtPNSerieNFe.Text, "'", "''") & "' ")
        ' When a row with exactly this store, type, number and series already exists, nothing is
        ' written.
        If vlADOCom.vIDNew = False And IsNothing(vResSQL) = False Then
            'Existe 
        Else
            ' The code treats vIDNew True with a returned row as a fresh row to fill.
            ' Id_Referencia "Config-PN" marks it as created from this screen.
            If vlADOCom.vIDNew = True And IsNothing(vResSQL) = False Then
                vResSQL.Item("Id_Referencia") = "Config-PN"
                vResSQL.Item("CodigoLoja") = vgEmpresaDados.CNPJ
                vResSQL.Item("TipoDFe") = "NFe"
                vResSQL.Item("NumeroDFe") = txtPNumNFe.Text
                vResSQL.Item("SerieDFe") = txtPNSerieNFe.Text
                vlADOCom.UpdateRow(Nothing)
                ' The alert adds 1 back, so it reports the next number the user typed, not the
                ' stored one.
                ShowAlert("Numeração NF-e : " & cFormat.Digito6(txtPNumNFe.Text * 1 + 1), PNAlertType.Success, "")
            End If
        End If
        ' The NFC-e number follows the same decrement, lookup and insert steps as the NF-e block.
        txtPNumNFCe.Text = cFormat.Digito6(txtPNumNFCe.Text * 1 - 1)
        txtPNSerieNFCe.Text = cFormat.Digito3(txtPNSerieNFCe.Text)
        vResSQL = vlADOCom.FindRow("dfec", "CodigoLoja = '" & vgEmpresaDados.CNPJ & "' and TipoDFe = 'NFCe' and NumeroDFe = '" & txtPNumNFCe.Text & "' and SerieDFe = '" & Replace(txtPNSerieNFCe.Text, "'", "''") & "' ")
        If vlADOCom.vIDNew = False And IsNothing(vResSQL) = False Then
            'Existe 
        Else
            If vlADOCom.vIDNew = True And IsNothing(vResSQL) = False Then
                vResSQL.Item("Id_Referencia") = "Config-PN"
                vResSQL.Item("CodigoLoja") = vgEmpresaDados.CNPJ
                vResSQL.Item("TipoDFe") = "NFCe"
                vResSQL.Item("NumeroDFe") = txtPNumNFCe.Text
                vResSQL.Item("SerieDFe") = txtPNSerieNFCe.Text
                vlADOCom.UpdateRow(Nothing)
                ShowAlert("Numeração NFC-e : " & cFormat.Digito6(txtPNumNFCe.Text * 1 + 1), PNAlertType.Success, "")
            End If
        End If
        ' Reloading recalculates both the edit boxes and the baselines from the table.
        Carrega_ProxNum()
    End Sub

    Private Sub PN_BtnFA2_Click(sender As Object, e As EventArgs) Handles PN_BtnFA2.Click
        ' The left side is numeric, so the comparison is done numerically. A next number below the
        ' loaded baseline is rejected, and an equal one passes. For example, baseline 000150 with
        ' 000120 typed is blocked.
        If txtPNumNFCeAt.Text * 1 > txtPNumNFCe.Text Then
            ShowAlert("Numeração inválida", PNAlertType.Warning, "NFC-e não pode ser menor que anterior")
            Exit Sub
        End If
        If txtPNumNFeAt.Text * 1 > txtPNumNFe.Text Then
            ShowAlert("Numeração inválida", PNAlertType.Warning, "NF-e não pode ser menor que anterior")
            Exit Sub
        End If
        ' The vendor flag is saved before the numbering, so it is stored even if numbering writes
        ' nothing.
        Config_VeltaTia2("NFe.ExigirVendedor", chkVendedorNFe.Checked, False, True)
        Grava_ProxNumeracao()
        ' This success alert appears whether or not Grava_ProxNumeracao inserted any row.
        ShowAlert("Salvo com sucesso!", PNAlertType.Success, "")
    End Sub

    Private Sub btnReloadNum_Click(sender As Object, e As EventArgs) Handles btnReloadNum.Click
        Carrega_ProxNum()
    End Sub
#End Region

#Region "Impressoras Config"

    ''' <summary>
    ''' Prints one line of Arial 12 on roll paper to the printer named in cboImp48. The PDF is
    ''' written under the Relatorios folder of the application path before printing. The A4 and
    ''' label handlers differ only in paper type, text and file name.
    ''' </summary>
    Private Sub btnImp48_Click(sender As Object, e As EventArgs) Handles btnImp48.Click
        Dim vlImp As String
        vlImp = cCombobox.GetTexto(cboImp48)

        Dim oFont As New cPDF.PDF_Text
        oFont.FontName = "Arial"
        oFont.FontSize = 12

        Dim iPDF As New cPDF
        iPDF._TipoPapel = cPDF.TipoPapel.Bobina
        iPDF._ModoDesign = False
        iPDF.PDFNew(100)
        iPDF.Imprime_Texto("Teste Impressora 48", oFont, cPDF.RecPosition.Absoluto, 10, 2, 0, 210)
        iPDF.PDFPrint(Funcoes.App_Path() & "\Relatorios\Teste-48.PDF", True, vlImp)
    End Sub

    ''' <summary>
    ''' Test print on A4 paper to the printer chosen in cboImpA4.
    ''' </summary>
    Private Sub btnImpA4_Click(sender As Object, e As EventArgs) Handles btnImpA4.Click
        Dim vlImp As String
        vlImp = cCombobox.GetTexto(cboImpA4)

        Dim oFont As New cPDF.PDF_Text
        oFont.FontName = "Arial"
        oFont.FontSize = 12

        Dim iPDF As New cPDF
        iPDF._TipoPapel = cPDF.TipoPapel.A4
        iPDF._ModoDesign = False
        iPDF.PDFNew(100)
        iPDF.Imprime_Texto("Teste Impressora A4", oFont, cPDF.RecPosition.Absoluto, 10, 2, 0, 210)
        iPDF.PDFPrint(Funcoes.App_Path() & "\Relatorios\Teste-A4.PDF", True, vlImp)
    End Sub

    ''' <summary>
    ''' Test print on label paper to the printer chosen in cboImpEtq.
    ''' </summary>
    Private Sub btnImpEtq_Click(sender As Object, e As EventArgs) Handles btnImpEtq.Click
        Dim vlImp As String
        vlImp = cCombobox.GetTexto(cboImpEtq)

        Dim oFont As New cPDF.PDF_Text
        oFont.FontName = "Arial"
        oFont.FontSize = 12

        Dim iPDF As New cPDF
        iPDF._TipoPapel = cPDF.TipoPapel.Etiqueta
        iPDF._ModoDesign = False
        iPDF.PDFNew(100)
        iPDF.Imprime_Texto("ETQ - ETQ - ETQ - ", oFont, cPDF.RecPosition.Absoluto, 10, 2, 0, 210)
        iPDF.PDFPrint(Funcoes.App_Path() & "\Relatorios\Teste-Etq.PDF", True, vlImp)
    End Sub

#End Region

#Region "Operação Vendas"
    ''' <summary>
    ''' Same state-to-color rule as chkVale_CheckedChanged.
    ''' </summary>
    Private Sub chkOpPedido_CheckedChanged(sender As Object, e As EventArgs) Handles chkOpPedido.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkEditarDescricao_CheckedChanged(sender As Object, e As EventArgs) Handles chkEditarDescricao.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkMostraEstoque_CheckedChanged(sender As Object, e As EventArgs) Handles chkMostraEstoque.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkMultiTela_CheckedChanged(sender As Object, e As EventArgs) Handles chkMultiTela.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkRecibo_CheckedChanged(sender As Object, e As EventArgs) Handles chkRecibo.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub
#End Region

#Region "Operação Financeiro"
    ''' <summary>
    ''' Same state-to-color rule as chkVale_CheckedChanged.
    ''' </summary>
    Private Sub chkCaixaDiario_CheckedChanged(sender As Object, e As EventArgs) Handles chkCaixaDiario.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkPlanoContas_CheckedChanged(sender As Object, e As EventArgs) Handles chkPlanoContas.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkImpPreVenda_CheckedChanged(sender As Object, e As EventArgs) Handles chkImpPreVenda.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkReferencia_CheckedChanged(sender As Object, e As EventArgs) Handles chkReferencia.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    ''' <summary>
    ''' Opens the TEF tab and shows the executable path reported by cTEF.
    ''' </summary>
    Private Sub btnTEF_Click(sender As Object, e As EventArgs) Handles btnTEF.Click
        tabAbas.SelectedTab = TabPage8
        Dim cTefx As New cTEF
        txtTEFLocal.Text = cTefx.Get_PathEXE()
    End Sub

    Private Sub btnTEFFolder_Click(sender As Object, e As EventArgs) Handles btnTEFFolder.Click
        Dim cTefx As New cTEF
        Try
            ' Any exception from opening the path, such as a path that does not exist, ends in the
            ' alert instead of propagating.
            Process.Start(cTefx.Get_PathEXE())
        Catch ex As Exception
            ShowAlert("Erro no config", PNAlertType.Error, "Caminho inexistente")
        End Try
    End Sub

    Private Sub btnTEFStatus_Click(sender As Object, e As EventArgs) Handles btnTEFStatus.Click
        Dim cTefx As New cTEF
        ' The timestamp and random key make each click visibly different, even when the status
        ' text stays the same.
        lblTEFTentativa.Text = "Tentativa : " & Date.Now & " - " & cFuncoes.GeraBigKeyString(10, True)

        ' The status label is passed in and may be written during the check, but the text set
        ' afterwards replaces it.
        If cTefx.VerificaAtivo(lblTEFStatus) Then
            lblTEFStatus.Text = "TEF App - Ativo"
        Else
            lblTEFStatus.Text = "TEF App - Inativo, ou com erro."
        End If
    End Sub

    Private Sub btnTEFTeste_Click(sender As Object, e As EventArgs) Handles btnTEFTeste.Click
        Dim cTefx As New cTEF
        lblTEFTentativa.Text = "Tentativa : " & Date.Now & " - " & cFuncoes.GeraBigKeyString(10, True)
        If cTefx.VerificaAtivo(lblTEFStatus) Then
            ' When the app responds, the label shows the version string instead of a plain
            ' "active" message.
            lblTEFStatus.Text = cTefx.GetVersao(lblTEFStatus)
        Else
            lblTEFStatus.Text = "TEF App - Inativo, ou com erro."
        End If
    End Sub

    Private Sub btnLigar_Click(sender As Object, e As EventArgs) Handles btnLigar.Click
        Dim cTefx As New cTEF
        lblTEFTentativa.Text = "Tentativa : " & Date.Now & " - " & cFuncoes.GeraBigKeyString(10, True)
        ' Restarts the app by turning it off and then on, in that order.
        cTefx.Desliga_TEFApp(0)
        cTefx.Liga_TEFApp(0)
    End Sub

    Private Sub btnTEFVenda_Click(sender As Object, e As EventArgs) Handles btnTEFVenda.Click
        'Realiza um pagamento de cartão. 
        Dim cTefx As New cTEF
        lblTEFTentativa.Text = "Tentativa : " & Date.Now & " - " & cFuncoes.GeraBigKeyString(10, True)
        cTefx.Fluxo.Comando = cTEF.TEFComando.Venda
        cTefx.Fluxo.Pagamento = cTEF.TEFPagamento.CARTAO
        ' The amount is 2 plus random two-digit cents, with a comma as the decimal separator, e.g.
        ' Randomize returning 7 gives "2,07".
        cTefx.Fluxo.Valor = "2," & Format(cFuncoes.Randomize(0, 99), "00")
        cTefx.EnviaFluxo(lblTEFStatus)
        ' Only return code "000" counts as approved. Any other code, including an empty one, shows
        ' the warning.
        If cTefx.CodigoRetorno = "000" Then
            'Aprovado
            ShowAlert("Pagamento confirmado", PNAlertType.Success, "")
        Else
            ShowAlert("Pagamento não confirmado", PNAlertType.Warning, "")
        End If
    End Sub

    Private Sub chkTEF_CheckedChanged(sender As Object, e As EventArgs) Handles chkTEF.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
        ' The TEF settings button is usable only while TEF is enabled.
        btnTEF.Enabled = chkTEF.Checked
    End Sub

#End Region

#Region "Cadastrais"
    ''' <summary>
    ''' Same state-to-color rule as chkVale_CheckedChanged.
    ''' </summary>
    Private Sub chkAtacado_CheckedChanged(sender As Object, e As EventArgs) Handles chkAtacado.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkZeradosCinza_CheckedChanged(sender As Object, e As EventArgs) Handles chkZeradosCinza.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkNFCeNPresencial_CheckedChanged(sender As Object, e As EventArgs) Handles chkNFCeNPresencial.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkOrcamentoPgto_CheckedChanged(sender As Object, e As EventArgs) Handles chkOrcamentoPgto.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkOrcBtnSalvar_CheckedChanged(sender As Object, e As EventArgs) Handles chkOrcBtnSalvar.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub chkVendedorObrigatorio_CheckedChanged(sender As Object, e As EventArgs) Handles chkVendedorObrigatorio.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub

    ''' <summary>
    ''' Same state-to-color rule as chkVale_CheckedChanged.
    ''' </summary>
    Private Sub chkConsultaColunaID_CheckedChanged(sender As Object, e As EventArgs) Handles chkConsultaColunaID.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If
    End Sub
#End Region

End Class
