Partial Class fComprasAdd
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentTributacaoPreco()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grdTributacao.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.coltItem, Me.coltCodigo, Me.coltDescricao, Me.coltValorUnitario, Me.coltCustoUnitario, Me.coltCFOP, Me.coltDescCFOP, Me.coltNCMProd, Me.coltNCM_XML, Me.coltCST_ICMSCad, Me.coltCST_ICMSXml, Me.coltDescICMS, Me.coltCST_PISProd, Me.coltCST_PIS, Me.coltDescPIS_Cofins, Me.coltPercIPI, Me.coltValorIPI, Me.coltBaseICMSNormal, Me.coltPercICMSNormal, Me.coltValorICMSNormal, Me.coltDifICMS_Int, Me.coltBaseICMSST, Me.coltPercICMSST, Me.coltValorICMSST, Me.coltMVAST, Me.coltDescontos, Me.coltFrete, Me.coltDespesa, Me.coltCSTICMSDesc, Me.coltpCSTCadProd, Me.coltpDiferencaICMS, Me.coltpSugestao, Me.coltpPISCofins, Me.coltpDespesaCC, Me.coltpCusto, Me.coltpMargem, Me.coltpCustoMedio, Me.coltpEstoque, Me.coltpDescricaoXML, Me.coltpVenda, Me.coltValorPIS, Me.coltValorCofins})
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdTributacao.DefaultCellStyle = DataGridViewCellStyle43
        Me.grdTributacao.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grdTributacao.EnableHeadersVisualStyles = False
        Me.grdTributacao.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdTributacao.Location = New System.Drawing.Point(3, 14)
        Me.grdTributacao.MultiSelect = False
        Me.grdTributacao.Name = "grdTributacao"
        Me.grdTributacao.ReadOnly = True
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdTributacao.RowHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.grdTributacao.RowHeadersVisible = False
        Me.grdTributacao.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.Black
        Me.grdTributacao.RowsDefaultCellStyle = DataGridViewCellStyle45
        Me.grdTributacao.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdTributacao.RowTemplate.Height = 28
        Me.grdTributacao.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdTributacao.ShowEditingIcon = False
        Me.grdTributacao.Size = New System.Drawing.Size(896, 320)
        Me.grdTributacao.TabIndex = 4629
        '
        'coltItem
        '
        Me.coltItem.HeaderText = "Item"
        Me.coltItem.Name = "coltItem"
        Me.coltItem.ReadOnly = True
        Me.coltItem.Visible = False
        '
        'coltCodigo
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coltCodigo.DefaultCellStyle = DataGridViewCellStyle46
        Me.coltCodigo.HeaderText = "Código"
        Me.coltCodigo.Name = "coltCodigo"
        Me.coltCodigo.ReadOnly = True
        '
        'coltDescricao
        '
        Me.coltDescricao.HeaderText = "Descrição"
        Me.coltDescricao.Name = "coltDescricao"
        Me.coltDescricao.ReadOnly = True
        Me.coltDescricao.Width = 200
        '
        'coltValorUnitario
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltValorUnitario.DefaultCellStyle = DataGridViewCellStyle47
        Me.coltValorUnitario.HeaderText = "Vlr. Unit."
        Me.coltValorUnitario.Name = "coltValorUnitario"
        Me.coltValorUnitario.ReadOnly = True
        '
        'coltCustoUnitario
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltCustoUnitario.DefaultCellStyle = DataGridViewCellStyle48
        Me.coltCustoUnitario.HeaderText = "Custo NF-e"
        Me.coltCustoUnitario.Name = "coltCustoUnitario"
        Me.coltCustoUnitario.ReadOnly = True
        '
        'coltCFOP
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltCFOP.DefaultCellStyle = DataGridViewCellStyle49
        Me.coltCFOP.HeaderText = "CFOP"
        Me.coltCFOP.Name = "coltCFOP"
        Me.coltCFOP.ReadOnly = True
        Me.coltCFOP.Visible = False
        Me.coltCFOP.Width = 50
        '
        'coltDescCFOP
        '
        Me.coltDescCFOP.HeaderText = ""
        Me.coltDescCFOP.Name = "coltDescCFOP"
        Me.coltDescCFOP.ReadOnly = True
        Me.coltDescCFOP.Visible = False
        Me.coltDescCFOP.Width = 170
        '
        'coltNCMProd
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coltNCMProd.DefaultCellStyle = DataGridViewCellStyle50
        Me.coltNCMProd.HeaderText = "NCM Prod."
        Me.coltNCMProd.Name = "coltNCMProd"
        Me.coltNCMProd.ReadOnly = True
        '
        'coltNCM_XML
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coltNCM_XML.DefaultCellStyle = DataGridViewCellStyle51
        Me.coltNCM_XML.HeaderText = "NCM Xml"
        Me.coltNCM_XML.Name = "coltNCM_XML"
        Me.coltNCM_XML.ReadOnly = True
        '
        'coltCST_ICMSCad
        '
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coltCST_ICMSCad.DefaultCellStyle = DataGridViewCellStyle52
        Me.coltCST_ICMSCad.HeaderText = "CST ICMS"
        Me.coltCST_ICMSCad.Name = "coltCST_ICMSCad"
        Me.coltCST_ICMSCad.ReadOnly = True
        Me.coltCST_ICMSCad.Width = 75
        '
        'coltCST_ICMSXml
        '
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coltCST_ICMSXml.DefaultCellStyle = DataGridViewCellStyle53
        Me.coltCST_ICMSXml.HeaderText = "CST Xml"
        Me.coltCST_ICMSXml.Name = "coltCST_ICMSXml"
        Me.coltCST_ICMSXml.ReadOnly = True
        Me.coltCST_ICMSXml.Width = 75
        '
        'coltDescICMS
        '
        Me.coltDescICMS.HeaderText = "Desc. ICMS"
        Me.coltDescICMS.Name = "coltDescICMS"
        Me.coltDescICMS.ReadOnly = True
        Me.coltDescICMS.Visible = False
        Me.coltDescICMS.Width = 230
        '
        'coltCST_PISProd
        '
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltCST_PISProd.DefaultCellStyle = DataGridViewCellStyle54
        Me.coltCST_PISProd.HeaderText = "CST PIS/Cofins Prod."
        Me.coltCST_PISProd.Name = "coltCST_PISProd"
        Me.coltCST_PISProd.ReadOnly = True
        Me.coltCST_PISProd.Visible = False
        Me.coltCST_PISProd.Width = 160
        '
        'coltCST_PIS
        '
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltCST_PIS.DefaultCellStyle = DataGridViewCellStyle55
        Me.coltCST_PIS.HeaderText = "CST PIS/Cofins Xml"
        Me.coltCST_PIS.Name = "coltCST_PIS"
        Me.coltCST_PIS.ReadOnly = True
        Me.coltCST_PIS.Visible = False
        Me.coltCST_PIS.Width = 150
        '
        'coltDescPIS_Cofins
        '
        Me.coltDescPIS_Cofins.HeaderText = "Desc. PIS/Cofins"
        Me.coltDescPIS_Cofins.Name = "coltDescPIS_Cofins"
        Me.coltDescPIS_Cofins.ReadOnly = True
        Me.coltDescPIS_Cofins.Visible = False
        Me.coltDescPIS_Cofins.Width = 150
        '
        'coltPercIPI
        '
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltPercIPI.DefaultCellStyle = DataGridViewCellStyle56
        Me.coltPercIPI.HeaderText = "IPI (%)"
        Me.coltPercIPI.Name = "coltPercIPI"
        Me.coltPercIPI.ReadOnly = True
        '
        'coltValorIPI
        '
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltValorIPI.DefaultCellStyle = DataGridViewCellStyle57
        Me.coltValorIPI.HeaderText = "IPI (R$)"
        Me.coltValorIPI.Name = "coltValorIPI"
        Me.coltValorIPI.ReadOnly = True
        '
        'coltBaseICMSNormal
        '
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltBaseICMSNormal.DefaultCellStyle = DataGridViewCellStyle58
        Me.coltBaseICMSNormal.HeaderText = "ICMS N. BC"
        Me.coltBaseICMSNormal.Name = "coltBaseICMSNormal"
        Me.coltBaseICMSNormal.ReadOnly = True
        Me.coltBaseICMSNormal.Visible = False
        '
        'coltPercICMSNormal
        '
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltPercICMSNormal.DefaultCellStyle = DataGridViewCellStyle59
        Me.coltPercICMSNormal.HeaderText = "ICMS N. (%)"
        Me.coltPercICMSNormal.Name = "coltPercICMSNormal"
        Me.coltPercICMSNormal.ReadOnly = True
        Me.coltPercICMSNormal.Width = 120
        '
        'coltValorICMSNormal
        '
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltValorICMSNormal.DefaultCellStyle = DataGridViewCellStyle60
        Me.coltValorICMSNormal.HeaderText = "ICMS N. (R$)"
        Me.coltValorICMSNormal.Name = "coltValorICMSNormal"
        Me.coltValorICMSNormal.ReadOnly = True
        Me.coltValorICMSNormal.Width = 120
        '
        'coltDifICMS_Int
        '
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltDifICMS_Int.DefaultCellStyle = DataGridViewCellStyle61
        Me.coltDifICMS_Int.HeaderText = "Dif. ICMS"
        Me.coltDifICMS_Int.Name = "coltDifICMS_Int"
        Me.coltDifICMS_Int.ReadOnly = True
        Me.coltDifICMS_Int.Width = 140
        '
        'coltBaseICMSST
        '
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltBaseICMSST.DefaultCellStyle = DataGridViewCellStyle62
        Me.coltBaseICMSST.HeaderText = "ICMS ST BC"
        Me.coltBaseICMSST.Name = "coltBaseICMSST"
        Me.coltBaseICMSST.ReadOnly = True
        Me.coltBaseICMSST.Visible = False
        Me.coltBaseICMSST.Width = 120
        '
        'coltPercICMSST
        '
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltPercICMSST.DefaultCellStyle = DataGridViewCellStyle63
        Me.coltPercICMSST.HeaderText = "ICMS ST (%)"
        Me.coltPercICMSST.Name = "coltPercICMSST"
        Me.coltPercICMSST.ReadOnly = True
        Me.coltPercICMSST.Visible = False
        Me.coltPercICMSST.Width = 120
        '
        'coltValorICMSST
        '
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltValorICMSST.DefaultCellStyle = DataGridViewCellStyle64
        Me.coltValorICMSST.HeaderText = "ICMS ST (R$)"
        Me.coltValorICMSST.Name = "coltValorICMSST"
        Me.coltValorICMSST.ReadOnly = True
        Me.coltValorICMSST.Width = 120
        '
        'coltMVAST
        '
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltMVAST.DefaultCellStyle = DataGridViewCellStyle65
        Me.coltMVAST.HeaderText = "MVA"
        Me.coltMVAST.Name = "coltMVAST"
        Me.coltMVAST.ReadOnly = True
        Me.coltMVAST.Width = 80
        '
        'coltDescontos
        '
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle66.Format = "N2"
        Me.coltDescontos.DefaultCellStyle = DataGridViewCellStyle66
        Me.coltDescontos.HeaderText = "Descontos"
        Me.coltDescontos.Name = "coltDescontos"
        Me.coltDescontos.ReadOnly = True
        '
        'coltFrete
        '
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltFrete.DefaultCellStyle = DataGridViewCellStyle67
        Me.coltFrete.HeaderText = "Frete"
        Me.coltFrete.Name = "coltFrete"
        Me.coltFrete.ReadOnly = True
        '
        'coltDespesa
        '
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltDespesa.DefaultCellStyle = DataGridViewCellStyle68
        Me.coltDespesa.HeaderText = "Despesas"
        Me.coltDespesa.Name = "coltDespesa"
        Me.coltDespesa.ReadOnly = True
        '
        'coltCSTICMSDesc
        '
        Me.coltCSTICMSDesc.HeaderText = "pCSTICMSDesc"
        Me.coltCSTICMSDesc.Name = "coltCSTICMSDesc"
        Me.coltCSTICMSDesc.ReadOnly = True
        Me.coltCSTICMSDesc.Visible = False
        '
        'coltpCSTCadProd
        '
        Me.coltpCSTCadProd.HeaderText = "pCSTCadProd"
        Me.coltpCSTCadProd.Name = "coltpCSTCadProd"
        Me.coltpCSTCadProd.ReadOnly = True
        Me.coltpCSTCadProd.Visible = False
        '
        'coltpDiferencaICMS
        '
        Me.coltpDiferencaICMS.HeaderText = "pDiferencaICMS"
        Me.coltpDiferencaICMS.Name = "coltpDiferencaICMS"
        Me.coltpDiferencaICMS.ReadOnly = True
        Me.coltpDiferencaICMS.Visible = False
        '
        'coltpSugestao
        '
        Me.coltpSugestao.HeaderText = "pSugestao"
        Me.coltpSugestao.Name = "coltpSugestao"
        Me.coltpSugestao.ReadOnly = True
        Me.coltpSugestao.Visible = False
        '
        'coltpPISCofins
        '
        Me.coltpPISCofins.HeaderText = "pPISCofins"
        Me.coltpPISCofins.Name = "coltpPISCofins"
        Me.coltpPISCofins.ReadOnly = True
        Me.coltpPISCofins.Visible = False
        '
        'coltpDespesaCC
        '
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle69.Format = "N2"
        Me.coltpDespesaCC.DefaultCellStyle = DataGridViewCellStyle69
        Me.coltpDespesaCC.HeaderText = "Desp. ST"
        Me.coltpDespesaCC.Name = "coltpDespesaCC"
        Me.coltpDespesaCC.ReadOnly = True
        '
        'coltpCusto
        '
        Me.coltpCusto.HeaderText = "pCusto"
        Me.coltpCusto.Name = "coltpCusto"
        Me.coltpCusto.ReadOnly = True
        Me.coltpCusto.Visible = False
        '
        'coltpMargem
        '
        Me.coltpMargem.HeaderText = "pMargem"
        Me.coltpMargem.Name = "coltpMargem"
        Me.coltpMargem.ReadOnly = True
        Me.coltpMargem.Visible = False
        '
        'coltpCustoMedio
        '
        Me.coltpCustoMedio.HeaderText = "pCustoMedio"
        Me.coltpCustoMedio.Name = "coltpCustoMedio"
        Me.coltpCustoMedio.ReadOnly = True
        Me.coltpCustoMedio.Visible = False
        Me.coltpCustoMedio.Width = 80
        '
        'coltpEstoque
        '
        Me.coltpEstoque.HeaderText = "pEstoque"
        Me.coltpEstoque.Name = "coltpEstoque"
        Me.coltpEstoque.ReadOnly = True
        Me.coltpEstoque.Visible = False
        '
        'coltpDescricaoXML
        '
        Me.coltpDescricaoXML.HeaderText = "pDescricaoXML"
        Me.coltpDescricaoXML.Name = "coltpDescricaoXML"
        Me.coltpDescricaoXML.ReadOnly = True
        Me.coltpDescricaoXML.Visible = False
        '
        'coltpVenda
        '
        Me.coltpVenda.HeaderText = "pVenda"
        Me.coltpVenda.Name = "coltpVenda"
        Me.coltpVenda.ReadOnly = True
        Me.coltpVenda.Visible = False
        '
        'coltValorPIS
        '
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltValorPIS.DefaultCellStyle = DataGridViewCellStyle70
        Me.coltValorPIS.HeaderText = "PIS"
        Me.coltValorPIS.Name = "coltValorPIS"
        Me.coltValorPIS.ReadOnly = True
        '
        'coltValorCofins
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coltValorCofins.DefaultCellStyle = DataGridViewCellStyle71
        Me.coltValorCofins.HeaderText = "Cofins"
        Me.coltValorCofins.Name = "coltValorCofins"
        Me.coltValorCofins.ReadOnly = True
        '
        'pnlConcluidoT
        '
        Me.pnlConcluidoT.Controls.Add(Me.chkNCM)
        Me.pnlConcluidoT.Controls.Add(Me.btnVoltarT)
        Me.pnlConcluidoT.Controls.Add(Me.btnProximoT)
        Me.pnlConcluidoT.Controls.Add(Me.LblConcluidoT)
        Me.pnlConcluidoT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlConcluidoT.Location = New System.Drawing.Point(3, 334)
        Me.pnlConcluidoT.Name = "pnlConcluidoT"
        Me.pnlConcluidoT.Size = New System.Drawing.Size(896, 60)
        Me.pnlConcluidoT.TabIndex = 4631
        '
        'chkNCM
        '
        Me.chkNCM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkNCM.AutoSize = True
        Me.chkNCM.Checked = True
        Me.chkNCM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNCM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkNCM.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNCM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.chkNCM.Location = New System.Drawing.Point(15, 20)
        Me.chkNCM.Margin = New System.Windows.Forms.Padding(2)
        Me.chkNCM.Name = "chkNCM"
        Me.chkNCM.Size = New System.Drawing.Size(260, 21)
        Me.chkNCM.TabIndex = 4637
        Me.chkNCM.Text = "Atualizar NCM's baseado no fornecedor"
        Me.chkNCM.UseVisualStyleBackColor = True
        '
        'btnVoltarT
        '
        Me.btnVoltarT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnVoltarT.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoltarT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVoltarT.FlatAppearance.BorderSize = 0
        Me.btnVoltarT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVoltarT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnVoltarT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoltarT.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnVoltarT.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVoltarT.ForeColor = System.Drawing.Color.White
        Me.btnVoltarT.IconChar = FontAwesome.Sharp.IconChar.ArrowCircleLeft
        Me.btnVoltarT.IconColor = System.Drawing.Color.White
        Me.btnVoltarT.IconSize = 24
        Me.btnVoltarT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVoltarT.Location = New System.Drawing.Point(313, 10)
        Me.btnVoltarT.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoltarT.Name = "btnVoltarT"
        Me.btnVoltarT.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnVoltarT.PN_BorderRadius = 4
        Me.btnVoltarT.PN_BorderSize = 1
        Me.btnVoltarT.PN_Checked = False
        Me.btnVoltarT.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnVoltarT.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnVoltarT.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnVoltarT.PN_IsCheck = False
        Me.btnVoltarT.PN_Style = "Info"
        Me.btnVoltarT.Rotation = 0R
        Me.btnVoltarT.Size = New System.Drawing.Size(132, 38)
        Me.btnVoltarT.TabIndex = 4635
        Me.btnVoltarT.Text = "Voltar"
        Me.btnVoltarT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVoltarT.UseVisualStyleBackColor = False
        '
        'btnProximoT
        '
        Me.btnProximoT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnProximoT.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProximoT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProximoT.FlatAppearance.BorderSize = 0
        Me.btnProximoT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProximoT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnProximoT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProximoT.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnProximoT.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProximoT.ForeColor = System.Drawing.Color.White
        Me.btnProximoT.IconChar = FontAwesome.Sharp.IconChar.ArrowCircleRight
        Me.btnProximoT.IconColor = System.Drawing.Color.White
        Me.btnProximoT.IconSize = 24
        Me.btnProximoT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnProximoT.Location = New System.Drawing.Point(457, 10)
        Me.btnProximoT.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProximoT.Name = "btnProximoT"
        Me.btnProximoT.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnProximoT.PN_BorderRadius = 4
        Me.btnProximoT.PN_BorderSize = 1
        Me.btnProximoT.PN_Checked = False
        Me.btnProximoT.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnProximoT.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnProximoT.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnProximoT.PN_IsCheck = False
        Me.btnProximoT.PN_Style = "Info"
        Me.btnProximoT.Rotation = 0R
        Me.btnProximoT.Size = New System.Drawing.Size(132, 38)
        Me.btnProximoT.TabIndex = 4634
        Me.btnProximoT.Text = "Próximo"
        Me.btnProximoT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProximoT.UseVisualStyleBackColor = False
        '
        'LblConcluidoT
        '
        Me.LblConcluidoT.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConcluidoT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.LblConcluidoT.Location = New System.Drawing.Point(753, 3)
        Me.LblConcluidoT.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblConcluidoT.Name = "LblConcluidoT"
        Me.LblConcluidoT.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.LblConcluidoT.Size = New System.Drawing.Size(102, 34)
        Me.LblConcluidoT.TabIndex = 4633
        Me.LblConcluidoT.Text = "Editando"
        Me.LblConcluidoT.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.LblConcluidoT.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.cboCusto)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.grdPrecoVenda)
        Me.TabPage3.Controls.Add(Me.pnlConcluidoF)
        Me.TabPage3.Controls.Add(Me.btnCalcular)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.txtDespesas)
        Me.TabPage3.Controls.Add(Me.txtFrete)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TabPage3.Size = New System.Drawing.Size(908, 489)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DarkGray
        Me.Label31.Location = New System.Drawing.Point(434, 57)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(61, 15)
        Me.Label31.TabIndex = 4638
        Me.Label31.Text = "a partir do"
        '
        'cboCusto
        '
        Me.cboCusto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboCusto.BackColor = System.Drawing.Color.White
        Me.cboCusto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCusto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboCusto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCusto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboCusto.FormattingEnabled = True
        Me.cboCusto.Items.AddRange(New Object() {"Último Custo", "Custo Médio"})
        Me.cboCusto.Location = New System.Drawing.Point(437, 76)
        Me.cboCusto.Margin = New System.Windows.Forms.Padding(2)
        Me.cboCusto.Name = "cboCusto"
        Me.cboCusto.Size = New System.Drawing.Size(162, 25)
        Me.cboCusto.TabIndex = 4637
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkGray
        Me.Label29.Location = New System.Drawing.Point(623, 40)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(170, 15)
        Me.Label29.TabIndex = 4639
        Me.Label29.Text = "Valores extras, por fora do XML"
        '
        'grdPrecoVenda
        '
        Me.grdPrecoVenda.AllowUserToAddRows = False
        Me.grdPrecoVenda.AllowUserToDeleteRows = False
        Me.grdPrecoVenda.AllowUserToOrderColumns = True
        Me.grdPrecoVenda.AllowUserToResizeRows = False
        Me.grdPrecoVenda.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdPrecoVenda.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdPrecoVenda.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdPrecoVenda.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPrecoVenda.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle72
        Me.grdPrecoVenda.ColumnHeadersHeight = 35
        Me.grdPrecoVenda.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdPrecoVenda.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colfItem, Me.colfCodigo, Me.colfDescricao, Me.colfQuantidade, Me.colfUnidade, Me.colfSubtotal, Me.colfValorUnitario, Me.colfCustoXML, Me.colfCustoTotal, Me.colfEstoque, Me.colfCustoMedio, Me.colfMargem, Me.colfSugestao, Me.colfValorAtual, Me.colfPrecoGravar, Me.colfSep, Me.colfFrete, Me.colfDespesas, Me.colfDesconto})
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle73.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle73.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle73.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle73.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPrecoVenda.DefaultCellStyle = DataGridViewCellStyle73
        Me.grdPrecoVenda.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grdPrecoVenda.EnableHeadersVisualStyles = False
        Me.grdPrecoVenda.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdPrecoVenda.Location = New System.Drawing.Point(6, 103)
        Me.grdPrecoVenda.MultiSelect = False
        Me.grdPrecoVenda.Name = "grdPrecoVenda"
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle74.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle74.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle74.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle74.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPrecoVenda.RowHeadersDefaultCellStyle = DataGridViewCellStyle74
        Me.grdPrecoVenda.RowHeadersVisible = False
        Me.grdPrecoVenda.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle75.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.Color.Black
        Me.grdPrecoVenda.RowsDefaultCellStyle = DataGridViewCellStyle75
        Me.grdPrecoVenda.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdPrecoVenda.RowTemplate.Height = 28
        Me.grdPrecoVenda.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdPrecoVenda.ShowEditingIcon = False
        Me.grdPrecoVenda.Size = New System.Drawing.Size(896, 320)
        Me.grdPrecoVenda.TabIndex = 4631
        '
        'colfItem
        '
        Me.colfItem.HeaderText = "Item"
        Me.colfItem.Name = "colfItem"
        Me.colfItem.Visible = False
        '
        'colfCodigo
        '
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle76.NullValue = Nothing
        Me.colfCodigo.DefaultCellStyle = DataGridViewCellStyle76
        Me.colfCodigo.HeaderText = "Código"
        Me.colfCodigo.Name = "colfCodigo"
        Me.colfCodigo.ReadOnly = True
        '
        'colfDescricao
        '
        Me.colfDescricao.HeaderText = "Descrição"
        Me.colfDescricao.Name = "colfDescricao"
        Me.colfDescricao.ReadOnly = True
        Me.colfDescricao.Width = 210
        '
        'colfQuantidade
        '
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfQuantidade.DefaultCellStyle = DataGridViewCellStyle77
        Me.colfQuantidade.HeaderText = "Qtd. Total"
        Me.colfQuantidade.Name = "colfQuantidade"
        Me.colfQuantidade.ReadOnly = True
        '
        'colfUnidade
        '
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colfUnidade.DefaultCellStyle = DataGridViewCellStyle78
        Me.colfUnidade.HeaderText = "Unid."
        Me.colfUnidade.Name = "colfUnidade"
        Me.colfUnidade.ReadOnly = True
        Me.colfUnidade.Width = 50
        '
        'colfSubtotal
        '
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfSubtotal.DefaultCellStyle = DataGridViewCellStyle79
        Me.colfSubtotal.HeaderText = "Subtotal"
        Me.colfSubtotal.Name = "colfSubtotal"
        Me.colfSubtotal.ReadOnly = True
        Me.colfSubtotal.Visible = False
        '
        'colfValorUnitario
        '
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfValorUnitario.DefaultCellStyle = DataGridViewCellStyle80
        Me.colfValorUnitario.HeaderText = "Vlr Unit."
        Me.colfValorUnitario.Name = "colfValorUnitario"
        Me.colfValorUnitario.ReadOnly = True
        '
        'colfCustoXML
        '
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfCustoXML.DefaultCellStyle = DataGridViewCellStyle81
        Me.colfCustoXML.HeaderText = "Custo NF-e"
        Me.colfCustoXML.Name = "colfCustoXML"
        Me.colfCustoXML.ReadOnly = True
        Me.colfCustoXML.Visible = False
        '
        'colfCustoTotal
        '
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfCustoTotal.DefaultCellStyle = DataGridViewCellStyle82
        Me.colfCustoTotal.HeaderText = "Custo Final"
        Me.colfCustoTotal.Name = "colfCustoTotal"
        Me.colfCustoTotal.ReadOnly = True
        '
        'colfEstoque
        '
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfEstoque.DefaultCellStyle = DataGridViewCellStyle83
        Me.colfEstoque.HeaderText = "Estoque"
        Me.colfEstoque.Name = "colfEstoque"
        Me.colfEstoque.ReadOnly = True
        '
        'colfCustoMedio
        '
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfCustoMedio.DefaultCellStyle = DataGridViewCellStyle84
        Me.colfCustoMedio.HeaderText = "Custo Médio"
        Me.colfCustoMedio.Name = "colfCustoMedio"
        Me.colfCustoMedio.ReadOnly = True
        '
        'colfMargem
        '
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfMargem.DefaultCellStyle = DataGridViewCellStyle85
        Me.colfMargem.HeaderText = "Margem"
        Me.colfMargem.Name = "colfMargem"
        Me.colfMargem.Width = 80
        '
        'colfSugestao
        '
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle86.Format = "N2"
        Me.colfSugestao.DefaultCellStyle = DataGridViewCellStyle86
        Me.colfSugestao.HeaderText = "Sugestão"
        Me.colfSugestao.Name = "colfSugestao"
        Me.colfSugestao.ReadOnly = True
        '
        'colfValorAtual
        '
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfValorAtual.DefaultCellStyle = DataGridViewCellStyle87
        Me.colfValorAtual.HeaderText = "Vlr. Atual"
        Me.colfValorAtual.Name = "colfValorAtual"
        Me.colfValorAtual.ReadOnly = True
        '
        'colfPrecoGravar
        '
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle88.Format = "N2"
        Me.colfPrecoGravar.DefaultCellStyle = DataGridViewCellStyle88
        Me.colfPrecoGravar.HeaderText = "a Gravar"
        Me.colfPrecoGravar.Name = "colfPrecoGravar"
        '
        'colfSep
        '
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colfSep.DefaultCellStyle = DataGridViewCellStyle89
        Me.colfSep.HeaderText = "-"
        Me.colfSep.Name = "colfSep"
        Me.colfSep.ReadOnly = True
        Me.colfSep.Width = 10
        '
        'colfFrete
        '
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfFrete.DefaultCellStyle = DataGridViewCellStyle90
        Me.colfFrete.HeaderText = "Frete"
        Me.colfFrete.Name = "colfFrete"
        Me.colfFrete.ReadOnly = True
        '
        'colfDespesas
        '
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfDespesas.DefaultCellStyle = DataGridViewCellStyle91
        Me.colfDespesas.HeaderText = "Despesas"
        Me.colfDespesas.Name = "colfDespesas"
        Me.colfDespesas.ReadOnly = True
        '
        'colfDesconto
        '
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colfDesconto.DefaultCellStyle = DataGridViewCellStyle92
        Me.colfDesconto.HeaderText = "Desc."
        Me.colfDesconto.Name = "colfDesconto"
        Me.colfDesconto.ReadOnly = True
        Me.colfDesconto.Visible = False
        '
        'pnlConcluidoF
        '
        Me.pnlConcluidoF.Controls.Add(Me.chkMargem)
        Me.pnlConcluidoF.Controls.Add(Me.btnVoltarF)
        Me.pnlConcluidoF.Controls.Add(Me.btnProximoF)
        Me.pnlConcluidoF.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlConcluidoF.Location = New System.Drawing.Point(6, 423)
        Me.pnlConcluidoF.Name = "pnlConcluidoF"
        Me.pnlConcluidoF.Size = New System.Drawing.Size(896, 63)
        Me.pnlConcluidoF.TabIndex = 4638
        '
        'chkMargem
        '
        Me.chkMargem.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkMargem.AutoSize = True
        Me.chkMargem.Checked = True
        Me.chkMargem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMargem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkMargem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMargem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.chkMargem.Location = New System.Drawing.Point(29, 20)
        Me.chkMargem.Margin = New System.Windows.Forms.Padding(2)
        Me.chkMargem.Name = "chkMargem"
        Me.chkMargem.Size = New System.Drawing.Size(275, 21)
        Me.chkMargem.TabIndex = 4636
        Me.chkMargem.Text = "Atualizar margens no cadastro do produto"
        Me.chkMargem.UseVisualStyleBackColor = True
        '
        'btnVoltarF
        '
        Me.btnVoltarF.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnVoltarF.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoltarF.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVoltarF.FlatAppearance.BorderSize = 0
        Me.btnVoltarF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVoltarF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnVoltarF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoltarF.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnVoltarF.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVoltarF.ForeColor = System.Drawing.Color.White
        Me.btnVoltarF.IconChar = FontAwesome.Sharp.IconChar.ArrowCircleLeft
        Me.btnVoltarF.IconColor = System.Drawing.Color.White
        Me.btnVoltarF.IconSize = 24
        Me.btnVoltarF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVoltarF.Location = New System.Drawing.Point(313, 10)
        Me.btnVoltarF.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoltarF.Name = "btnVoltarF"
        Me.btnVoltarF.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnVoltarF.PN_BorderRadius = 4
        Me.btnVoltarF.PN_BorderSize = 1
        Me.btnVoltarF.PN_Checked = False
        Me.btnVoltarF.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnVoltarF.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnVoltarF.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnVoltarF.PN_IsCheck = False
        Me.btnVoltarF.PN_Style = "Info"
        Me.btnVoltarF.Rotation = 0R
        Me.btnVoltarF.Size = New System.Drawing.Size(132, 38)
        Me.btnVoltarF.TabIndex = 4635
        Me.btnVoltarF.Text = "Voltar"
        Me.btnVoltarF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVoltarF.UseVisualStyleBackColor = False
        '
        'btnProximoF
        '
        Me.btnProximoF.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnProximoF.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProximoF.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProximoF.FlatAppearance.BorderSize = 0
        Me.btnProximoF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProximoF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnProximoF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProximoF.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnProximoF.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProximoF.ForeColor = System.Drawing.Color.White
        Me.btnProximoF.IconChar = FontAwesome.Sharp.IconChar.ArrowCircleRight
        Me.btnProximoF.IconColor = System.Drawing.Color.White
        Me.btnProximoF.IconSize = 24
        Me.btnProximoF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnProximoF.Location = New System.Drawing.Point(457, 10)
        Me.btnProximoF.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProximoF.Name = "btnProximoF"
        Me.btnProximoF.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnProximoF.PN_BorderRadius = 4
        Me.btnProximoF.PN_BorderSize = 1
        Me.btnProximoF.PN_Checked = False
        Me.btnProximoF.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnProximoF.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnProximoF.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnProximoF.PN_IsCheck = False
        Me.btnProximoF.PN_Style = "Info"
        Me.btnProximoF.Rotation = 0R
        Me.btnProximoF.Size = New System.Drawing.Size(132, 38)
        Me.btnProximoF.TabIndex = 4634
        Me.btnProximoF.Text = "Próximo"
        Me.btnProximoF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProximoF.UseVisualStyleBackColor = False
        '
        'btnCalcular
        '
        Me.btnCalcular.BackColor = System.Drawing.Color.Transparent
        Me.btnCalcular.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnCalcular.FlatAppearance.BorderSize = 0
        Me.btnCalcular.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCalcular.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCalcular.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalcular.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCalcular.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalcular.ForeColor = System.Drawing.SystemColors.Control
        Me.btnCalcular.IconChar = FontAwesome.Sharp.IconChar.Calculator
        Me.btnCalcular.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.btnCalcular.IconSize = 28
        Me.btnCalcular.Location = New System.Drawing.Point(825, 69)
        Me.btnCalcular.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCalcular.Name = "btnCalcular"
        Me.btnCalcular.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnCalcular.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnCalcular.PN_BorderRadius = 0
        Me.btnCalcular.PN_BorderSize = 0
        Me.btnCalcular.PN_Checked = False
        Me.btnCalcular.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnCalcular.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnCalcular.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnCalcular.PN_IsCheck = False
        Me.btnCalcular.PN_Style = Nothing
        Me.btnCalcular.Rotation = 0R
        Me.btnCalcular.Size = New System.Drawing.Size(30, 30)
        Me.btnCalcular.TabIndex = 4636
        Me.btnCalcular.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCalcular.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGray
        Me.Label14.Location = New System.Drawing.Point(623, 58)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 15)
        Me.Label14.TabIndex = 4633
        Me.Label14.Text = "Frete (R$)"
        '
        'txtDespesas
        '
        Me.txtDespesas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDespesas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDespesas.Location = New System.Drawing.Point(724, 75)
        Me.txtDespesas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDespesas.MaxLength = 32767
        Me.txtDespesas.MultiLineScroll = False
        Me.txtDespesas.Name = "txtDespesas"
        Me.txtDespesas.Password = False
        Me.txtDespesas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDespesas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDespesas.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtDespesas.Size = New System.Drawing.Size(89, 24)
        Me.txtDespesas.TabIndex = 4632
        Me.txtDespesas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFrete
        '
        Me.txtFrete.BackColor = System.Drawing.Color.Gainsboro
        Me.txtFrete.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrete.Location = New System.Drawing.Point(623, 75)
        Me.txtFrete.Margin = New System.Windows.Forms.Padding(6)
        Me.txtFrete.MaxLength = 32767
        Me.txtFrete.MultiLineScroll = False
        Me.txtFrete.Name = "txtFrete"
        Me.txtFrete.Password = False
        Me.txtFrete.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtFrete.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtFrete.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtFrete.Size = New System.Drawing.Size(89, 24)
        Me.txtFrete.TabIndex = 4634
        Me.txtFrete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(724, 58)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 15)
        Me.Label15.TabIndex = 4635
        Me.Label15.Text = "Despesas (R$)"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(28, 30)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label12.Size = New System.Drawing.Size(295, 47)
        Me.Label12.TabIndex = 4629
        Me.Label12.Text = "Formação Preço Venda"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.btnGerar)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.btnVoltarR)
        Me.TabPage4.Controls.Add(Me.btnGravar)
        Me.TabPage4.Controls.Add(Me.btnFindCC)
        Me.TabPage4.Controls.Add(Me.lblCentroCusto)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.txtCentroCusto)
        Me.TabPage4.Controls.Add(Me.btnFindPC)
        Me.TabPage4.Controls.Add(Me.lblPlanoContas)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.txtPlanoContas)
        Me.TabPage4.Controls.Add(Me.grdVencimentos)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.cboFormaPgto)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.txtParcelas)
        Me.TabPage4.Controls.Add(Me.lblCofins)
        Me.TabPage4.Controls.Add(Me.lblPIS)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.lblTotalFinal)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.lblFrete)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.lblDespesas)
        Me.TabPage4.Controls.Add(Me.lblTotIPI)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.lblDescontos)
        Me.TabPage4.Controls.Add(Me.lblTotST)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.lblBaseST)
        Me.TabPage4.Controls.Add(Me.lblTotICMS)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.lblBaseICMS)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.lblTotalProdutos)
    End Sub

End Class
