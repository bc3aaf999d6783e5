Partial Class fCaixaPagamentos
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.LblTituloAba = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtCaixa = New SolviVo.PN_Text()
        Me.btnFindCaixa = New SolviVo.PN_BtnFA()
        Me.lblCaixa = New System.Windows.Forms.Label()
        Me.LblSaldoCx = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSequencia = New System.Windows.Forms.Label()
        Me.btnSequenMais = New SolviVo.PN_BtnFA()
        Me.btnSequenMenos = New SolviVo.PN_BtnFA()
        Me.btnAtualizar = New SolviVo.PN_BtnFA()
        Me.btnAdd = New SolviVo.PN_BtnFA()
        Me.PN_BtnFA7 = New SolviVo.PN_BtnFA()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.grdCaixaResumo = New System.Windows.Forms.DataGridView()
        Me.rFormaPagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblResumotxt = New System.Windows.Forms.Label()
        Me.LblTotalSeq = New System.Windows.Forms.Label()
        Me.btnRImprimir = New SolviVo.PN_BtnFA()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboFFormaPagamento = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboFOrigemPag = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtFComplemento = New SolviVo.PN_Text()
        Me.btnFiltrar = New SolviVo.PN_BtnFA()
        Me.grdCaixaDet = New System.Windows.Forms.DataGridView()
        Me.dId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dDataMovimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dFormaPagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dOrigemPagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dComplemento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dDocumentoOrigem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnImprimir = New SolviVo.PN_BtnFA()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblRCaixaDest = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtRRetirada = New SolviVo.PN_Text()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRMotivo = New SolviVo.PN_Text()
        Me.btnRetirar = New SolviVo.PN_BtnFA()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblSCaixaDest = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSSuprimento = New SolviVo.PN_Text()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSMotivo = New SolviVo.PN_Text()
        Me.btnSuprimento = New SolviVo.PN_BtnFA()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblFecSequencia = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblProxSequencia = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtValorFisico = New SolviVo.PN_Text()
        Me.btnSetaOK = New SolviVo.PN_BtnFA()
        Me.btnSetaBan = New SolviVo.PN_BtnFA()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTrocoIni = New SolviVo.PN_Text()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblFCaixaDest = New System.Windows.Forms.Label()
        Me.btnEncerrar = New SolviVo.PN_BtnFA()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblEId = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblEData = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblEFormaPagAtual = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblEValor = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblEDocumento = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboEFormaPagamento = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtEComplemento = New SolviVo.PN_Text()
        Me.btnAlterar = New SolviVo.PN_BtnFA()
        Me.btnEstoqueEdit = New SolviVo.PN_BtnFA()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnAResumo = New SolviVo.PN_BtnFA()
        Me.btnADetalhado = New SolviVo.PN_BtnFA()
        Me.btnARetirada = New SolviVo.PN_BtnFA()
        Me.btnASuprimento = New SolviVo.PN_BtnFA()
        Me.btnAFechamento = New SolviVo.PN_BtnFA()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnAPagamentos = New FontAwesome.Sharp.IconButton()
        Me.btnDemonstrativo = New FontAwesome.Sharp.IconButton()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
        CType(Me.grdCaixaResumo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCaixaDet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(21, 113, 190)
        Me.pnlTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitulo.Name = "pnlTitulo"
        Me.pnlTitulo.Size = New System.Drawing.Size(1094, 58)
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTitulo.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblTitulo.Size = New System.Drawing.Size(450, 58)
        Me.lblTitulo.Text = "Caixa - Pagamentos"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.picIcon.BackColor = System.Drawing.Color.Transparent
        Me.picIcon.Dock = System.Windows.Forms.DockStyle.Left
        Me.picIcon.FlatAppearance.BorderSize = 0
        Me.picIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.CashRegister
        Me.picIcon.IconColor = System.Drawing.Color.White
        Me.picIcon.IconSize = 48
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Size = New System.Drawing.Size(58, 58)
        Layout_BotaoTitulo(Me.btnMenuH, "btnMenuH", FontAwesome.Sharp.IconChar.Bars, 41, True)
        Layout_BotaoTitulo(Me.btnFlutuar, "btnFlutuar", FontAwesome.Sharp.IconChar.ExternalLinkAlt, 40, False)
        Layout_BotaoTitulo(Me.btnMin, "btnMin", FontAwesome.Sharp.IconChar.Minus, 42, False)
        Layout_BotaoTitulo(Me.btnMax, "btnMax", FontAwesome.Sharp.IconChar.WindowMaximize, 36, False)
        Layout_BotaoTitulo(Me.btnFechar, "btnFechar", FontAwesome.Sharp.IconChar.TimesCircle, 54, True)
        Me.btnFechar.IconSize = 42
        Me.pnlTitulo.Controls.Add(Me.btnMenuH)
        Me.pnlTitulo.Controls.Add(Me.btnFlutuar)
        Me.pnlTitulo.Controls.Add(Me.btnMin)
        Me.pnlTitulo.Controls.Add(Me.lblTitulo)
        Me.pnlTitulo.Controls.Add(Me.picIcon)
        Me.pnlTitulo.Controls.Add(Me.btnMax)
        Me.pnlTitulo.Controls.Add(Me.btnFechar)
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(22, 127, 195)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 491)
        Layout_TituloMenu(Me.btnTitMenuL, "btnTitMenuL", "Abas", FontAwesome.Sharp.IconChar.EllipsisV)
        Layout_BotaoMenu(Me.btnAResumo, "btnAResumo", "Resumo", FontAwesome.Sharp.IconChar.Shapes)
        Layout_BotaoMenu(Me.btnADetalhado, "btnADetalhado", "Detalhado", FontAwesome.Sharp.IconChar.List)
        Layout_BotaoMenu(Me.btnARetirada, "btnARetirada", "Retirada", FontAwesome.Sharp.IconChar.SignOutAlt)
        Layout_BotaoMenu(Me.btnASuprimento, "btnASuprimento", "Suprimento", FontAwesome.Sharp.IconChar.RightToBracket)
        Layout_BotaoMenu(Me.btnAFechamento, "btnAFechamento", "Fechamento", FontAwesome.Sharp.IconChar.UserLock)
        Layout_TituloMenu(Me.btnTitMenuH, "btnTitMenuH", "Atalhos", FontAwesome.Sharp.IconChar.WindowRestore)
        Layout_TituloMenu(Me.btnAPagamentos, "btnAPagamentos", "Pagamentos", FontAwesome.Sharp.IconChar.MoneyBill)
        Layout_TituloMenu(Me.btnDemonstrativo, "btnDemonstrativo", "Demonstrativo", FontAwesome.Sharp.IconChar.FileInvoiceDollar)
        Me.btnAPagamentos.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnAPagamentos.ForeColor = System.Drawing.Color.White
        Me.btnAPagamentos.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnAPagamentos.IconSize = 22
        Me.btnAPagamentos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAPagamentos.Size = New System.Drawing.Size(188, 30)
        Me.btnDemonstrativo.Font = Me.btnAPagamentos.Font
        Me.btnDemonstrativo.ForeColor = System.Drawing.Color.White
        Me.btnDemonstrativo.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnDemonstrativo.IconSize = 22
        Me.btnDemonstrativo.Padding = Me.btnAPagamentos.Padding
        Me.btnDemonstrativo.Size = Me.btnAPagamentos.Size
        Layout_BotaoTitulo(Me.btnMFechar, "btnMFechar", FontAwesome.Sharp.IconChar.Times, 30, False)
        Me.btnMFechar.Dock = System.Windows.Forms.DockStyle.None
        Me.btnMFechar.Location = New System.Drawing.Point(148, 6)
        Me.btnMFechar.Size = New System.Drawing.Size(30, 30)
        Me.btnMFechar.IconSize = 24
        ' Docked at the top in reverse order: the last one added is the topmost.
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnDemonstrativo)
        Me.pnlMenuL.Controls.Add(Me.btnAPagamentos)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnAFechamento)
        Me.pnlMenuL.Controls.Add(Me.btnASuprimento)
        Me.pnlMenuL.Controls.Add(Me.btnARetirada)
        Me.pnlMenuL.Controls.Add(Me.btnADetalhado)
        Me.pnlMenuL.Controls.Add(Me.btnAResumo)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        '
        'pnlBody: till, session and balance above the tabs
        '
        Me.pnlBorda.BackColor = System.Drawing.Color.Silver
        Me.pnlBorda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBorda.Name = "pnlBorda"
        Me.pnlBorda.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBorda.Controls.Add(Me.pnlBody)
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.pnlBody.Name = "pnlBody"
        Layout_Label(Me.LblTituloAba, "LblTituloAba", "Resumo da sequência", 20, 8, 500, 30, Me.pnlBody)
        Me.LblTituloAba.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.LblTituloAba.ForeColor = System.Drawing.Color.FromArgb(21, 113, 190)
        Layout_Label(Me.Label23, "Label23", "Caixa", 20, 44, 60, 15, Me.pnlBody)
        Layout_Text(Me.txtCaixa, "txtCaixa", 20, 60, 60, Me.pnlBody)
        Layout_BotaoIcone(Me.btnFindCaixa, "btnFindCaixa", FontAwesome.Sharp.IconChar.Search, 84, 60, Me.pnlBody)
        Layout_Label(Me.lblCaixa, "lblCaixa", "", 112, 64, 240, 20, Me.pnlBody)
        Me.lblCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Layout_Label(Me.Label2, "Label2", "Sequência", 360, 44, 70, 15, Me.pnlBody)
        Layout_Label(Me.lblSequencia, "lblSequencia", "1", 360, 62, 50, 24, Me.pnlBody)
        Me.lblSequencia.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSequencia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Layout_BotaoIcone(Me.btnSequenMais, "btnSequenMais", FontAwesome.Sharp.IconChar.SortUp, 414, 52, Me.pnlBody)
        Layout_BotaoIcone(Me.btnSequenMenos, "btnSequenMenos", FontAwesome.Sharp.IconChar.SortDown, 414, 74, Me.pnlBody)
        Layout_BotaoIcone(Me.btnAtualizar, "btnAtualizar", FontAwesome.Sharp.IconChar.SyncAlt, 450, 60, Me.pnlBody)
        Layout_BotaoIcone(Me.btnAdd, "btnAdd", FontAwesome.Sharp.IconChar.Plus, 480, 60, Me.pnlBody)
        Layout_BotaoIcone(Me.PN_BtnFA7, "PN_BtnFA7", FontAwesome.Sharp.IconChar.Plus, 508, 60, Me.pnlBody)
        Me.btnAdd.Visible = False
        Me.PN_BtnFA7.Visible = False
        Layout_Label(Me.LblSaldoCx, "LblSaldoCx", "0,00", 640, 52, 240, 34, Me.pnlBody)
        Me.LblSaldoCx.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.LblSaldoCx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = False
        Me.tabAbas.Size = New System.Drawing.Size(904, 390)
        Me.pnlBody.Controls.Add(Me.tabAbas)
        For Each vPagina As TabPage In New TabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6}
            vPagina.BackColor = System.Drawing.Color.WhiteSmoke
            vPagina.Padding = New System.Windows.Forms.Padding(3)
            Me.tabAbas.Controls.Add(vPagina)
        Next
        Me.TabPage1.Name = "TabPage1" : Me.TabPage1.Text = "Resumo"
        Me.TabPage2.Name = "TabPage2" : Me.TabPage2.Text = "Detalhado"
        Me.TabPage3.Name = "TabPage3" : Me.TabPage3.Text = "Retirada"
        Me.TabPage4.Name = "TabPage4" : Me.TabPage4.Text = "Suprimento"
        Me.TabPage5.Name = "TabPage5" : Me.TabPage5.Text = "Fechamento"
        Me.TabPage6.Name = "TabPage6" : Me.TabPage6.Text = "Alterar pagamento"
        '
        'TabPage1: summary of the session by payment form
        '
        Layout_Grid(Me.grdCaixaResumo, "grdCaixaResumo", 20, 10, 560, 280, Me.TabPage1)
        Layout_Coluna(Me.rFormaPagamento, "rFormaPagamento", "FormaPagamento", "Forma de pagamento", 250, False)
        Layout_Coluna(Me.rQuantidade, "rQuantidade", "Quantidade", "Quantidade", 100, True)
        Layout_Coluna(Me.rValorTotal, "rValorTotal", "ValorTotal", "Valor", 180, True)
        Me.rValorTotal.DefaultCellStyle.Format = "N2"
        Me.grdCaixaResumo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.rFormaPagamento, Me.rQuantidade, Me.rValorTotal})
        Me.Panel2.Location = New System.Drawing.Point(20, 296)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(560, 30)
        Layout_Label(Me.LblResumotxt, "LblResumotxt", "Total da sequência", 200, 4, 200, 24, Me.Panel2)
        Me.LblResumotxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Layout_Label(Me.LblTotalSeq, "LblTotalSeq", "0,00", 400, 4, 158, 24, Me.Panel2)
        Me.LblTotalSeq.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblTotalSeq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TabPage1.Controls.Add(Me.Panel2)
        Layout_Botao(Me.btnRImprimir, "btnRImprimir", "Imprimir", FontAwesome.Sharp.IconChar.Print, 600, 10, Me.TabPage1)
        '
        'TabPage2: payments of the session, filtered
        '
        Me.Panel1.Location = New System.Drawing.Point(10, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(880, 50)
        Layout_Label(Me.Label15, "Label15", "Forma de pagamento", 10, 2, 160, 15, Me.Panel1)
        Layout_Combo(Me.cboFFormaPagamento, "cboFFormaPagamento", 10, 18, 180, Me.Panel1)
        Layout_Label(Me.Label18, "Label18", "Origem", 200, 2, 160, 15, Me.Panel1)
        Layout_Combo(Me.cboFOrigemPag, "cboFOrigemPag", 200, 18, 180, Me.Panel1)
        Layout_Label(Me.Label20, "Label20", "Complemento / Documento", 390, 2, 200, 15, Me.Panel1)
        Layout_Text(Me.txtFComplemento, "txtFComplemento", 390, 18, 240, Me.Panel1)
        Layout_BotaoIcone(Me.btnFiltrar, "btnFiltrar", FontAwesome.Sharp.IconChar.Filter, 636, 18, Me.Panel1)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Layout_Grid(Me.grdCaixaDet, "grdCaixaDet", 10, 58, 880, 262, Me.TabPage2)
        Layout_Coluna(Me.dId, "dId", "Id", "Id", 60, True)
        Me.dId.Visible = False
        Layout_Coluna(Me.dDataMovimento, "dDataMovimento", "DataMovimento", "Data", 110, False)
        Layout_Coluna(Me.dFormaPagamento, "dFormaPagamento", "FormaPagamento", "Forma de pagamento", 150, False)
        Layout_Coluna(Me.dOrigemPagamento, "dOrigemPagamento", "OrigemPagamento", "Origem", 110, False)
        Layout_Coluna(Me.dDescricao, "dDescricao", "DescricaoPagamento", "Descrição", 150, False)
        Layout_Coluna(Me.dComplemento, "dComplemento", "Complemento", "Complemento", 200, False)
        Layout_Coluna(Me.dValor, "dValor", "Valor", "Valor", 100, True)
        Me.dValor.DefaultCellStyle.Format = "N2"
        Layout_Coluna(Me.dDocumentoOrigem, "dDocumentoOrigem", "DocumentoOrigem", "Documento Origem", 120, False)
        Me.grdCaixaDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dId, Me.dDataMovimento, Me.dFormaPagamento, Me.dOrigemPagamento, Me.dDescricao, Me.dComplemento, Me.dValor, Me.dDocumentoOrigem})
        Layout_Botao(Me.btnImprimir, "btnImprimir", "Imprimir", FontAwesome.Sharp.IconChar.Print, 730, 324, Me.TabPage2)
        '
        'TabPage3: withdrawal (Retirada) to the linked till
        '
        Layout_Label(Me.Label4, "Label4", "Caixa destino", 40, 20, 200, 15, Me.TabPage3)
        Layout_Label(Me.lblRCaixaDest, "lblRCaixaDest", "", 40, 38, 400, 24, Me.TabPage3)
        Layout_Label(Me.Label22, "Label22", "Valor da retirada R$", 40, 74, 200, 15, Me.TabPage3)
        Layout_Text(Me.txtRRetirada, "txtRRetirada", 40, 92, 140, Me.TabPage3)
        Me.txtRRetirada.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Layout_Label(Me.Label5, "Label5", "Motivo", 40, 128, 200, 15, Me.TabPage3)
        Layout_Text(Me.txtRMotivo, "txtRMotivo", 40, 146, 420, Me.TabPage3)
        Layout_Botao(Me.btnRetirar, "btnRetirar", "Retirar", FontAwesome.Sharp.IconChar.SignOutAlt, 40, 190, Me.TabPage3)
        '
        'TabPage4: supply (Suprimento) from the linked till
        '
        Layout_Label(Me.Label16, "Label16", "Caixa origem", 40, 20, 200, 15, Me.TabPage4)
        Layout_Label(Me.lblSCaixaDest, "lblSCaixaDest", "", 40, 38, 400, 24, Me.TabPage4)
        Layout_Label(Me.Label14, "Label14", "Valor do suprimento R$", 40, 74, 200, 15, Me.TabPage4)
        Layout_Text(Me.txtSSuprimento, "txtSSuprimento", 40, 92, 140, Me.TabPage4)
        Me.txtSSuprimento.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Layout_Label(Me.Label13, "Label13", "Motivo", 40, 128, 200, 15, Me.TabPage4)
        Layout_Text(Me.txtSMotivo, "txtSMotivo", 40, 146, 420, Me.TabPage4)
        Layout_Botao(Me.btnSuprimento, "btnSuprimento", "Suprir", FontAwesome.Sharp.IconChar.RightToBracket, 40, 190, Me.TabPage4)
        '
        'TabPage5: closing the session (Encerramento) and opening the next (Abertura)
        '
        Layout_Label(Me.Label8, "Label8", "Sequência atual", 40, 16, 160, 15, Me.TabPage5)
        Layout_Label(Me.lblFecSequencia, "lblFecSequencia", "", 40, 32, 100, 24, Me.TabPage5)
        Layout_Label(Me.Label9, "Label9", "Próxima sequência", 220, 16, 160, 15, Me.TabPage5)
        Layout_Label(Me.lblProxSequencia, "lblProxSequencia", "", 220, 32, 100, 24, Me.TabPage5)
        Me.lblFecSequencia.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblProxSequencia.Font = Me.lblFecSequencia.Font
        Layout_Label(Me.Label11, "Label11", "Dinheiro do sistema R$", 40, 70, 160, 15, Me.TabPage5)
        Layout_Label(Me.Label12, "Label12", "0,00", 40, 86, 140, 24, Me.TabPage5)
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Layout_Label(Me.Label6, "Label6", "Valor físico em caixa R$", 220, 70, 180, 15, Me.TabPage5)
        Layout_Text(Me.txtValorFisico, "txtValorFisico", 220, 86, 140, Me.TabPage5)
        Me.txtValorFisico.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Layout_BotaoIcone(Me.btnSetaOK, "btnSetaOK", FontAwesome.Sharp.IconChar.CheckCircle, 366, 86, Me.TabPage5)
        Me.btnSetaOK.IconColor = System.Drawing.Color.SeaGreen
        Me.btnSetaOK.Visible = False
        Layout_BotaoIcone(Me.btnSetaBan, "btnSetaBan", FontAwesome.Sharp.IconChar.Ban, 366, 86, Me.TabPage5)
        Me.btnSetaBan.IconColor = System.Drawing.Color.Brown
        Me.btnSetaBan.Visible = False
        Layout_Label(Me.Label1, "Label1", "Troco inicial da próxima sequência R$", 40, 124, 260, 15, Me.TabPage5)
        Layout_Text(Me.txtTrocoIni, "txtTrocoIni", 40, 140, 140, Me.TabPage5)
        Me.txtTrocoIni.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Layout_Label(Me.Label26, "Label26", "Caixa destino", 40, 178, 200, 15, Me.TabPage5)
        Layout_Label(Me.lblFCaixaDest, "lblFCaixaDest", "", 40, 194, 400, 24, Me.TabPage5)
        Layout_Botao(Me.btnEncerrar, "btnEncerrar", "Encerrar", FontAwesome.Sharp.IconChar.UserLock, 40, 232, Me.TabPage5)
        '
        'TabPage6: change the form of a payment chosen in the detail grid
        '
        Layout_Label(Me.Label3, "Label3", "Id", 40, 16, 100, 15, Me.TabPage6)
        Layout_Label(Me.lblEId, "lblEId", "", 40, 32, 100, 22, Me.TabPage6)
        Layout_Label(Me.Label10, "Label10", "Data", 160, 16, 140, 15, Me.TabPage6)
        Layout_Label(Me.lblEData, "lblEData", "", 160, 32, 160, 22, Me.TabPage6)
        Layout_Label(Me.Label19, "Label19", "Valor", 340, 16, 120, 15, Me.TabPage6)
        Layout_Label(Me.lblEValor, "lblEValor", "", 340, 32, 120, 22, Me.TabPage6)
        Layout_Label(Me.Label21, "Label21", "Documento", 480, 16, 160, 15, Me.TabPage6)
        Layout_Label(Me.lblEDocumento, "lblEDocumento", "", 480, 32, 200, 22, Me.TabPage6)
        Layout_Label(Me.Label17, "Label17", "Forma de pagamento atual", 40, 64, 200, 15, Me.TabPage6)
        Layout_Label(Me.lblEFormaPagAtual, "lblEFormaPagAtual", "", 40, 80, 300, 22, Me.TabPage6)
        Layout_Label(Me.Label7, "Label7", "Nova forma de pagamento", 40, 112, 200, 15, Me.TabPage6)
        Layout_Combo(Me.cboEFormaPagamento, "cboEFormaPagamento", 40, 128, 240, Me.TabPage6)
        Layout_Label(Me.Label25, "Label25", "Complemento", 40, 164, 200, 15, Me.TabPage6)
        Layout_Text(Me.txtEComplemento, "txtEComplemento", 40, 180, 480, Me.TabPage6)
        Layout_Botao(Me.btnAlterar, "btnAlterar", "Alterar", FontAwesome.Sharp.IconChar.Check, 40, 222, Me.TabPage6)
        Layout_Botao(Me.btnEstoqueEdit, "btnEstoqueEdit", "Voltar", FontAwesome.Sharp.IconChar.Undo, 210, 222, Me.TabPage6)
        Me.btnEstoqueEdit.BackColor = System.Drawing.Color.Gray
        '
        'fCaixaPagamentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1094, 549)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "fCaixaPagamentos"
        Me.Text = "Caixa - Pagamentos"
        CType(Me.grdCaixaResumo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCaixaDet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMenuL.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.pnlTitulo.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    ' Layout helpers: each control of a kind gets the same look, as in the sibling screens.
    Private Shared Sub Layout_BotaoTitulo(vBtn As PN_BtnFA, vNome As String, vIcone As FontAwesome.Sharp.IconChar, vLargura As Integer, vVisivel As Boolean)
        vBtn.Name = vNome
        vBtn.BackColor = System.Drawing.Color.Transparent
        vBtn.Dock = System.Windows.Forms.DockStyle.Right
        vBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        vBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        vBtn.IconChar = vIcone
        vBtn.IconColor = System.Drawing.Color.White
        vBtn.IconSize = 32
        vBtn.PN_BorderBackColor = System.Drawing.Color.Transparent
        vBtn.PN_BorderRadius = 0
        vBtn.PN_IconColorHover = System.Drawing.Color.DarkOrange
        vBtn.Size = New System.Drawing.Size(vLargura, 58)
        vBtn.Visible = vVisivel
    End Sub
    Private Shared Sub Layout_TituloMenu(vBtn As FontAwesome.Sharp.IconButton, vNome As String, vTexto As String, vIcone As FontAwesome.Sharp.IconChar)
        vBtn.Name = vNome
        vBtn.Text = vTexto
        vBtn.BackColor = System.Drawing.Color.Transparent
        vBtn.Dock = System.Windows.Forms.DockStyle.Top
        vBtn.FlatAppearance.BorderSize = 0
        vBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        vBtn.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        vBtn.ForeColor = System.Drawing.Color.FromArgb(147, 197, 239)
        vBtn.IconChar = vIcone
        vBtn.IconColor = System.Drawing.Color.FromArgb(147, 197, 239)
        vBtn.IconSize = 28
        vBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        vBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        vBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        vBtn.Size = New System.Drawing.Size(188, 42)
    End Sub
    Private Shared Sub Layout_BotaoMenu(vBtn As PN_BtnFA, vNome As String, vTexto As String, vIcone As FontAwesome.Sharp.IconChar)
        vBtn.Name = vNome
        vBtn.Text = vTexto
        vBtn.BackColor = System.Drawing.Color.Transparent
        vBtn.Dock = System.Windows.Forms.DockStyle.Top
        vBtn.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        vBtn.IconChar = vIcone
        vBtn.IconSize = 24
        vBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        vBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        vBtn.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        vBtn.PN_BorderBackColor = System.Drawing.Color.Transparent
        vBtn.PN_BorderRadius = 0
        vBtn.PN_ColorChecked = System.Drawing.Color.FromArgb(77, 151, 212)
        vBtn.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(77, 151, 212)
        vBtn.PN_IsCheck = True
        vBtn.Size = New System.Drawing.Size(188, 34)
    End Sub
    Private Shared Sub Layout_Botao(vBtn As PN_BtnFA, vNome As String, vTexto As String, vIcone As FontAwesome.Sharp.IconChar, x As Integer, y As Integer, vPai As Control)
        vBtn.Name = vNome
        vBtn.Text = vTexto
        vBtn.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        vBtn.IconChar = vIcone
        vBtn.IconSize = 24
        vBtn.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        vBtn.Location = New System.Drawing.Point(x, y)
        vBtn.Size = New System.Drawing.Size(150, 38)
        vPai.Controls.Add(vBtn)
    End Sub
    Private Shared Sub Layout_BotaoIcone(vBtn As PN_BtnFA, vNome As String, vIcone As FontAwesome.Sharp.IconChar, x As Integer, y As Integer, vPai As Control)
        vBtn.Name = vNome
        vBtn.BackColor = System.Drawing.Color.Transparent
        vBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        vBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        vBtn.IconChar = vIcone
        vBtn.IconColor = System.Drawing.Color.FromArgb(21, 113, 190)
        vBtn.IconSize = 22
        vBtn.PN_BorderBackColor = System.Drawing.Color.Transparent
        vBtn.PN_BorderRadius = 0
        vBtn.PN_IconColorHover = System.Drawing.Color.DarkOrange
        vBtn.Location = New System.Drawing.Point(x, y)
        vBtn.Size = New System.Drawing.Size(24, 24)
        vPai.Controls.Add(vBtn)
    End Sub
    Private Shared Sub Layout_Label(vLbl As Label, vNome As String, vTexto As String, x As Integer, y As Integer, w As Integer, h As Integer, vPai As Control)
        vLbl.Name = vNome
        vLbl.Text = vTexto
        vLbl.BackColor = System.Drawing.Color.Transparent
        vLbl.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        If h <= 15 Then vLbl.ForeColor = System.Drawing.Color.DarkGray
        vLbl.Location = New System.Drawing.Point(x, y)
        vLbl.Size = New System.Drawing.Size(w, h)
        vPai.Controls.Add(vLbl)
    End Sub
    Private Shared Sub Layout_Text(vTxt As PN_Text, vNome As String, x As Integer, y As Integer, w As Integer, vPai As Control)
        vTxt.Name = vNome
        vTxt.BackColor = System.Drawing.Color.Gainsboro
        vTxt.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        vTxt.MaxLength = 255
        vTxt.PN_BackColorText = System.Drawing.SystemColors.Window
        vTxt.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        vTxt.Location = New System.Drawing.Point(x, y)
        vTxt.Size = New System.Drawing.Size(w, 24)
        vPai.Controls.Add(vTxt)
    End Sub
    Private Shared Sub Layout_Combo(vCbo As ComboBox, vNome As String, x As Integer, y As Integer, w As Integer, vPai As Control)
        vCbo.Name = vNome
        vCbo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        vCbo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        vCbo.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        vCbo.Location = New System.Drawing.Point(x, y)
        vCbo.Size = New System.Drawing.Size(w, 25)
        vPai.Controls.Add(vCbo)
    End Sub
    Private Shared Sub Layout_Grid(vGrd As DataGridView, vNome As String, x As Integer, y As Integer, w As Integer, h As Integer, vPai As Control)
        vGrd.Name = vNome
        vGrd.AllowUserToAddRows = False
        vGrd.AllowUserToDeleteRows = False
        vGrd.AllowUserToResizeRows = False
        vGrd.AutoGenerateColumns = False
        vGrd.BackgroundColor = System.Drawing.Color.WhiteSmoke
        vGrd.BorderStyle = System.Windows.Forms.BorderStyle.None
        vGrd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        vGrd.ColumnHeadersHeight = 35
        vGrd.MultiSelect = False
        vGrd.ReadOnly = True
        vGrd.RowHeadersVisible = False
        vGrd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        vGrd.Location = New System.Drawing.Point(x, y)
        vGrd.Size = New System.Drawing.Size(w, h)
        vPai.Controls.Add(vGrd)
    End Sub
    Private Shared Sub Layout_Coluna(vCol As DataGridViewTextBoxColumn, vNome As String, vCampo As String, vTitulo As String, vLargura As Integer, vDireita As Boolean)
        vCol.Name = vNome
        vCol.DataPropertyName = vCampo
        vCol.HeaderText = vTitulo
        vCol.ReadOnly = True
        vCol.Width = vLargura
        If vDireita Then vCol.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    End Sub

    Friend WithEvents pnlTitulo As Panel
    Friend WithEvents btnMenuH As PN_BtnFA
    Friend WithEvents btnFlutuar As PN_BtnFA
    Friend WithEvents btnMin As PN_BtnFA
    Friend WithEvents lblTitulo As Label
    Friend WithEvents picIcon As FontAwesome.Sharp.IconButton
    Friend WithEvents btnMax As PN_BtnFA
    Friend WithEvents btnFechar As PN_BtnFA
    Friend WithEvents pnlBody As Panel
    Friend WithEvents pnlMenuL As Panel
    Friend WithEvents btnMFechar As PN_BtnFA
    Friend WithEvents btnAResumo As PN_BtnFA
    Friend WithEvents btnTitMenuL As FontAwesome.Sharp.IconButton
    Friend WithEvents pnlBorda As Panel
    Friend WithEvents tabAbas As PN_Tab
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents lblSequencia As Label
    Friend WithEvents LblTituloAba As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtCaixa As PN_Text
    Friend WithEvents Label23 As Label
    Friend WithEvents btnFindCaixa As PN_BtnFA
    Friend WithEvents lblCaixa As Label
    Friend WithEvents grdCaixaResumo As DataGridView
    Friend WithEvents btnRImprimir As PN_BtnFA
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents lblRCaixaDest As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtRMotivo As PN_Text
    Friend WithEvents Label5 As Label
    Friend WithEvents txtRRetirada As PN_Text
    Friend WithEvents Label22 As Label
    Friend WithEvents btnRetirar As PN_BtnFA
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents btnSequenMenos As PN_BtnFA
    Friend WithEvents Label8 As Label
    Friend WithEvents lblFecSequencia As Label
    Friend WithEvents txtTrocoIni As PN_Text
    Friend WithEvents Label1 As Label
    Friend WithEvents txtValorFisico As PN_Text
    Friend WithEvents Label6 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents lblProxSequencia As Label
    Friend WithEvents btnSetaBan As PN_BtnFA
    Friend WithEvents btnSetaOK As PN_BtnFA
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents btnEncerrar As PN_BtnFA
    Friend WithEvents btnSequenMais As PN_BtnFA
    Friend WithEvents btnSuprimento As PN_BtnFA
    Friend WithEvents txtSMotivo As PN_Text
    Friend WithEvents Label13 As Label
    Friend WithEvents txtSSuprimento As PN_Text
    Friend WithEvents Label14 As Label
    Friend WithEvents lblSCaixaDest As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents btnAdd As PN_BtnFA
    Friend WithEvents PN_BtnFA7 As PN_BtnFA
    Friend WithEvents btnADetalhado As PN_BtnFA
    Friend WithEvents btnImprimir As PN_BtnFA
    Friend WithEvents btnAPagamentos As FontAwesome.Sharp.IconButton
    Friend WithEvents btnTitMenuH As FontAwesome.Sharp.IconButton
    Friend WithEvents btnAFechamento As PN_BtnFA
    Friend WithEvents btnARetirada As PN_BtnFA
End Class
