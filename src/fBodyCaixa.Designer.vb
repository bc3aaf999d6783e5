<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fBodyCaixa
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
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
        Me.btnMeuDia = New FontAwesome.Sharp.IconButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblCarregando = New System.Windows.Forms.Label()
        Me.btnVender = New SolviVo.PN_BtnFA()
        Me.btnAtualizar = New SolviVo.PN_BtnFA()
        Me.grdOperacoes = New System.Windows.Forms.DataGridView()
        Me.cTipoOp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cDataOp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cCodigoVendedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVendedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cCodigoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cNomeCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cTotalLiquido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cValorTele = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cObservacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cTotalBruto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cDescontoPerc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cDescontoRS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cSituacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnEmitir = New SolviVo.PN_BtnFA()
        Me.btnConfirmar = New SolviVo.PN_BtnFA()
        CType(Me.grdOperacoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnMeuDia
        '
        Me.btnMeuDia.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMeuDia.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMeuDia.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMeuDia.FlatAppearance.BorderSize = 0
        Me.btnMeuDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMeuDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMeuDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMeuDia.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMeuDia.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMeuDia.ForeColor = System.Drawing.Color.Gray
        Me.btnMeuDia.IconChar = FontAwesome.Sharp.IconChar.CalendarAlt
        Me.btnMeuDia.IconColor = System.Drawing.Color.Gray
        Me.btnMeuDia.IconSize = 28
        Me.btnMeuDia.Location = New System.Drawing.Point(0, 0)
        Me.btnMeuDia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMeuDia.Name = "btnMeuDia"
        Me.btnMeuDia.Padding = New System.Windows.Forms.Padding(0, 0, 100, 0)
        Me.btnMeuDia.Rotation = 0R
        Me.btnMeuDia.Size = New System.Drawing.Size(1183, 40)
        Me.btnMeuDia.TabIndex = 4578
        Me.btnMeuDia.Text = "Meu dia - Caixa"
        Me.btnMeuDia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMeuDia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMeuDia.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(35, 82)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label9.Size = New System.Drawing.Size(102, 29)
        Me.Label9.TabIndex = 4718
        Me.Label9.Text = "Operações"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblCarregando
        '
        Me.lblCarregando.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarregando.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblCarregando.Location = New System.Drawing.Point(306, 150)
        Me.lblCarregando.Name = "lblCarregando"
        Me.lblCarregando.Padding = New System.Windows.Forms.Padding(60, 0, 0, 0)
        Me.lblCarregando.Size = New System.Drawing.Size(379, 59)
        Me.lblCarregando.TabIndex = 4720
        Me.lblCarregando.Tag = ""
        Me.lblCarregando.Text = "Carregando.."
        Me.lblCarregando.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCarregando.Visible = False
        '
        'btnVender
        '
        Me.btnVender.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnVender.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnVender.FlatAppearance.BorderSize = 0
        Me.btnVender.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnVender.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.btnVender.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVender.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnVender.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVender.ForeColor = System.Drawing.Color.White
        Me.btnVender.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.btnVender.IconColor = System.Drawing.Color.White
        Me.btnVender.IconSize = 24
        Me.btnVender.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVender.Location = New System.Drawing.Point(968, 111)
        Me.btnVender.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVender.Name = "btnVender"
        Me.btnVender.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnVender.PN_BorderRadius = 4
        Me.btnVender.PN_BorderSize = 1
        Me.btnVender.PN_Checked = False
        Me.btnVender.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnVender.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnVender.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnVender.PN_IsCheck = False
        Me.btnVender.Rotation = 0R
        Me.btnVender.Size = New System.Drawing.Size(132, 38)
        Me.btnVender.TabIndex = 4719
        Me.btnVender.Text = "Cupom"
        Me.btnVender.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVender.UseVisualStyleBackColor = False
        '
        'btnAtualizar
        '
        Me.btnAtualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAtualizar.BackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatAppearance.BorderSize = 0
        Me.btnAtualizar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtualizar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtualizar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtualizar.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizar.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAtualizar.IconColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnAtualizar.IconSize = 35
        Me.btnAtualizar.Location = New System.Drawing.Point(1132, 46)
        Me.btnAtualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtualizar.Name = "btnAtualizar"
        Me.btnAtualizar.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizar.PN_BorderRadius = 0
        Me.btnAtualizar.PN_BorderSize = 0
        Me.btnAtualizar.PN_Checked = False
        Me.btnAtualizar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtualizar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtualizar.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAtualizar.PN_IsCheck = False
        Me.btnAtualizar.Rotation = 0R
        Me.btnAtualizar.Size = New System.Drawing.Size(42, 42)
        Me.btnAtualizar.TabIndex = 4575
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'grdOperacoes
        '
        Me.grdOperacoes.AllowUserToAddRows = False
        Me.grdOperacoes.AllowUserToOrderColumns = True
        Me.grdOperacoes.AllowUserToResizeRows = False
        Me.grdOperacoes.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdOperacoes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdOperacoes.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdOperacoes.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdOperacoes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.grdOperacoes.ColumnHeadersHeight = 35
        Me.grdOperacoes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdOperacoes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cTipoOp, Me.cDataOp, Me.cCodigoVendedor, Me.colVendedor, Me.cCodigoCliente, Me.cNomeCliente, Me.cTotalLiquido, Me.cValorTele, Me.cId, Me.cObservacao, Me.cTotalBruto, Me.cDescontoPerc, Me.cDescontoRS, Me.cSituacao})
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdOperacoes.DefaultCellStyle = DataGridViewCellStyle44
        Me.grdOperacoes.EnableHeadersVisualStyles = False
        Me.grdOperacoes.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdOperacoes.Location = New System.Drawing.Point(40, 114)
        Me.grdOperacoes.MultiSelect = False
        Me.grdOperacoes.Name = "grdOperacoes"
        Me.grdOperacoes.ReadOnly = True
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdOperacoes.RowHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.grdOperacoes.RowHeadersVisible = False
        Me.grdOperacoes.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.Black
        Me.grdOperacoes.RowsDefaultCellStyle = DataGridViewCellStyle46
        Me.grdOperacoes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdOperacoes.RowTemplate.Height = 28
        Me.grdOperacoes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdOperacoes.ShowEditingIcon = False
        Me.grdOperacoes.Size = New System.Drawing.Size(828, 265)
        Me.grdOperacoes.TabIndex = 4721
        '
        'cTipoOp
        '
        Me.cTipoOp.DataPropertyName = "CodigoTipoOp"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cTipoOp.DefaultCellStyle = DataGridViewCellStyle47
        Me.cTipoOp.HeaderText = "Tipo"
        Me.cTipoOp.Name = "cTipoOp"
        Me.cTipoOp.ReadOnly = True
        Me.cTipoOp.Width = 60
        '
        'cDataOp
        '
        Me.cDataOp.DataPropertyName = "DataOperacao"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.Format = "g"
        DataGridViewCellStyle48.NullValue = Nothing
        Me.cDataOp.DefaultCellStyle = DataGridViewCellStyle48
        Me.cDataOp.HeaderText = "Data"
        Me.cDataOp.Name = "cDataOp"
        Me.cDataOp.ReadOnly = True
        Me.cDataOp.Width = 160
        '
        'cCodigoVendedor
        '
        Me.cCodigoVendedor.DataPropertyName = "CodigoVendedor"
        Me.cCodigoVendedor.HeaderText = "CodVendedor"
        Me.cCodigoVendedor.Name = "cCodigoVendedor"
        Me.cCodigoVendedor.ReadOnly = True
        Me.cCodigoVendedor.Visible = False
        '
        'colVendedor
        '
        Me.colVendedor.DataPropertyName = "NomeVendedor"
        Me.colVendedor.HeaderText = "Vend. responsável"
        Me.colVendedor.Name = "colVendedor"
        Me.colVendedor.ReadOnly = True
        Me.colVendedor.Width = 125
        '
        'cCodigoCliente
        '
        Me.cCodigoCliente.DataPropertyName = "CodigoCliente"
        Me.cCodigoCliente.HeaderText = "CodCliente"
        Me.cCodigoCliente.Name = "cCodigoCliente"
        Me.cCodigoCliente.ReadOnly = True
        Me.cCodigoCliente.Visible = False
        '
        'cNomeCliente
        '
        Me.cNomeCliente.DataPropertyName = "NomeCliente"
        Me.cNomeCliente.HeaderText = "Cliente"
        Me.cNomeCliente.Name = "cNomeCliente"
        Me.cNomeCliente.ReadOnly = True
        Me.cNomeCliente.Width = 210
        '
        'cTotalLiquido
        '
        Me.cTotalLiquido.DataPropertyName = "TotalLiquido"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Format = "N2"
        DataGridViewCellStyle49.NullValue = Nothing
        Me.cTotalLiquido.DefaultCellStyle = DataGridViewCellStyle49
        Me.cTotalLiquido.HeaderText = "Total Líquido"
        Me.cTotalLiquido.Name = "cTotalLiquido"
        Me.cTotalLiquido.ReadOnly = True
        Me.cTotalLiquido.Width = 120
        '
        'cValorTele
        '
        Me.cValorTele.DataPropertyName = "ValorTele"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Format = "N2"
        DataGridViewCellStyle50.NullValue = Nothing
        Me.cValorTele.DefaultCellStyle = DataGridViewCellStyle50
        Me.cValorTele.HeaderText = "Valor Tele"
        Me.cValorTele.Name = "cValorTele"
        Me.cValorTele.ReadOnly = True
        Me.cValorTele.Width = 120
        '
        'cId
        '
        Me.cId.DataPropertyName = "Id"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cId.DefaultCellStyle = DataGridViewCellStyle51
        Me.cId.HeaderText = "Operação"
        Me.cId.Name = "cId"
        Me.cId.ReadOnly = True
        Me.cId.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cId.Visible = False
        Me.cId.Width = 90
        '
        'cObservacao
        '
        Me.cObservacao.DataPropertyName = "Observacao"
        Me.cObservacao.HeaderText = "Observação"
        Me.cObservacao.Name = "cObservacao"
        Me.cObservacao.ReadOnly = True
        Me.cObservacao.Visible = False
        Me.cObservacao.Width = 210
        '
        'cTotalBruto
        '
        Me.cTotalBruto.DataPropertyName = "TotalBruto"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.Format = "N2"
        DataGridViewCellStyle52.NullValue = Nothing
        Me.cTotalBruto.DefaultCellStyle = DataGridViewCellStyle52
        Me.cTotalBruto.HeaderText = "Total Bruto"
        Me.cTotalBruto.Name = "cTotalBruto"
        Me.cTotalBruto.ReadOnly = True
        Me.cTotalBruto.Visible = False
        Me.cTotalBruto.Width = 120
        '
        'cDescontoPerc
        '
        Me.cDescontoPerc.DataPropertyName = "Desconto_Perc"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cDescontoPerc.DefaultCellStyle = DataGridViewCellStyle53
        Me.cDescontoPerc.HeaderText = "Desconto (%)"
        Me.cDescontoPerc.Name = "cDescontoPerc"
        Me.cDescontoPerc.ReadOnly = True
        Me.cDescontoPerc.Visible = False
        Me.cDescontoPerc.Width = 120
        '
        'cDescontoRS
        '
        Me.cDescontoRS.DataPropertyName = "Desconto_RS"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.Format = "N2"
        DataGridViewCellStyle54.NullValue = Nothing
        Me.cDescontoRS.DefaultCellStyle = DataGridViewCellStyle54
        Me.cDescontoRS.HeaderText = "Desconto (R$)"
        Me.cDescontoRS.Name = "cDescontoRS"
        Me.cDescontoRS.ReadOnly = True
        Me.cDescontoRS.Visible = False
        Me.cDescontoRS.Width = 120
        '
        'cSituacao
        '
        Me.cSituacao.DataPropertyName = "Situacao"
        Me.cSituacao.HeaderText = "Situação"
        Me.cSituacao.Name = "cSituacao"
        Me.cSituacao.ReadOnly = True
        Me.cSituacao.Visible = False
        '
        'btnEmitir
        '
        Me.btnEmitir.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmitir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnEmitir.FlatAppearance.BorderSize = 0
        Me.btnEmitir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnEmitir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnEmitir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEmitir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEmitir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmitir.ForeColor = System.Drawing.Color.White
        Me.btnEmitir.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
        Me.btnEmitir.IconColor = System.Drawing.Color.White
        Me.btnEmitir.IconSize = 24
        Me.btnEmitir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEmitir.Location = New System.Drawing.Point(968, 161)
        Me.btnEmitir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEmitir.Name = "btnEmitir"
        Me.btnEmitir.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnEmitir.PN_BorderRadius = 4
        Me.btnEmitir.PN_BorderSize = 1
        Me.btnEmitir.PN_Checked = False
        Me.btnEmitir.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnEmitir.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnEmitir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnEmitir.PN_IsCheck = False
        Me.btnEmitir.Rotation = 0R
        Me.btnEmitir.Size = New System.Drawing.Size(132, 38)
        Me.btnEmitir.TabIndex = 4722
        Me.btnEmitir.Text = "Emitir NF-e"
        Me.btnEmitir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEmitir.UseVisualStyleBackColor = False
        '
        'btnConfirmar
        '
        Me.btnConfirmar.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnConfirmar.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnConfirmar.FlatAppearance.BorderSize = 0
        Me.btnConfirmar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnConfirmar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnConfirmar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnConfirmar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmar.ForeColor = System.Drawing.Color.White
        Me.btnConfirmar.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnConfirmar.IconColor = System.Drawing.Color.White
        Me.btnConfirmar.IconSize = 24
        Me.btnConfirmar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConfirmar.Location = New System.Drawing.Point(968, 214)
        Me.btnConfirmar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConfirmar.Name = "btnConfirmar"
        Me.btnConfirmar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnConfirmar.PN_BorderRadius = 4
        Me.btnConfirmar.PN_BorderSize = 1
        Me.btnConfirmar.PN_Checked = False
        Me.btnConfirmar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnConfirmar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnConfirmar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnConfirmar.PN_IsCheck = False
        Me.btnConfirmar.Rotation = 0R
        Me.btnConfirmar.Size = New System.Drawing.Size(132, 53)
        Me.btnConfirmar.TabIndex = 4723
        Me.btnConfirmar.Text = "Confirmar Operação"
        Me.btnConfirmar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConfirmar.UseVisualStyleBackColor = False
        '
        'fBodyCaixa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1183, 656)
        Me.Controls.Add(Me.btnConfirmar)
        Me.Controls.Add(Me.btnEmitir)
        Me.Controls.Add(Me.lblCarregando)
        Me.Controls.Add(Me.btnVender)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnMeuDia)
        Me.Controls.Add(Me.btnAtualizar)
        Me.Controls.Add(Me.grdOperacoes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fBodyCaixa"
        Me.ShowInTaskbar = False
        CType(Me.grdOperacoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnMeuDia As FontAwesome.Sharp.IconButton
    Friend WithEvents btnAtualizar As PN_BtnFA
    Friend WithEvents btnVender As PN_BtnFA
    Friend WithEvents Label9 As Label
    Friend WithEvents lblCarregando As Label
    Friend WithEvents grdOperacoes As DataGridView
    Friend WithEvents cTipoOp As DataGridViewTextBoxColumn
    Friend WithEvents cDataOp As DataGridViewTextBoxColumn
    Friend WithEvents cCodigoVendedor As DataGridViewTextBoxColumn
    Friend WithEvents colVendedor As DataGridViewTextBoxColumn
    Friend WithEvents cCodigoCliente As DataGridViewTextBoxColumn
    Friend WithEvents cNomeCliente As DataGridViewTextBoxColumn
    Friend WithEvents cTotalLiquido As DataGridViewTextBoxColumn
    Friend WithEvents cValorTele As DataGridViewTextBoxColumn
    Friend WithEvents cId As DataGridViewTextBoxColumn
    Friend WithEvents cObservacao As DataGridViewTextBoxColumn
    Friend WithEvents cTotalBruto As DataGridViewTextBoxColumn
    Friend WithEvents cDescontoPerc As DataGridViewTextBoxColumn
    Friend WithEvents cDescontoRS As DataGridViewTextBoxColumn
    Friend WithEvents cSituacao As DataGridViewTextBoxColumn
    Friend WithEvents btnEmitir As PN_BtnFA
    Friend WithEvents btnConfirmar As PN_BtnFA
End Class
