Partial Class fConsultaOperacoes
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentMenuLateral()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConsultaOperacoes))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(117, 18)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label18.Size = New System.Drawing.Size(127, 34)
        Me.Label18.TabIndex = 4634
        Me.Label18.Text = "Pagamentos"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'grdPagamentos
        '
        Me.grdPagamentos.AllowUserToAddRows = False
        Me.grdPagamentos.AllowUserToOrderColumns = True
        Me.grdPagamentos.AllowUserToResizeRows = False
        Me.grdPagamentos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdPagamentos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdPagamentos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdPagamentos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPagamentos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.grdPagamentos.ColumnHeadersHeight = 35
        Me.grdPagamentos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdPagamentos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.colSubPgtos})
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPagamentos.DefaultCellStyle = DataGridViewCellStyle30
        Me.grdPagamentos.EnableHeadersVisualStyles = False
        Me.grdPagamentos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdPagamentos.Location = New System.Drawing.Point(190, 69)
        Me.grdPagamentos.MultiSelect = False
        Me.grdPagamentos.Name = "grdPagamentos"
        Me.grdPagamentos.ReadOnly = True
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPagamentos.RowHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.grdPagamentos.RowHeadersVisible = False
        Me.grdPagamentos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        Me.grdPagamentos.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.grdPagamentos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdPagamentos.RowTemplate.Height = 28
        Me.grdPagamentos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdPagamentos.ShowEditingIcon = False
        Me.grdPagamentos.Size = New System.Drawing.Size(490, 304)
        Me.grdPagamentos.TabIndex = 4633
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CodigoGrupo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Código"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 140
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PagamentoNome"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 250
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "QtdVendasG"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn9.HeaderText = "Quantidade"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'colSubPgtos
        '
        Me.colSubPgtos.DataPropertyName = "TotalVendasG"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "N2"
        Me.colSubPgtos.DefaultCellStyle = DataGridViewCellStyle34
        Me.colSubPgtos.HeaderText = "Valor Total"
        Me.colSubPgtos.Name = "colSubPgtos"
        Me.colSubPgtos.ReadOnly = True
        Me.colSubPgtos.Width = 140
        '
        'pnlCliente
        '
        Me.pnlCliente.Controls.Add(Me.lblCarregando)
        Me.pnlCliente.Controls.Add(Me.btnAtualizar)
        Me.pnlCliente.Controls.Add(Me.btnFiltro)
        Me.pnlCliente.Controls.Add(Me.dtODataFinal)
        Me.pnlCliente.Controls.Add(Me.Label21)
        Me.pnlCliente.Controls.Add(Me.dtODataInicio)
        Me.pnlCliente.Controls.Add(Me.chkCanceladas)
        Me.pnlCliente.Controls.Add(Me.Label4)
        Me.pnlCliente.Controls.Add(Me.cboTipo)
        Me.pnlCliente.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCliente.Location = New System.Drawing.Point(1, 1)
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New System.Drawing.Size(938, 119)
        Me.pnlCliente.TabIndex = 208
        '
        'lblCarregando
        '
        Me.lblCarregando.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarregando.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblCarregando.Location = New System.Drawing.Point(400, 41)
        Me.lblCarregando.Name = "lblCarregando"
        Me.lblCarregando.Padding = New System.Windows.Forms.Padding(60, 0, 0, 0)
        Me.lblCarregando.Size = New System.Drawing.Size(379, 59)
        Me.lblCarregando.TabIndex = 4583
        Me.lblCarregando.Tag = ""
        Me.lblCarregando.Text = "Carregando.."
        Me.lblCarregando.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCarregando.Visible = False
        '
        'btnAtualizar
        '
        Me.btnAtualizar.BackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatAppearance.BorderSize = 0
        Me.btnAtualizar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtualizar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtualizar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtualizar.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizar.IconChar = FontAwesome.Sharp.IconChar.ArrowsRotate
        Me.btnAtualizar.IconColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.btnAtualizar.IconSize = 35
        Me.btnAtualizar.Location = New System.Drawing.Point(811, 66)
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
        Me.btnAtualizar.PN_Style = Nothing
        Me.btnAtualizar.Rotation = 0.0R
        Me.btnAtualizar.Size = New System.Drawing.Size(42, 42)
        Me.btnAtualizar.TabIndex = 4581
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'btnFiltro
        '
        Me.btnFiltro.BackColor = System.Drawing.Color.Transparent
        Me.btnFiltro.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFiltro.FlatAppearance.BorderSize = 0
        Me.btnFiltro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFiltro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFiltro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFiltro.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFiltro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFiltro.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFiltro.IconChar = FontAwesome.Sharp.IconChar.Filter
        Me.btnFiltro.IconColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.btnFiltro.IconSize = 35
        Me.btnFiltro.Location = New System.Drawing.Point(860, 69)
        Me.btnFiltro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFiltro.Name = "btnFiltro"
        Me.btnFiltro.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFiltro.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFiltro.PN_BorderRadius = 0
        Me.btnFiltro.PN_BorderSize = 0
        Me.btnFiltro.PN_Checked = False
        Me.btnFiltro.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFiltro.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFiltro.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFiltro.PN_IsCheck = False
        Me.btnFiltro.PN_Style = Nothing
        Me.btnFiltro.Rotation = 0.0R
        Me.btnFiltro.Size = New System.Drawing.Size(29, 31)
        Me.btnFiltro.TabIndex = 4580
        Me.btnFiltro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFiltro.UseVisualStyleBackColor = False
        '
        'dtODataFinal
        '
        Me.dtODataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtODataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtODataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtODataFinal.Location = New System.Drawing.Point(25, 77)
        Me.dtODataFinal.Name = "dtODataFinal"
        Me.dtODataFinal.ShowCheckBox = True
        Me.dtODataFinal.Size = New System.Drawing.Size(138, 27)
        Me.dtODataFinal.TabIndex = 4586
        Me.dtODataFinal.Tag = ""
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(22, 27)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 15)
        Me.Label21.TabIndex = 4587
        Me.Label21.Text = "Operações entre"
        '
        'dtODataInicio
        '
        Me.dtODataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtODataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtODataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtODataInicio.Location = New System.Drawing.Point(25, 45)
        Me.dtODataInicio.Name = "dtODataInicio"
        Me.dtODataInicio.ShowCheckBox = True
        Me.dtODataInicio.Size = New System.Drawing.Size(138, 27)
        Me.dtODataInicio.TabIndex = 4585
        Me.dtODataInicio.Tag = ""
        '
        'chkCanceladas
        '
        Me.chkCanceladas.AutoSize = True
        Me.chkCanceladas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCanceladas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCanceladas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.chkCanceladas.Location = New System.Drawing.Point(421, 66)
        Me.chkCanceladas.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCanceladas.Name = "chkCanceladas"
        Me.chkCanceladas.Size = New System.Drawing.Size(235, 25)
        Me.chkCanceladas.TabIndex = 339
        Me.chkCanceladas.Text = "Mostrar operações canceladas"
        Me.chkCanceladas.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(249, 50)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 15)
        Me.Label4.TabIndex = 338
        Me.Label4.Text = "Tipo de Operação"
        '
        'cboTipo
        '
        Me.cboTipo.BackColor = System.Drawing.Color.White
        Me.cboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboTipo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTipo.FormattingEnabled = True
        Me.cboTipo.Items.AddRange(New Object() {"Todos"})
        Me.cboTipo.Location = New System.Drawing.Point(252, 68)
        Me.cboTipo.Margin = New System.Windows.Forms.Padding(2)
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.Size = New System.Drawing.Size(124, 25)
        Me.cboTipo.TabIndex = 337
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnLNFe)
        Me.pnlMenuL.Controls.Add(Me.btnAReceber)
        Me.pnlMenuL.Controls.Add(Me.btnACliente)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnAPagamentos)
        Me.pnlMenuL.Controls.Add(Me.btnAUsuarios)
        Me.pnlMenuL.Controls.Add(Me.btnAVendedores)
        Me.pnlMenuL.Controls.Add(Me.btnACProdutos)
        Me.pnlMenuL.Controls.Add(Me.btnAGrupos)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnAGeral)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 567)
        Me.pnlMenuL.TabIndex = 10
        '
        'btnLNFe
        '
        Me.btnLNFe.BackColor = System.Drawing.Color.Transparent
        Me.btnLNFe.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLNFe.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLNFe.FlatAppearance.BorderSize = 0
        Me.btnLNFe.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLNFe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLNFe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLNFe.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLNFe.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLNFe.ForeColor = System.Drawing.Color.White
        Me.btnLNFe.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
        Me.btnLNFe.IconColor = System.Drawing.Color.White
        Me.btnLNFe.IconSize = 22
        Me.btnLNFe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLNFe.Location = New System.Drawing.Point(0, 356)
        Me.btnLNFe.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLNFe.Name = "btnLNFe"
        Me.btnLNFe.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnLNFe.Rotation = 0.0R
        Me.btnLNFe.Size = New System.Drawing.Size(188, 30)
        Me.btnLNFe.TabIndex = 223
        Me.btnLNFe.Text = "Emissão NF-e"
        Me.btnLNFe.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLNFe.UseVisualStyleBackColor = False
        '
        'btnAReceber
        '
        Me.btnAReceber.BackColor = System.Drawing.Color.Transparent
        Me.btnAReceber.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAReceber.FlatAppearance.BorderSize = 0
        Me.btnAReceber.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAReceber.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAReceber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAReceber.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAReceber.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAReceber.ForeColor = System.Drawing.Color.White
        Me.btnAReceber.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckDollar
        Me.btnAReceber.IconColor = System.Drawing.Color.White
        Me.btnAReceber.IconSize = 24
        Me.btnAReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAReceber.Location = New System.Drawing.Point(0, 322)
        Me.btnAReceber.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAReceber.Name = "btnAReceber"
        Me.btnAReceber.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAReceber.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAReceber.PN_BorderRadius = 0
        Me.btnAReceber.PN_BorderSize = 0
        Me.btnAReceber.PN_Checked = False
        Me.btnAReceber.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAReceber.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAReceber.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAReceber.PN_IsCheck = False
        Me.btnAReceber.PN_Style = Nothing
        Me.btnAReceber.Rotation = 0.0R
        Me.btnAReceber.Size = New System.Drawing.Size(188, 34)
        Me.btnAReceber.TabIndex = 219
        Me.btnAReceber.Text = "Receber"
        Me.btnAReceber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAReceber.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAReceber.UseVisualStyleBackColor = False
        '
        'btnACliente
        '
        Me.btnACliente.BackColor = System.Drawing.Color.Transparent
        Me.btnACliente.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACliente.FlatAppearance.BorderSize = 0
        Me.btnACliente.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnACliente.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnACliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACliente.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACliente.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACliente.ForeColor = System.Drawing.Color.White
        Me.btnACliente.IconChar = FontAwesome.Sharp.IconChar.UserCheck
        Me.btnACliente.IconColor = System.Drawing.Color.White
        Me.btnACliente.IconSize = 24
        Me.btnACliente.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACliente.Location = New System.Drawing.Point(0, 288)
        Me.btnACliente.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACliente.Name = "btnACliente"
        Me.btnACliente.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACliente.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACliente.PN_BorderRadius = 0
        Me.btnACliente.PN_BorderSize = 0
        Me.btnACliente.PN_Checked = False
        Me.btnACliente.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnACliente.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnACliente.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnACliente.PN_IsCheck = False
        Me.btnACliente.PN_Style = Nothing
        Me.btnACliente.Rotation = 0.0R
        Me.btnACliente.Size = New System.Drawing.Size(188, 34)
        Me.btnACliente.TabIndex = 221
        Me.btnACliente.Text = "Cliente"
        Me.btnACliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACliente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACliente.UseVisualStyleBackColor = False
        '
        'btnTitMenuH
        '
        Me.btnTitMenuH.BackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuH.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTitMenuH.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnTitMenuH.FlatAppearance.BorderSize = 0
        Me.btnTitMenuH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTitMenuH.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnTitMenuH.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTitMenuH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.btnTitMenuH.IconChar = FontAwesome.Sharp.IconChar.WindowRestore
        Me.btnTitMenuH.IconColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.btnTitMenuH.IconSize = 28
        Me.btnTitMenuH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 246)
        Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.Rotation = 0.0R
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 218
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.UseVisualStyleBackColor = False
        '
        'btnAPagamentos
        '
        Me.btnAPagamentos.BackColor = System.Drawing.Color.Transparent
        Me.btnAPagamentos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAPagamentos.FlatAppearance.BorderSize = 0
        Me.btnAPagamentos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAPagamentos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAPagamentos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPagamentos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAPagamentos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPagamentos.ForeColor = System.Drawing.Color.White
        Me.btnAPagamentos.IconChar = FontAwesome.Sharp.IconChar.MoneyBill
        Me.btnAPagamentos.IconColor = System.Drawing.Color.White
        Me.btnAPagamentos.IconSize = 24
        Me.btnAPagamentos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPagamentos.Location = New System.Drawing.Point(0, 212)
        Me.btnAPagamentos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAPagamentos.Name = "btnAPagamentos"
        Me.btnAPagamentos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAPagamentos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAPagamentos.PN_BorderRadius = 0
        Me.btnAPagamentos.PN_BorderSize = 0
        Me.btnAPagamentos.PN_Checked = False
        Me.btnAPagamentos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAPagamentos.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAPagamentos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAPagamentos.PN_IsCheck = True
        Me.btnAPagamentos.PN_Style = Nothing
        Me.btnAPagamentos.Rotation = 0.0R
        Me.btnAPagamentos.Size = New System.Drawing.Size(188, 34)
        Me.btnAPagamentos.TabIndex = 224
        Me.btnAPagamentos.Text = "Pagamentos"
        Me.btnAPagamentos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPagamentos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAPagamentos.UseVisualStyleBackColor = False
        '
        'btnAUsuarios
        '
        Me.btnAUsuarios.BackColor = System.Drawing.Color.Transparent
        Me.btnAUsuarios.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAUsuarios.FlatAppearance.BorderSize = 0
        Me.btnAUsuarios.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAUsuarios.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAUsuarios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAUsuarios.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAUsuarios.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAUsuarios.ForeColor = System.Drawing.Color.White
        Me.btnAUsuarios.IconChar = FontAwesome.Sharp.IconChar.IdBadge
        Me.btnAUsuarios.IconColor = System.Drawing.Color.White
        Me.btnAUsuarios.IconSize = 24
        Me.btnAUsuarios.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAUsuarios.Location = New System.Drawing.Point(0, 178)
        Me.btnAUsuarios.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAUsuarios.Name = "btnAUsuarios"
        Me.btnAUsuarios.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAUsuarios.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAUsuarios.PN_BorderRadius = 0
        Me.btnAUsuarios.PN_BorderSize = 0
        Me.btnAUsuarios.PN_Checked = False
        Me.btnAUsuarios.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAUsuarios.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAUsuarios.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAUsuarios.PN_IsCheck = True
        Me.btnAUsuarios.PN_Style = Nothing
        Me.btnAUsuarios.Rotation = 0.0R
        Me.btnAUsuarios.Size = New System.Drawing.Size(188, 34)
        Me.btnAUsuarios.TabIndex = 222
        Me.btnAUsuarios.Text = "Usuários"
        Me.btnAUsuarios.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAUsuarios.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAUsuarios.UseVisualStyleBackColor = False
        '
        'btnAVendedores
        '
        Me.btnAVendedores.BackColor = System.Drawing.Color.Transparent
        Me.btnAVendedores.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAVendedores.FlatAppearance.BorderSize = 0
        Me.btnAVendedores.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAVendedores.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAVendedores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAVendedores.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAVendedores.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVendedores.ForeColor = System.Drawing.Color.White
        Me.btnAVendedores.IconChar = FontAwesome.Sharp.IconChar.IdBadge
        Me.btnAVendedores.IconColor = System.Drawing.Color.White
        Me.btnAVendedores.IconSize = 24
        Me.btnAVendedores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVendedores.Location = New System.Drawing.Point(0, 144)
        Me.btnAVendedores.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAVendedores.Name = "btnAVendedores"
        Me.btnAVendedores.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAVendedores.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAVendedores.PN_BorderRadius = 0
        Me.btnAVendedores.PN_BorderSize = 0
        Me.btnAVendedores.PN_Checked = False
        Me.btnAVendedores.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAVendedores.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAVendedores.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAVendedores.PN_IsCheck = True
        Me.btnAVendedores.PN_Style = Nothing
        Me.btnAVendedores.Rotation = 0.0R
        Me.btnAVendedores.Size = New System.Drawing.Size(188, 34)
        Me.btnAVendedores.TabIndex = 217
        Me.btnAVendedores.Text = "Vendedores"
        Me.btnAVendedores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVendedores.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAVendedores.UseVisualStyleBackColor = False
        '
        'btnACProdutos
        '
        Me.btnACProdutos.BackColor = System.Drawing.Color.Transparent
        Me.btnACProdutos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACProdutos.FlatAppearance.BorderSize = 0
        Me.btnACProdutos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnACProdutos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnACProdutos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACProdutos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACProdutos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACProdutos.ForeColor = System.Drawing.Color.White
        Me.btnACProdutos.IconChar = FontAwesome.Sharp.IconChar.Gift
        Me.btnACProdutos.IconColor = System.Drawing.Color.White
        Me.btnACProdutos.IconSize = 24
        Me.btnACProdutos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACProdutos.Location = New System.Drawing.Point(0, 110)
        Me.btnACProdutos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACProdutos.Name = "btnACProdutos"
        Me.btnACProdutos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACProdutos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACProdutos.PN_BorderRadius = 0
        Me.btnACProdutos.PN_BorderSize = 0
        Me.btnACProdutos.PN_Checked = False
        Me.btnACProdutos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnACProdutos.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnACProdutos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnACProdutos.PN_IsCheck = True
        Me.btnACProdutos.PN_Style = Nothing
        Me.btnACProdutos.Rotation = 0.0R
        Me.btnACProdutos.Size = New System.Drawing.Size(188, 34)
        Me.btnACProdutos.TabIndex = 212
        Me.btnACProdutos.Text = "Produtos"
        Me.btnACProdutos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACProdutos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACProdutos.UseVisualStyleBackColor = False
        '
        'btnAGrupos
        '
        Me.btnAGrupos.BackColor = System.Drawing.Color.Transparent
        Me.btnAGrupos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAGrupos.FlatAppearance.BorderSize = 0
        Me.btnAGrupos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAGrupos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAGrupos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAGrupos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAGrupos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAGrupos.ForeColor = System.Drawing.Color.White
        Me.btnAGrupos.IconChar = FontAwesome.Sharp.IconChar.BoxesStacked
        Me.btnAGrupos.IconColor = System.Drawing.Color.White
        Me.btnAGrupos.IconSize = 24
        Me.btnAGrupos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAGrupos.Location = New System.Drawing.Point(0, 76)
        Me.btnAGrupos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAGrupos.Name = "btnAGrupos"
        Me.btnAGrupos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAGrupos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAGrupos.PN_BorderRadius = 0
        Me.btnAGrupos.PN_BorderSize = 0
        Me.btnAGrupos.PN_Checked = False
        Me.btnAGrupos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAGrupos.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAGrupos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAGrupos.PN_IsCheck = True
        Me.btnAGrupos.PN_Style = Nothing
        Me.btnAGrupos.Rotation = 0.0R
        Me.btnAGrupos.Size = New System.Drawing.Size(188, 34)
        Me.btnAGrupos.TabIndex = 206
        Me.btnAGrupos.Text = "Grupos"
        Me.btnAGrupos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAGrupos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAGrupos.UseVisualStyleBackColor = False
        '
        'btnMFechar
        '
        Me.btnMFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMFechar.BackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.FlatAppearance.BorderSize = 0
        Me.btnMFechar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.btnMFechar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.btnMFechar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMFechar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMFechar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMFechar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnMFechar.IconChar = FontAwesome.Sharp.IconChar.Xmark
        Me.btnMFechar.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnMFechar.IconSize = 24
        Me.btnMFechar.Location = New System.Drawing.Point(148, 107)
        Me.btnMFechar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMFechar.Name = "btnMFechar"
        Me.btnMFechar.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnMFechar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.PN_BorderRadius = 0
        Me.btnMFechar.PN_BorderSize = 0
        Me.btnMFechar.PN_Checked = False
        Me.btnMFechar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnMFechar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMFechar.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnMFechar.PN_IsCheck = False
        Me.btnMFechar.PN_Style = Nothing
        Me.btnMFechar.Rotation = 0.0R
        Me.btnMFechar.Size = New System.Drawing.Size(30, 30)
        Me.btnMFechar.TabIndex = 205
        Me.btnMFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMFechar.UseVisualStyleBackColor = False
        Me.btnMFechar.Visible = False
        '
        'btnAGeral
        '
        Me.btnAGeral.BackColor = System.Drawing.Color.Transparent
        Me.btnAGeral.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAGeral.FlatAppearance.BorderSize = 0
        Me.btnAGeral.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAGeral.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAGeral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAGeral.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAGeral.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAGeral.ForeColor = System.Drawing.Color.White
        Me.btnAGeral.IconChar = FontAwesome.Sharp.IconChar.List
        Me.btnAGeral.IconColor = System.Drawing.Color.White
        Me.btnAGeral.IconSize = 24
        Me.btnAGeral.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAGeral.Location = New System.Drawing.Point(0, 42)
        Me.btnAGeral.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAGeral.Name = "btnAGeral"
        Me.btnAGeral.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAGeral.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAGeral.PN_BorderRadius = 0
        Me.btnAGeral.PN_BorderSize = 0
        Me.btnAGeral.PN_Checked = False
        Me.btnAGeral.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAGeral.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.btnAGeral.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAGeral.PN_IsCheck = True
        Me.btnAGeral.PN_Style = Nothing
        Me.btnAGeral.Rotation = 0.0R
        Me.btnAGeral.Size = New System.Drawing.Size(188, 34)
        Me.btnAGeral.TabIndex = 203
        Me.btnAGeral.Text = "Geral"
        Me.btnAGeral.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAGeral.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAGeral.UseVisualStyleBackColor = False
        '
        'btnTitMenuL
        '
        Me.btnTitMenuL.BackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuL.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTitMenuL.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnTitMenuL.FlatAppearance.BorderSize = 0
        Me.btnTitMenuL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTitMenuL.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnTitMenuL.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTitMenuL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.btnTitMenuL.IconChar = FontAwesome.Sharp.IconChar.EllipsisVertical
        Me.btnTitMenuL.IconColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.btnTitMenuL.IconSize = 28
        Me.btnTitMenuL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuL.Location = New System.Drawing.Point(0, 0)
        Me.btnTitMenuL.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuL.Name = "btnTitMenuL"
        Me.btnTitMenuL.Rotation = 0.0R
        Me.btnTitMenuL.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuL.TabIndex = 204
        Me.btnTitMenuL.Text = "Abas"
        Me.btnTitMenuL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuL.UseVisualStyleBackColor = False
        '
        'fConsultaOperacoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1130, 625)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fConsultaOperacoes"
        Me.Text = "Consulta Operações"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.grdOperacoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grdGrupos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.grdVendedores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.grdProdMes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.grdUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.grdGUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.grdPagamentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCliente.ResumeLayout(False)
        Me.pnlCliente.PerformLayout()
        Me.pnlMenuL.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
