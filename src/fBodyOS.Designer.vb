<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fBodyOS
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnMeuDia = New FontAwesome.Sharp.IconButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grdCentroCusto = New System.Windows.Forms.DataGridView()
        Me.colCCId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCCCentroCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCCQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCCValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmTicketM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdPlanoContas = New System.Windows.Forms.DataGridView()
        Me.colPCId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPCPlanoContas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPCQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPCValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdServicos = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdTecnicos = New System.Windows.Forms.DataGridView()
        Me.ccolCodTec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ccolNomeTec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblValorTotal = New System.Windows.Forms.Label()
        Me.btnFiltroTecnico = New PN_BtnFA()
        Me.btnFiltroLimpar = New PN_BtnFA()
        Me.dtFatDataFinal = New SolviVo.CustomControls.RJControls.RJDatePicker()
        Me.dtFatDataInicio = New SolviVo.CustomControls.RJControls.RJDatePicker()
        Me.btnAtualizar = New PN_BtnFA()
        CType(Me.grdCentroCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPlanoContas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdServicos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTecnicos, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnMeuDia.IconChar = FontAwesome.Sharp.IconChar.CalendarDays
        Me.btnMeuDia.IconColor = System.Drawing.Color.Gray
        Me.btnMeuDia.IconSize = 28
        Me.btnMeuDia.Location = New System.Drawing.Point(0, 0)
        Me.btnMeuDia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMeuDia.Name = "btnMeuDia"
        Me.btnMeuDia.Padding = New System.Windows.Forms.Padding(0, 0, 100, 0)
        Me.btnMeuDia.Rotation = 0R
        Me.btnMeuDia.Size = New System.Drawing.Size(1183, 40)
        Me.btnMeuDia.TabIndex = 4578
        Me.btnMeuDia.Text = "Inicial - Ordem de Serviço"
        Me.btnMeuDia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMeuDia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMeuDia.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGray
        Me.Label6.Location = New System.Drawing.Point(945, 81)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 15)
        Me.Label6.TabIndex = 4744
        Me.Label6.Text = "Faturadas entre"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(26, 67)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label3.Size = New System.Drawing.Size(166, 29)
        Me.Label3.TabIndex = 4740
        Me.Label3.Text = "Estatística por O.S."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'grdCentroCusto
        '
        Me.grdCentroCusto.AllowUserToAddRows = False
        Me.grdCentroCusto.AllowUserToDeleteRows = False
        Me.grdCentroCusto.AllowUserToResizeRows = False
        Me.grdCentroCusto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdCentroCusto.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdCentroCusto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdCentroCusto.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdCentroCusto.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCentroCusto.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdCentroCusto.ColumnHeadersHeight = 35
        Me.grdCentroCusto.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdCentroCusto.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCCId, Me.colCCCentroCusto, Me.colCCQuantidade, Me.colCCValorTotal, Me.colmTicketM})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCentroCusto.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdCentroCusto.EnableHeadersVisualStyles = False
        Me.grdCentroCusto.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdCentroCusto.Location = New System.Drawing.Point(35, 119)
        Me.grdCentroCusto.MultiSelect = False
        Me.grdCentroCusto.Name = "grdCentroCusto"
        Me.grdCentroCusto.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCentroCusto.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdCentroCusto.RowHeadersVisible = False
        Me.grdCentroCusto.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Gray
        Me.grdCentroCusto.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdCentroCusto.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCentroCusto.RowTemplate.Height = 28
        Me.grdCentroCusto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdCentroCusto.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdCentroCusto.ShowEditingIcon = False
        Me.grdCentroCusto.Size = New System.Drawing.Size(460, 164)
        Me.grdCentroCusto.TabIndex = 4745
        '
        'colCCId
        '
        Me.colCCId.DataPropertyName = "IdVendedor"
        Me.colCCId.HeaderText = "Id"
        Me.colCCId.Name = "colCCId"
        Me.colCCId.ReadOnly = True
        Me.colCCId.Visible = False
        '
        'colCCCentroCusto
        '
        Me.colCCCentroCusto.DataPropertyName = "Descricao"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colCCCentroCusto.DefaultCellStyle = DataGridViewCellStyle5
        Me.colCCCentroCusto.HeaderText = "Centro de Custo"
        Me.colCCCentroCusto.Name = "colCCCentroCusto"
        Me.colCCCentroCusto.ReadOnly = True
        Me.colCCCentroCusto.Width = 175
        '
        'colCCQuantidade
        '
        Me.colCCQuantidade.DataPropertyName = "Qtd"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.colCCQuantidade.DefaultCellStyle = DataGridViewCellStyle6
        Me.colCCQuantidade.HeaderText = "Quant."
        Me.colCCQuantidade.Name = "colCCQuantidade"
        Me.colCCQuantidade.ReadOnly = True
        Me.colCCQuantidade.Width = 75
        '
        'colCCValorTotal
        '
        Me.colCCValorTotal.DataPropertyName = "ValorTotal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.colCCValorTotal.DefaultCellStyle = DataGridViewCellStyle7
        Me.colCCValorTotal.HeaderText = "Valor Total"
        Me.colCCValorTotal.Name = "colCCValorTotal"
        Me.colCCValorTotal.ReadOnly = True
        '
        'colmTicketM
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colmTicketM.DefaultCellStyle = DataGridViewCellStyle8
        Me.colmTicketM.HeaderText = "Ticket M."
        Me.colmTicketM.Name = "colmTicketM"
        Me.colmTicketM.ReadOnly = True
        Me.colmTicketM.Width = 70
        '
        'grdPlanoContas
        '
        Me.grdPlanoContas.AllowUserToAddRows = False
        Me.grdPlanoContas.AllowUserToDeleteRows = False
        Me.grdPlanoContas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdPlanoContas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdPlanoContas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdPlanoContas.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdPlanoContas.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPlanoContas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.grdPlanoContas.ColumnHeadersHeight = 35
        Me.grdPlanoContas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdPlanoContas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPCId, Me.colPCPlanoContas, Me.colPCQuantidade, Me.colPCValorTotal, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPlanoContas.DefaultCellStyle = DataGridViewCellStyle38
        Me.grdPlanoContas.EnableHeadersVisualStyles = False
        Me.grdPlanoContas.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdPlanoContas.Location = New System.Drawing.Point(127, 489)
        Me.grdPlanoContas.MultiSelect = False
        Me.grdPlanoContas.Name = "grdPlanoContas"
        Me.grdPlanoContas.ReadOnly = True
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPlanoContas.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.grdPlanoContas.RowHeadersVisible = False
        Me.grdPlanoContas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.Gray
        Me.grdPlanoContas.RowsDefaultCellStyle = DataGridViewCellStyle40
        Me.grdPlanoContas.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdPlanoContas.RowTemplate.Height = 28
        Me.grdPlanoContas.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdPlanoContas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdPlanoContas.ShowEditingIcon = False
        Me.grdPlanoContas.Size = New System.Drawing.Size(143, 40)
        Me.grdPlanoContas.TabIndex = 4746
        Me.grdPlanoContas.Visible = False
        '
        'colPCId
        '
        Me.colPCId.DataPropertyName = "IdVendedor"
        Me.colPCId.HeaderText = "Id"
        Me.colPCId.Name = "colPCId"
        Me.colPCId.ReadOnly = True
        Me.colPCId.Visible = False
        '
        'colPCPlanoContas
        '
        Me.colPCPlanoContas.DataPropertyName = "Descricao"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colPCPlanoContas.DefaultCellStyle = DataGridViewCellStyle41
        Me.colPCPlanoContas.HeaderText = "Plano de Contas"
        Me.colPCPlanoContas.Name = "colPCPlanoContas"
        Me.colPCPlanoContas.ReadOnly = True
        Me.colPCPlanoContas.Width = 180
        '
        'colPCQuantidade
        '
        Me.colPCQuantidade.DataPropertyName = "Qtd"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N"
        Me.colPCQuantidade.DefaultCellStyle = DataGridViewCellStyle42
        Me.colPCQuantidade.HeaderText = "Quant."
        Me.colPCQuantidade.Name = "colPCQuantidade"
        Me.colPCQuantidade.ReadOnly = True
        '
        'colPCValorTotal
        '
        Me.colPCValorTotal.DataPropertyName = "ValorTotal"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "N2"
        Me.colPCValorTotal.DefaultCellStyle = DataGridViewCellStyle43
        Me.colPCValorTotal.HeaderText = "Valor Total"
        Me.colPCValorTotal.Name = "colPCValorTotal"
        Me.colPCValorTotal.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn5.HeaderText = "%"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'grdServicos
        '
        Me.grdServicos.AllowUserToAddRows = False
        Me.grdServicos.AllowUserToDeleteRows = False
        Me.grdServicos.AllowUserToResizeRows = False
        Me.grdServicos.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdServicos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdServicos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdServicos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdServicos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdServicos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdServicos.ColumnHeadersHeight = 35
        Me.grdServicos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdServicos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdServicos.DefaultCellStyle = DataGridViewCellStyle12
        Me.grdServicos.EnableHeadersVisualStyles = False
        Me.grdServicos.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdServicos.Location = New System.Drawing.Point(501, 312)
        Me.grdServicos.MultiSelect = False
        Me.grdServicos.Name = "grdServicos"
        Me.grdServicos.ReadOnly = True
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdServicos.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.grdServicos.RowHeadersVisible = False
        Me.grdServicos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Gray
        Me.grdServicos.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.grdServicos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdServicos.RowTemplate.Height = 28
        Me.grdServicos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdServicos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdServicos.ShowEditingIcon = False
        Me.grdServicos.Size = New System.Drawing.Size(419, 164)
        Me.grdServicos.TabIndex = 4748
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "IdVendedor"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Descricao"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn7.HeaderText = "Serviço"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 180
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Qtd"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn8.HeaderText = "Quant."
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ValorTotal"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn9.HeaderText = "Valor Total"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn10.HeaderText = "%"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'grdTecnicos
        '
        Me.grdTecnicos.AllowUserToAddRows = False
        Me.grdTecnicos.AllowUserToDeleteRows = False
        Me.grdTecnicos.AllowUserToResizeRows = False
        Me.grdTecnicos.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdTecnicos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdTecnicos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdTecnicos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdTecnicos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdTecnicos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.grdTecnicos.ColumnHeadersHeight = 35
        Me.grdTecnicos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdTecnicos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ccolCodTec, Me.ccolNomeTec, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdTecnicos.DefaultCellStyle = DataGridViewCellStyle20
        Me.grdTecnicos.EnableHeadersVisualStyles = False
        Me.grdTecnicos.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdTecnicos.Location = New System.Drawing.Point(501, 119)
        Me.grdTecnicos.MultiSelect = False
        Me.grdTecnicos.Name = "grdTecnicos"
        Me.grdTecnicos.ReadOnly = True
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdTecnicos.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.grdTecnicos.RowHeadersVisible = False
        Me.grdTecnicos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Gray
        Me.grdTecnicos.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.grdTecnicos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdTecnicos.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.PowderBlue
        Me.grdTecnicos.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.grdTecnicos.RowTemplate.Height = 28
        Me.grdTecnicos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdTecnicos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdTecnicos.ShowEditingIcon = False
        Me.grdTecnicos.Size = New System.Drawing.Size(419, 164)
        Me.grdTecnicos.TabIndex = 4747
        '
        'ccolCodTec
        '
        Me.ccolCodTec.DataPropertyName = "CodigoTecnico"
        Me.ccolCodTec.HeaderText = "Id"
        Me.ccolCodTec.Name = "ccolCodTec"
        Me.ccolCodTec.ReadOnly = True
        Me.ccolCodTec.Visible = False
        '
        'ccolNomeTec
        '
        Me.ccolNomeTec.DataPropertyName = "Nome"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ccolNomeTec.DefaultCellStyle = DataGridViewCellStyle23
        Me.ccolNomeTec.HeaderText = "Técnico"
        Me.ccolNomeTec.Name = "ccolNomeTec"
        Me.ccolNomeTec.ReadOnly = True
        Me.ccolNomeTec.Width = 180
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Qtd"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N0"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn13.HeaderText = "Quant."
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ValorTotal"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn14.HeaderText = "Valor Total"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn15.HeaderText = "%"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'lblValorTotal
        '
        Me.lblValorTotal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblValorTotal.Font = New System.Drawing.Font("Verdana", 11.75!)
        Me.lblValorTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblValorTotal.Location = New System.Drawing.Point(118, 312)
        Me.lblValorTotal.Name = "lblValorTotal"
        Me.lblValorTotal.Padding = New System.Windows.Forms.Padding(0, 0, 50, 0)
        Me.lblValorTotal.Size = New System.Drawing.Size(356, 33)
        Me.lblValorTotal.TabIndex = 4751
        Me.lblValorTotal.Text = "0,00"
        Me.lblValorTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnFiltroTecnico
        '
        Me.btnFiltroTecnico.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFiltroTecnico.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFiltroTecnico.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnFiltroTecnico.FlatAppearance.BorderSize = 0
        Me.btnFiltroTecnico.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnFiltroTecnico.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnFiltroTecnico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFiltroTecnico.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFiltroTecnico.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFiltroTecnico.ForeColor = System.Drawing.Color.White
        Me.btnFiltroTecnico.IconChar = FontAwesome.Sharp.IconChar.Filter
        Me.btnFiltroTecnico.IconColor = System.Drawing.Color.White
        Me.btnFiltroTecnico.IconSize = 16
        Me.btnFiltroTecnico.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFiltroTecnico.Location = New System.Drawing.Point(948, 312)
        Me.btnFiltroTecnico.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFiltroTecnico.Name = "btnFiltroTecnico"
        Me.btnFiltroTecnico.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnFiltroTecnico.PN_BorderRadius = 4
        Me.btnFiltroTecnico.PN_BorderSize = 1
        Me.btnFiltroTecnico.PN_Checked = False
        Me.btnFiltroTecnico.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFiltroTecnico.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFiltroTecnico.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnFiltroTecnico.PN_IsCheck = False
        Me.btnFiltroTecnico.PN_Style = Nothing
        Me.btnFiltroTecnico.Rotation = 0R
        Me.btnFiltroTecnico.Size = New System.Drawing.Size(111, 24)
        Me.btnFiltroTecnico.TabIndex = 4753
        Me.btnFiltroTecnico.Text = "Técnico"
        Me.btnFiltroTecnico.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFiltroTecnico.UseVisualStyleBackColor = False
        '
        'btnFiltroLimpar
        '
        Me.btnFiltroLimpar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFiltroLimpar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnFiltroLimpar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.btnFiltroLimpar.FlatAppearance.BorderSize = 0
        Me.btnFiltroLimpar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnFiltroLimpar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.btnFiltroLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFiltroLimpar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFiltroLimpar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFiltroLimpar.ForeColor = System.Drawing.Color.White
        Me.btnFiltroLimpar.IconChar = FontAwesome.Sharp.IconChar.ArrowRotateLeft
        Me.btnFiltroLimpar.IconColor = System.Drawing.Color.White
        Me.btnFiltroLimpar.IconSize = 14
        Me.btnFiltroLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFiltroLimpar.Location = New System.Drawing.Point(948, 338)
        Me.btnFiltroLimpar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFiltroLimpar.Name = "btnFiltroLimpar"
        Me.btnFiltroLimpar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnFiltroLimpar.PN_BorderRadius = 4
        Me.btnFiltroLimpar.PN_BorderSize = 1
        Me.btnFiltroLimpar.PN_Checked = False
        Me.btnFiltroLimpar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFiltroLimpar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFiltroLimpar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnFiltroLimpar.PN_IsCheck = False
        Me.btnFiltroLimpar.PN_Style = Nothing
        Me.btnFiltroLimpar.Rotation = 0R
        Me.btnFiltroLimpar.Size = New System.Drawing.Size(111, 24)
        Me.btnFiltroLimpar.TabIndex = 4752
        Me.btnFiltroLimpar.Text = "Filtro"
        Me.btnFiltroLimpar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFiltroLimpar.UseVisualStyleBackColor = False
        '
        'dtFatDataFinal
        '
        Me.dtFatDataFinal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dtFatDataFinal.BorderColor = System.Drawing.Color.PaleVioletRed
        Me.dtFatDataFinal.BorderSize = 0
        Me.dtFatDataFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.dtFatDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFatDataFinal.Location = New System.Drawing.Point(948, 136)
        Me.dtFatDataFinal.MinimumSize = New System.Drawing.Size(4, 35)
        Me.dtFatDataFinal.Name = "dtFatDataFinal"
        Me.dtFatDataFinal.Size = New System.Drawing.Size(111, 35)
        Me.dtFatDataFinal.SkinColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.dtFatDataFinal.TabIndex = 4750
        Me.dtFatDataFinal.TextColor = System.Drawing.Color.White
        '
        'dtFatDataInicio
        '
        Me.dtFatDataInicio.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dtFatDataInicio.BorderColor = System.Drawing.Color.PaleVioletRed
        Me.dtFatDataInicio.BorderSize = 0
        Me.dtFatDataInicio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.dtFatDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFatDataInicio.Location = New System.Drawing.Point(948, 99)
        Me.dtFatDataInicio.MinimumSize = New System.Drawing.Size(4, 35)
        Me.dtFatDataInicio.Name = "dtFatDataInicio"
        Me.dtFatDataInicio.Size = New System.Drawing.Size(111, 35)
        Me.dtFatDataInicio.SkinColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.dtFatDataInicio.TabIndex = 4749
        Me.dtFatDataInicio.TextColor = System.Drawing.Color.White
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
        Me.btnAtualizar.IconChar = FontAwesome.Sharp.IconChar.ArrowsRotate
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
        Me.btnAtualizar.PN_Style = Nothing
        Me.btnAtualizar.Rotation = 0R
        Me.btnAtualizar.Size = New System.Drawing.Size(42, 42)
        Me.btnAtualizar.TabIndex = 4575
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'fBodyOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1183, 656)
        Me.Controls.Add(Me.btnFiltroTecnico)
        Me.Controls.Add(Me.btnFiltroLimpar)
        Me.Controls.Add(Me.lblValorTotal)
        Me.Controls.Add(Me.dtFatDataFinal)
        Me.Controls.Add(Me.dtFatDataInicio)
        Me.Controls.Add(Me.grdServicos)
        Me.Controls.Add(Me.grdTecnicos)
        Me.Controls.Add(Me.grdPlanoContas)
        Me.Controls.Add(Me.grdCentroCusto)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnMeuDia)
        Me.Controls.Add(Me.btnAtualizar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fBodyOS"
        Me.ShowInTaskbar = False
        CType(Me.grdCentroCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPlanoContas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdServicos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTecnicos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnMeuDia As FontAwesome.Sharp.IconButton
    Friend WithEvents btnAtualizar As PN_BtnFA
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents grdCentroCusto As DataGridView
    Friend WithEvents grdPlanoContas As DataGridView
    Friend WithEvents grdServicos As DataGridView
    Friend WithEvents grdTecnicos As DataGridView
    Friend WithEvents dtFatDataInicio As CustomControls.RJControls.RJDatePicker
    Friend WithEvents dtFatDataFinal As CustomControls.RJControls.RJDatePicker
    Friend WithEvents colPCId As DataGridViewTextBoxColumn
    Friend WithEvents colPCPlanoContas As DataGridViewTextBoxColumn
    Friend WithEvents colPCQuantidade As DataGridViewTextBoxColumn
    Friend WithEvents colPCValorTotal As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents lblValorTotal As Label
    Friend WithEvents btnFiltroTecnico As PN_BtnFA
    Friend WithEvents btnFiltroLimpar As PN_BtnFA
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents ccolCodTec As DataGridViewTextBoxColumn
    Friend WithEvents ccolNomeTec As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents colCCId As DataGridViewTextBoxColumn
    Friend WithEvents colCCCentroCusto As DataGridViewTextBoxColumn
    Friend WithEvents colCCQuantidade As DataGridViewTextBoxColumn
    Friend WithEvents colCCValorTotal As DataGridViewTextBoxColumn
    Friend WithEvents colmTicketM As DataGridViewTextBoxColumn
End Class
