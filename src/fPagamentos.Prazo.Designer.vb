Partial Class fPagamentos
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPrazo()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblValorReceber.Location = New System.Drawing.Point(327, 126)
        Me.lblValorReceber.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblValorReceber.Name = "lblValorReceber"
        Me.lblValorReceber.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblValorReceber.Size = New System.Drawing.Size(177, 41)
        Me.lblValorReceber.TabIndex = 4626
        Me.lblValorReceber.Text = "0,00"
        Me.lblValorReceber.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage3)
        Me.tabAbas.Controls.Add(Me.TabPage4)
        Me.tabAbas.Controls.Add(Me.TabPage5)
        Me.tabAbas.Controls.Add(Me.TabPage6)
        Me.tabAbas.Controls.Add(Me.TabPage7)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(0, 177)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(870, 312)
        Me.tabAbas.TabIndex = 194
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.txtDinRecebido)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.lblTroco)
        Me.TabPage1.Controls.Add(Me.Labelx)
        Me.TabPage1.Controls.Add(Me.btnConfirmaDin)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(870, 297)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'txtDinRecebido
        '
        Me.txtDinRecebido.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDinRecebido.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDinRecebido.Location = New System.Drawing.Point(411, 82)
        Me.txtDinRecebido.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDinRecebido.MaxLength = 32767
        Me.txtDinRecebido.MultiLineScroll = False
        Me.txtDinRecebido.Name = "txtDinRecebido"
        Me.txtDinRecebido.Password = False
        Me.txtDinRecebido.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDinRecebido.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDinRecebido.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtDinRecebido.ReadOnly2 = False
        Me.txtDinRecebido.Size = New System.Drawing.Size(80, 24)
        Me.txtDinRecebido.TabIndex = 1
        Me.txtDinRecebido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(309, 86)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 15)
        Me.Label12.TabIndex = 4643
        Me.Label12.Text = "Recebido R$"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(345, 144)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 15)
        Me.Label10.TabIndex = 4638
        Me.Label10.Text = "Troco"
        '
        'lblTroco
        '
        Me.lblTroco.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTroco.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTroco.ForeColor = System.Drawing.Color.Maroon
        Me.lblTroco.Location = New System.Drawing.Point(327, 131)
        Me.lblTroco.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTroco.Name = "lblTroco"
        Me.lblTroco.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblTroco.Size = New System.Drawing.Size(177, 41)
        Me.lblTroco.TabIndex = 4637
        Me.lblTroco.Text = "0,00"
        Me.lblTroco.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Labelx
        '
        Me.Labelx.AutoSize = True
        Me.Labelx.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelx.ForeColor = System.Drawing.Color.SeaGreen
        Me.Labelx.Location = New System.Drawing.Point(15, 15)
        Me.Labelx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labelx.Name = "Labelx"
        Me.Labelx.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Labelx.Size = New System.Drawing.Size(114, 36)
        Me.Labelx.TabIndex = 4636
        Me.Labelx.Text = "Dinheiro"
        Me.Labelx.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnConfirmaDin
        '
        Me.btnConfirmaDin.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnConfirmaDin.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnConfirmaDin.FlatAppearance.BorderSize = 0
        Me.btnConfirmaDin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnConfirmaDin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnConfirmaDin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmaDin.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnConfirmaDin.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmaDin.ForeColor = System.Drawing.Color.White
        Me.btnConfirmaDin.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnConfirmaDin.IconColor = System.Drawing.Color.White
        Me.btnConfirmaDin.IconSize = 24
        Me.btnConfirmaDin.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConfirmaDin.Location = New System.Drawing.Point(370, 210)
        Me.btnConfirmaDin.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConfirmaDin.Name = "btnConfirmaDin"
        Me.btnConfirmaDin.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnConfirmaDin.PN_BorderRadius = 4
        Me.btnConfirmaDin.PN_BorderSize = 1
        Me.btnConfirmaDin.PN_Checked = False
        Me.btnConfirmaDin.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnConfirmaDin.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnConfirmaDin.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnConfirmaDin.PN_IsCheck = False
        Me.btnConfirmaDin.PN_Style = "Success"
        Me.btnConfirmaDin.Rotation = 0R
        Me.btnConfirmaDin.Size = New System.Drawing.Size(132, 38)
        Me.btnConfirmaDin.TabIndex = 193
        Me.btnConfirmaDin.Text = "Confirma"
        Me.btnConfirmaDin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConfirmaDin.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.lblTotalParcelado)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.lblCentroCusto)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.lblPlanoContas)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.cboFormaCobranca)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.cboPrazo)
        Me.TabPage2.Controls.Add(Me.grdContasInc)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.lblCliente)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.txtObservacao)
        Me.TabPage2.Controls.Add(Me.txtValorTotal)
        Me.TabPage2.Controls.Add(Me.btnConfirmaPrz)
        Me.TabPage2.Controls.Add(Me.PN_BtnFA7)
        Me.TabPage2.Controls.Add(Me.PN_BtnFA8)
        Me.TabPage2.Controls.Add(Me.btnFindCC)
        Me.TabPage2.Controls.Add(Me.txtCentroCusto)
        Me.TabPage2.Controls.Add(Me.btnFindPC)
        Me.TabPage2.Controls.Add(Me.txtPlanoContas)
        Me.TabPage2.Controls.Add(Me.txtDia)
        Me.TabPage2.Controls.Add(Me.btnGerar)
        Me.TabPage2.Controls.Add(Me.txtParcelas)
        Me.TabPage2.Controls.Add(Me.btnFindCliente)
        Me.TabPage2.Controls.Add(Me.txtCodigoCliente)
        Me.TabPage2.Controls.Add(Me.txtCPF)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(870, 297)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkGray
        Me.Label24.Location = New System.Drawing.Point(179, 285)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(87, 15)
        Me.Label24.TabIndex = 4682
        Me.Label24.Text = "Total parcelado"
        '
        'lblTotalParcelado
        '
        Me.lblTotalParcelado.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalParcelado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotalParcelado.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblTotalParcelado.ForeColor = System.Drawing.Color.Black
        Me.lblTotalParcelado.Location = New System.Drawing.Point(277, 280)
        Me.lblTotalParcelado.Name = "lblTotalParcelado"
        Me.lblTotalParcelado.Size = New System.Drawing.Size(112, 24)
        Me.lblTotalParcelado.TabIndex = 4681
        Me.lblTotalParcelado.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGray
        Me.Label23.Location = New System.Drawing.Point(593, 87)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 15)
        Me.Label23.TabIndex = 4680
        Me.Label23.Text = "Observação"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGray
        Me.Label19.Location = New System.Drawing.Point(127, 23)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 15)
        Me.Label19.TabIndex = 4677
        Me.Label19.Text = "Valor a prazo R$"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblCentroCusto
        '
        Me.lblCentroCusto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCentroCusto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCentroCusto.ForeColor = System.Drawing.Color.Black
        Me.lblCentroCusto.Location = New System.Drawing.Point(519, 221)
        Me.lblCentroCusto.Name = "lblCentroCusto"
        Me.lblCentroCusto.Size = New System.Drawing.Size(270, 24)
        Me.lblCentroCusto.TabIndex = 4670
        Me.lblCentroCusto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(456, 206)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 15)
        Me.Label20.TabIndex = 4669
        Me.Label20.Text = "Centro de Custo"
        '
        'lblPlanoContas
        '
        Me.lblPlanoContas.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblPlanoContas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblPlanoContas.ForeColor = System.Drawing.Color.Black
        Me.lblPlanoContas.Location = New System.Drawing.Point(519, 166)
        Me.lblPlanoContas.Name = "lblPlanoContas"
        Me.lblPlanoContas.Size = New System.Drawing.Size(270, 24)
        Me.lblPlanoContas.TabIndex = 4666
        Me.lblPlanoContas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(456, 151)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 15)
        Me.Label21.TabIndex = 4665
        Me.Label21.Text = "Plano de Contas"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(456, 89)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(111, 15)
        Me.Label22.TabIndex = 4663
        Me.Label22.Text = "Forma de Cobrança"
        '
        'cboFormaCobranca
        '
        Me.cboFormaCobranca.BackColor = System.Drawing.Color.White
        Me.cboFormaCobranca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormaCobranca.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboFormaCobranca.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFormaCobranca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFormaCobranca.FormattingEnabled = True
        Me.cboFormaCobranca.Location = New System.Drawing.Point(459, 107)
        Me.cboFormaCobranca.Margin = New System.Windows.Forms.Padding(2)
        Me.cboFormaCobranca.Name = "cboFormaCobranca"
        Me.cboFormaCobranca.Size = New System.Drawing.Size(124, 25)
        Me.cboFormaCobranca.TabIndex = 4662
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkGray
        Me.Label26.Location = New System.Drawing.Point(260, 88)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 15)
        Me.Label26.TabIndex = 4661
        Me.Label26.Text = "Dia"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(81, 113)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 15)
        Me.Label17.TabIndex = 4659
        Me.Label17.Text = "X"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkGray
        Me.Label16.Location = New System.Drawing.Point(102, 89)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 15)
        Me.Label16.TabIndex = 4657
        Me.Label16.Text = "Prazo"
        '
        'cboPrazo
        '
        Me.cboPrazo.BackColor = System.Drawing.Color.White
        Me.cboPrazo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrazo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboPrazo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPrazo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboPrazo.FormattingEnabled = True
        Me.cboPrazo.Items.AddRange(New Object() {"30 Dias", "Dia do mês", "7 Dias", "15 Dias", "Manual"})
        Me.cboPrazo.Location = New System.Drawing.Point(105, 107)
        Me.cboPrazo.Margin = New System.Windows.Forms.Padding(2)
        Me.cboPrazo.Name = "cboPrazo"
        Me.cboPrazo.Size = New System.Drawing.Size(140, 25)
        Me.cboPrazo.TabIndex = 4656
        '
        'grdContasInc
        '
        Me.grdContasInc.AllowUserToAddRows = False
        Me.grdContasInc.AllowUserToOrderColumns = True
        Me.grdContasInc.AllowUserToResizeRows = False
        Me.grdContasInc.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdContasInc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdContasInc.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdContasInc.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(93, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(93, Byte), Integer))
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContasInc.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.grdContasInc.ColumnHeadersHeight = 35
        Me.grdContasInc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdContasInc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cParcela, Me.cPrazo, Me.cVencimento, Me.cValor})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdContasInc.DefaultCellStyle = DataGridViewCellStyle9
        Me.grdContasInc.EnableHeadersVisualStyles = False
        Me.grdContasInc.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdContasInc.Location = New System.Drawing.Point(34, 146)
        Me.grdContasInc.MultiSelect = False
        Me.grdContasInc.Name = "grdContasInc"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContasInc.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.grdContasInc.RowHeadersVisible = False
        Me.grdContasInc.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        Me.grdContasInc.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.grdContasInc.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdContasInc.RowTemplate.Height = 28
        Me.grdContasInc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdContasInc.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdContasInc.ShowEditingIcon = False
        Me.grdContasInc.Size = New System.Drawing.Size(390, 131)
        Me.grdContasInc.TabIndex = 4655
        '
        'cParcela
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cParcela.DefaultCellStyle = DataGridViewCellStyle12
        Me.cParcela.HeaderText = "Parc."
        Me.cParcela.Name = "cParcela"
        Me.cParcela.ReadOnly = True
        Me.cParcela.Width = 60
        '
        'cPrazo
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cPrazo.DefaultCellStyle = DataGridViewCellStyle13
        Me.cPrazo.HeaderText = "Prazo"
        Me.cPrazo.Name = "cPrazo"
        Me.cPrazo.Width = 60
        '
        'cVencimento
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cVencimento.DefaultCellStyle = DataGridViewCellStyle14
        Me.cVencimento.HeaderText = "Vencimento"
        Me.cVencimento.Name = "cVencimento"
        Me.cVencimento.Width = 120
        '
        'cValor
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cValor.DefaultCellStyle = DataGridViewCellStyle15
        Me.cValor.HeaderText = "Valor"
        Me.cValor.Name = "cValor"
        Me.cValor.Width = 120
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(31, 89)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 15)
        Me.Label18.TabIndex = 4654
        Me.Label18.Text = "Parcelas"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label14.Location = New System.Drawing.Point(15, 15)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label14.Size = New System.Drawing.Size(100, 36)
        Me.Label14.TabIndex = 4652
        Me.Label14.Text = "à Prazo"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(454, 23)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 15)
        Me.Label13.TabIndex = 4651
        Me.Label13.Text = "Cliente"
        '
        'lblCliente
        '
        Me.lblCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.ForeColor = System.Drawing.Color.Black
        Me.lblCliente.Location = New System.Drawing.Point(456, 40)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(363, 24)
        Me.lblCliente.TabIndex = 4648
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(244, 23)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 15)
        Me.Label7.TabIndex = 4646
        Me.Label7.Text = "Código"
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkGray
        Me.Label8.Location = New System.Drawing.Point(311, 23)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 15)
        Me.Label8.TabIndex = 4650
        Me.Label8.Text = "CPF / CNPJ"
        Me.Label8.Visible = False
        '
        'txtObservacao
        '
        Me.txtObservacao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtObservacao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacao.Location = New System.Drawing.Point(596, 103)
        Me.txtObservacao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtObservacao.MaxLength = 32767
        Me.txtObservacao.MultiLineScroll = True
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.Password = False
        Me.txtObservacao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtObservacao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtObservacao.PNFormato = PN_Text.TextFormato.PString
        Me.txtObservacao.ReadOnly2 = False
        Me.txtObservacao.Size = New System.Drawing.Size(253, 29)
        Me.txtObservacao.TabIndex = 5
        Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtValorTotal
        '
        Me.txtValorTotal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtValorTotal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorTotal.Location = New System.Drawing.Point(130, 40)
        Me.txtValorTotal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtValorTotal.MaxLength = 32767
        Me.txtValorTotal.MultiLineScroll = False
        Me.txtValorTotal.Name = "txtValorTotal"
        Me.txtValorTotal.Password = False
        Me.txtValorTotal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtValorTotal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtValorTotal.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtValorTotal.ReadOnly2 = False
        Me.txtValorTotal.Size = New System.Drawing.Size(93, 24)
        Me.txtValorTotal.TabIndex = 2
        Me.txtValorTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnConfirmaPrz
        '
        Me.btnConfirmaPrz.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnConfirmaPrz.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnConfirmaPrz.FlatAppearance.BorderSize = 0
        Me.btnConfirmaPrz.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnConfirmaPrz.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnConfirmaPrz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmaPrz.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnConfirmaPrz.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmaPrz.ForeColor = System.Drawing.Color.White
        Me.btnConfirmaPrz.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnConfirmaPrz.IconColor = System.Drawing.Color.White
        Me.btnConfirmaPrz.IconSize = 24
        Me.btnConfirmaPrz.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConfirmaPrz.Location = New System.Drawing.Point(567, 270)
        Me.btnConfirmaPrz.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConfirmaPrz.Name = "btnConfirmaPrz"
        Me.btnConfirmaPrz.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnConfirmaPrz.PN_BorderRadius = 4
        Me.btnConfirmaPrz.PN_BorderSize = 1
        Me.btnConfirmaPrz.PN_Checked = False
        Me.btnConfirmaPrz.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnConfirmaPrz.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnConfirmaPrz.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnConfirmaPrz.PN_IsCheck = False
        Me.btnConfirmaPrz.PN_Style = "Success"
        Me.btnConfirmaPrz.Rotation = 0R
        Me.btnConfirmaPrz.Size = New System.Drawing.Size(132, 38)
        Me.btnConfirmaPrz.TabIndex = 4676
        Me.btnConfirmaPrz.Text = "Confirma"
        Me.btnConfirmaPrz.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConfirmaPrz.UseVisualStyleBackColor = False
        '
        'PN_BtnFA7
        '
        Me.PN_BtnFA7.BackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA7.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA7.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA7.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA7.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA7.ForeColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA7.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.PN_BtnFA7.IconColor = System.Drawing.Color.LightGray
        Me.PN_BtnFA7.IconSize = 24
        Me.PN_BtnFA7.Location = New System.Drawing.Point(822, 216)
        Me.PN_BtnFA7.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA7.Name = "PN_BtnFA7"
        Me.PN_BtnFA7.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.PN_BtnFA7.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA7.PN_BorderRadius = 0
        Me.PN_BtnFA7.PN_BorderSize = 0
        Me.PN_BtnFA7.PN_Checked = False
        Me.PN_BtnFA7.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA7.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA7.PN_IconColorHover = System.Drawing.Color.LightGray
        Me.PN_BtnFA7.PN_IsCheck = False
        Me.PN_BtnFA7.PN_Style = Nothing
        Me.PN_BtnFA7.Rotation = 0R
        Me.PN_BtnFA7.Size = New System.Drawing.Size(30, 30)
        Me.PN_BtnFA7.TabIndex = 4675
        Me.PN_BtnFA7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA7.UseVisualStyleBackColor = False
        '
        'PN_BtnFA8
        '
        Me.PN_BtnFA8.BackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA8.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA8.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA8.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA8.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA8.ForeColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA8.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.PN_BtnFA8.IconColor = System.Drawing.Color.LightGray
        Me.PN_BtnFA8.IconSize = 24
        Me.PN_BtnFA8.Location = New System.Drawing.Point(822, 160)
        Me.PN_BtnFA8.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA8.Name = "PN_BtnFA8"
        Me.PN_BtnFA8.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.PN_BtnFA8.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA8.PN_BorderRadius = 0
        Me.PN_BtnFA8.PN_BorderSize = 0
        Me.PN_BtnFA8.PN_Checked = False
        Me.PN_BtnFA8.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA8.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA8.PN_IconColorHover = System.Drawing.Color.LightGray
        Me.PN_BtnFA8.PN_IsCheck = False
        Me.PN_BtnFA8.PN_Style = Nothing
        Me.PN_BtnFA8.Rotation = 0R
        Me.PN_BtnFA8.Size = New System.Drawing.Size(30, 30)
        Me.PN_BtnFA8.TabIndex = 4674
        Me.PN_BtnFA8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA8.UseVisualStyleBackColor = False
        '
        'btnFindCC
        '
        Me.btnFindCC.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCC.FlatAppearance.BorderSize = 0
        Me.btnFindCC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCC.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCC.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCC.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCC.IconColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.btnFindCC.IconSize = 24
        Me.btnFindCC.Location = New System.Drawing.Point(792, 215)
        Me.btnFindCC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCC.Name = "btnFindCC"
        Me.btnFindCC.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCC.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.PN_BorderRadius = 0
        Me.btnFindCC.PN_BorderSize = 0
        Me.btnFindCC.PN_Checked = False
        Me.btnFindCC.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCC.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCC.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCC.PN_IsCheck = False
        Me.btnFindCC.PN_Style = Nothing
        Me.btnFindCC.Rotation = 0R
        Me.btnFindCC.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCC.TabIndex = 4671
        Me.btnFindCC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCC.UseVisualStyleBackColor = False
        Me.btnFindCC.Visible = False
        '
        'txtCentroCusto
        '
        Me.txtCentroCusto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCentroCusto.Location = New System.Drawing.Point(459, 221)
        Me.txtCentroCusto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCentroCusto.MaxLength = 32767
        Me.txtCentroCusto.MultiLineScroll = False
        Me.txtCentroCusto.Name = "txtCentroCusto"
        Me.txtCentroCusto.Password = False
        Me.txtCentroCusto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCentroCusto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCentroCusto.PNFormato = PN_Text.TextFormato.PString
        Me.txtCentroCusto.ReadOnly2 = False
        Me.txtCentroCusto.Size = New System.Drawing.Size(59, 24)
        Me.txtCentroCusto.TabIndex = 7
        Me.txtCentroCusto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindPC
        '
        Me.btnFindPC.BackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindPC.FlatAppearance.BorderSize = 0
        Me.btnFindPC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindPC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindPC.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindPC.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindPC.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindPC.IconColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.btnFindPC.IconSize = 24
        Me.btnFindPC.Location = New System.Drawing.Point(792, 160)
        Me.btnFindPC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindPC.Name = "btnFindPC"
        Me.btnFindPC.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindPC.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.PN_BorderRadius = 0
        Me.btnFindPC.PN_BorderSize = 0
        Me.btnFindPC.PN_Checked = False
        Me.btnFindPC.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindPC.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindPC.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindPC.PN_IsCheck = False
        Me.btnFindPC.PN_Style = Nothing
        Me.btnFindPC.Rotation = 0R
        Me.btnFindPC.Size = New System.Drawing.Size(30, 30)
        Me.btnFindPC.TabIndex = 4667
        Me.btnFindPC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindPC.UseVisualStyleBackColor = False
        '
        'txtPlanoContas
        '
        Me.txtPlanoContas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanoContas.Location = New System.Drawing.Point(459, 166)
        Me.txtPlanoContas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtPlanoContas.MaxLength = 32767
        Me.txtPlanoContas.MultiLineScroll = False
        Me.txtPlanoContas.Name = "txtPlanoContas"
        Me.txtPlanoContas.Password = False
        Me.txtPlanoContas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtPlanoContas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtPlanoContas.PNFormato = PN_Text.TextFormato.PString
        Me.txtPlanoContas.ReadOnly2 = False
        Me.txtPlanoContas.Size = New System.Drawing.Size(59, 24)
        Me.txtPlanoContas.TabIndex = 6
        Me.txtPlanoContas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDia
        '
        Me.txtDia.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDia.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDia.Location = New System.Drawing.Point(263, 106)
        Me.txtDia.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDia.MaxLength = 32767
        Me.txtDia.MultiLineScroll = False
        Me.txtDia.Name = "txtDia"
        Me.txtDia.Password = False
        Me.txtDia.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDia.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDia.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtDia.ReadOnly2 = False
        Me.txtDia.Size = New System.Drawing.Size(32, 24)
        Me.txtDia.TabIndex = 4660
        Me.txtDia.Text = "00"
        Me.txtDia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnGerar
        '
        Me.btnGerar.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGerar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnGerar.FlatAppearance.BorderSize = 0
        Me.btnGerar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnGerar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnGerar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGerar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnGerar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGerar.ForeColor = System.Drawing.Color.White
        Me.btnGerar.IconChar = FontAwesome.Sharp.IconChar.SyncAlt
        Me.btnGerar.IconColor = System.Drawing.Color.White
        Me.btnGerar.IconSize = 16
        Me.btnGerar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGerar.Location = New System.Drawing.Point(312, 103)
        Me.btnGerar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGerar.Name = "btnGerar"
        Me.btnGerar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnGerar.PN_BorderRadius = 4
        Me.btnGerar.PN_BorderSize = 1
        Me.btnGerar.PN_Checked = False
        Me.btnGerar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnGerar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnGerar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnGerar.PN_IsCheck = False
        Me.btnGerar.PN_Style = "Primary"
        Me.btnGerar.Rotation = 0R
        Me.btnGerar.Size = New System.Drawing.Size(112, 28)
        Me.btnGerar.TabIndex = 4658
        Me.btnGerar.Text = "Gerar"
        Me.btnGerar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGerar.UseVisualStyleBackColor = False
        '
        'txtParcelas
        '
        Me.txtParcelas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtParcelas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParcelas.Location = New System.Drawing.Point(34, 107)
        Me.txtParcelas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtParcelas.MaxLength = 32767
        Me.txtParcelas.MultiLineScroll = False
        Me.txtParcelas.Name = "txtParcelas"
        Me.txtParcelas.Password = False
        Me.txtParcelas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtParcelas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtParcelas.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtParcelas.ReadOnly2 = False
        Me.txtParcelas.Size = New System.Drawing.Size(47, 24)
        Me.txtParcelas.TabIndex = 3
        Me.txtParcelas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindCliente
        '
        Me.btnFindCliente.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCliente.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCliente.FlatAppearance.BorderSize = 0
        Me.btnFindCliente.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCliente.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCliente.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCliente.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCliente.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCliente.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCliente.IconColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.btnFindCliente.IconSize = 24
        Me.btnFindCliente.Location = New System.Drawing.Point(822, 33)
        Me.btnFindCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCliente.Name = "btnFindCliente"
        Me.btnFindCliente.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCliente.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCliente.PN_BorderRadius = 0
        Me.btnFindCliente.PN_BorderSize = 0
        Me.btnFindCliente.PN_Checked = False
        Me.btnFindCliente.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCliente.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCliente.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCliente.PN_IsCheck = False
        Me.btnFindCliente.PN_Style = Nothing
        Me.btnFindCliente.Rotation = 0R
        Me.btnFindCliente.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCliente.TabIndex = 4647
        Me.btnFindCliente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCliente.UseVisualStyleBackColor = False
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCliente.Location = New System.Drawing.Point(247, 40)
        Me.txtCodigoCliente.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoCliente.MaxLength = 32767
        Me.txtCodigoCliente.MultiLineScroll = False
    End Sub
End Class
