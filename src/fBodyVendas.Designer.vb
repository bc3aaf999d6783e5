<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fBodyVendas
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

    <System.Diagnostics.DebuggerStepThrough()>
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
        Me.btnMeuDia = New FontAwesome.Sharp.IconButton()
        Me.grdVendaDiario = New System.Windows.Forms.DataGridView()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblQtdReceberVencidas = New System.Windows.Forms.Label()
        Me.LblTRVencidas = New System.Windows.Forms.Label()
        Me.lblValorReceberVencidas = New System.Windows.Forms.Label()
        Me.pnlCRec = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblQtdCondicional = New System.Windows.Forms.Label()
        Me.lblValorCondicional = New System.Windows.Forms.Label()
        Me.pnlCond = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.grdVendaMes = New System.Windows.Forms.DataGridView()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblTarefas = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.colmId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmVendedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmMetaDiaria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmVendaDiaria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmVendaFalta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmTicket = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmItemAdicional = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmValorAdicional = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmPercAdicional = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dtFatDataInicio = New SolviVo.CustomControls.RJControls.RJDatePicker()
        Me.btnVender = New PN_BtnFA()
        Me.btnAtualizar = New PN_BtnFA()
        Me.colmesId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmesVendedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmesParticipacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmesMetaMes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmesVendaMes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmesVendaPerc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmesVendaFalta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmesTicket = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmesItemAdicional = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmesValorAdicional = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmesPercAdicional = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdVendaDiario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grdVendaMes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnMeuDia
        '
        Me.btnMeuDia.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.btnMeuDia.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMeuDia.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(66, 165, 245)
        Me.btnMeuDia.FlatAppearance.BorderSize = 0
        Me.btnMeuDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.btnMeuDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(224, 224, 224)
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
        Me.btnMeuDia.Padding = New System.Windows.Forms.Padding(0, 0, 105, 0)
        Me.btnMeuDia.Rotation = 0R
        Me.btnMeuDia.Size = New System.Drawing.Size(1183, 40)
        Me.btnMeuDia.TabIndex = 4578
        Me.btnMeuDia.Text = "Meu dia - Vendas"
        Me.btnMeuDia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMeuDia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMeuDia.UseVisualStyleBackColor = False
        '
        'grdVendaDiario
        '
        Me.grdVendaDiario.AllowUserToAddRows = False
        Me.grdVendaDiario.AllowUserToDeleteRows = False
        Me.grdVendaDiario.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdVendaDiario.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdVendaDiario.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdVendaDiario.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(21, 113, 190)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(242, 242, 242)
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(21, 113, 190)
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdVendaDiario.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdVendaDiario.ColumnHeadersHeight = 35
        Me.grdVendaDiario.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdVendaDiario.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colmId, Me.colmVendedor, Me.colmMetaDiaria, Me.colmVendaDiaria, Me.colmVendaFalta, Me.colmTicket, Me.colmItemAdicional, Me.colmValorAdicional, Me.colmPercAdicional})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdVendaDiario.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdVendaDiario.EnableHeadersVisualStyles = False
        Me.grdVendaDiario.GridColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.grdVendaDiario.Location = New System.Drawing.Point(35, 86)
        Me.grdVendaDiario.MultiSelect = False
        Me.grdVendaDiario.Name = "grdVendaDiario"
        Me.grdVendaDiario.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdVendaDiario.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdVendaDiario.RowHeadersVisible = False
        Me.grdVendaDiario.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Gray
        Me.grdVendaDiario.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdVendaDiario.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdVendaDiario.RowTemplate.Height = 28
        Me.grdVendaDiario.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdVendaDiario.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdVendaDiario.ShowEditingIcon = False
        Me.grdVendaDiario.Size = New System.Drawing.Size(900, 152)
        Me.grdVendaDiario.TabIndex = 4714
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(11, 131, 176)
        Me.Label9.Location = New System.Drawing.Point(35, 57)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label9.Size = New System.Drawing.Size(147, 29)
        Me.Label9.TabIndex = 4715
        Me.Label9.Text = "Meta de Vendas"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblQtdReceberVencidas)
        Me.Panel1.Controls.Add(Me.LblTRVencidas)
        Me.Panel1.Controls.Add(Me.lblValorReceberVencidas)
        Me.Panel1.Controls.Add(Me.pnlCRec)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(967, 212)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.Panel1.Size = New System.Drawing.Size(175, 110)
        Me.Panel1.TabIndex = 4718
        Me.Panel1.Tag = ""
        '
        'lblQtdReceberVencidas
        '
        Me.lblQtdReceberVencidas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdReceberVencidas.Font = New System.Drawing.Font("Verdana", 24.0!)
        Me.lblQtdReceberVencidas.ForeColor = System.Drawing.Color.FromArgb(244, 119, 124)
        Me.lblQtdReceberVencidas.Location = New System.Drawing.Point(105, 5)
        Me.lblQtdReceberVencidas.Name = "lblQtdReceberVencidas"
        Me.lblQtdReceberVencidas.Size = New System.Drawing.Size(65, 64)
        Me.lblQtdReceberVencidas.TabIndex = 292
        Me.lblQtdReceberVencidas.Text = "0"
        Me.lblQtdReceberVencidas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTRVencidas
        '
        Me.LblTRVencidas.Dock = System.Windows.Forms.DockStyle.Left
        Me.LblTRVencidas.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.LblTRVencidas.ForeColor = System.Drawing.Color.FromArgb(244, 119, 124)
        Me.LblTRVencidas.Location = New System.Drawing.Point(6, 5)
        Me.LblTRVencidas.Name = "LblTRVencidas"
        Me.LblTRVencidas.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.LblTRVencidas.Size = New System.Drawing.Size(99, 64)
        Me.LblTRVencidas.TabIndex = 291
        Me.LblTRVencidas.Text = "Vencidas"
        Me.LblTRVencidas.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblValorReceberVencidas
        '
        Me.lblValorReceberVencidas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorReceberVencidas.Font = New System.Drawing.Font("Verdana", 11.75!)
        Me.lblValorReceberVencidas.ForeColor = System.Drawing.Color.FromArgb(244, 119, 124)
        Me.lblValorReceberVencidas.Location = New System.Drawing.Point(6, 69)
        Me.lblValorReceberVencidas.Name = "lblValorReceberVencidas"
        Me.lblValorReceberVencidas.Size = New System.Drawing.Size(164, 36)
        Me.lblValorReceberVencidas.TabIndex = 294
        Me.lblValorReceberVencidas.Text = "0,00"
        Me.lblValorReceberVencidas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlCRec
        '
        Me.pnlCRec.BackColor = System.Drawing.Color.FromArgb(244, 119, 124)
        Me.pnlCRec.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlCRec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlCRec.ForeColor = System.Drawing.Color.Black
        Me.pnlCRec.Location = New System.Drawing.Point(0, 5)
        Me.pnlCRec.Name = "pnlCRec"
        Me.pnlCRec.Size = New System.Drawing.Size(6, 100)
        Me.pnlCRec.TabIndex = 286
        Me.pnlCRec.Tag = ""
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Location = New System.Drawing.Point(963, 187)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(157, 25)
        Me.Label5.TabIndex = 4717
        Me.Label5.Text = "Contas a Receber"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(1053, 322)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 4720
        Me.Label1.Text = "(deste usuário)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(1053, 486)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 4723
        Me.Label2.Text = "(deste usuário)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.lblQtdCondicional)
        Me.Panel2.Controls.Add(Me.lblValorCondicional)
        Me.Panel2.Controls.Add(Me.pnlCond)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(967, 376)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.Panel2.Size = New System.Drawing.Size(175, 110)
        Me.Panel2.TabIndex = 4722
        Me.Panel2.Tag = ""
        '
        'lblQtdCondicional
        '
        Me.lblQtdCondicional.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdCondicional.Font = New System.Drawing.Font("Verdana", 24.0!)
        Me.lblQtdCondicional.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.lblQtdCondicional.Location = New System.Drawing.Point(6, 5)
        Me.lblQtdCondicional.Name = "lblQtdCondicional"
        Me.lblQtdCondicional.Size = New System.Drawing.Size(164, 64)
        Me.lblQtdCondicional.TabIndex = 292
        Me.lblQtdCondicional.Text = "0"
        Me.lblQtdCondicional.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValorCondicional
        '
        Me.lblValorCondicional.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorCondicional.Font = New System.Drawing.Font("Verdana", 11.75!)
        Me.lblValorCondicional.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.lblValorCondicional.Location = New System.Drawing.Point(6, 69)
        Me.lblValorCondicional.Name = "lblValorCondicional"
        Me.lblValorCondicional.Size = New System.Drawing.Size(164, 36)
        Me.lblValorCondicional.TabIndex = 294
        Me.lblValorCondicional.Text = "0,00"
        Me.lblValorCondicional.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlCond
        '
        Me.pnlCond.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.pnlCond.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlCond.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlCond.ForeColor = System.Drawing.Color.Black
        Me.pnlCond.Location = New System.Drawing.Point(0, 5)
        Me.pnlCond.Name = "pnlCond"
        Me.pnlCond.Size = New System.Drawing.Size(6, 100)
        Me.pnlCond.TabIndex = 286
        Me.pnlCond.Tag = ""
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label7.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label7.Location = New System.Drawing.Point(963, 351)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 25)
        Me.Label7.TabIndex = 4721
        Me.Label7.Text = "Vendas Reserva"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'grdVendaMes
        '
        Me.grdVendaMes.AllowUserToAddRows = False
        Me.grdVendaMes.AllowUserToDeleteRows = False
        Me.grdVendaMes.AllowUserToResizeColumns = False
        Me.grdVendaMes.AllowUserToResizeRows = False
        Me.grdVendaMes.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdVendaMes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdVendaMes.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdVendaMes.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(21, 113, 190)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(242, 242, 242)
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(21, 113, 190)
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdVendaMes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grdVendaMes.ColumnHeadersHeight = 35
        Me.grdVendaMes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdVendaMes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colmesId, Me.colmesVendedor, Me.colmesParticipacao, Me.colmesMetaMes, Me.colmesVendaMes, Me.colmesVendaPerc, Me.colmesVendaFalta, Me.colmesTicket, Me.colmesItemAdicional, Me.colmesValorAdicional, Me.colmesPercAdicional})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdVendaMes.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdVendaMes.EnableHeadersVisualStyles = False
        Me.grdVendaMes.GridColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.grdVendaMes.Location = New System.Drawing.Point(35, 245)
        Me.grdVendaMes.MultiSelect = False
        Me.grdVendaMes.Name = "grdVendaMes"
        Me.grdVendaMes.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdVendaMes.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.grdVendaMes.RowHeadersVisible = False
        Me.grdVendaMes.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Gray
        Me.grdVendaMes.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.grdVendaMes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdVendaMes.RowTemplate.Height = 28
        Me.grdVendaMes.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdVendaMes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdVendaMes.ShowEditingIcon = False
        Me.grdVendaMes.Size = New System.Drawing.Size(900, 152)
        Me.grdVendaMes.TabIndex = 4724
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGray
        Me.Label6.Location = New System.Drawing.Point(964, 526)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 15)
        Me.Label6.TabIndex = 4751
        Me.Label6.Text = "Mês de fatura"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.lblTarefas)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(755, 529)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.Panel3.Size = New System.Drawing.Size(175, 50)
        Me.Panel3.TabIndex = 4719
        Me.Panel3.Tag = ""
        '
        'lblTarefas
        '
        Me.lblTarefas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTarefas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTarefas.Font = New System.Drawing.Font("Verdana", 24.0!)
        Me.lblTarefas.ForeColor = System.Drawing.Color.FromArgb(244, 119, 124)
        Me.lblTarefas.Location = New System.Drawing.Point(105, 5)
        Me.lblTarefas.Name = "lblTarefas"
        Me.lblTarefas.Size = New System.Drawing.Size(65, 40)
        Me.lblTarefas.TabIndex = 292
        Me.lblTarefas.Text = "0"
        Me.lblTarefas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(244, 119, 124)
        Me.Label4.Location = New System.Drawing.Point(6, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.Label4.Size = New System.Drawing.Size(99, 40)
        Me.Label4.TabIndex = 291
        Me.Label4.Text = "Tarefas"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(244, 119, 124)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(6, 40)
        Me.Panel4.TabIndex = 286
        Me.Panel4.Tag = ""
        '
        'colmId
        '
        Me.colmId.DataPropertyName = "IdVendedor"
        Me.colmId.HeaderText = "Id"
        Me.colmId.Name = "colmId"
        Me.colmId.ReadOnly = True
        Me.colmId.Visible = False
        '
        'colmVendedor
        '
        Me.colmVendedor.DataPropertyName = "NomeVendedor"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colmVendedor.DefaultCellStyle = DataGridViewCellStyle9
        Me.colmVendedor.HeaderText = "Vendedor"
        Me.colmVendedor.Name = "colmVendedor"
        Me.colmVendedor.ReadOnly = True
        Me.colmVendedor.Width = 180
        '
        'colmMetaDiaria
        '
        Me.colmMetaDiaria.DataPropertyName = "MetaDiaria"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.colmMetaDiaria.DefaultCellStyle = DataGridViewCellStyle10
        Me.colmMetaDiaria.HeaderText = "Meta Diária"
        Me.colmMetaDiaria.Name = "colmMetaDiaria"
        Me.colmMetaDiaria.ReadOnly = True
        '
        'colmVendaDiaria
        '
        Me.colmVendaDiaria.DataPropertyName = "TotalVendas"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.colmVendaDiaria.DefaultCellStyle = DataGridViewCellStyle11
        Me.colmVendaDiaria.HeaderText = "Realizado"
        Me.colmVendaDiaria.Name = "colmVendaDiaria"
        Me.colmVendaDiaria.ReadOnly = True
        Me.colmVendaDiaria.Width = 110
        '
        'colmVendaFalta
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.colmVendaFalta.DefaultCellStyle = DataGridViewCellStyle12
        Me.colmVendaFalta.HeaderText = "Falta Vender"
        Me.colmVendaFalta.Name = "colmVendaFalta"
        Me.colmVendaFalta.ReadOnly = True
        Me.colmVendaFalta.Width = 110
        '
        'colmTicket
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.colmTicket.DefaultCellStyle = DataGridViewCellStyle13
        Me.colmTicket.HeaderText = "Ticket Méd."
        Me.colmTicket.Name = "colmTicket"
        Me.colmTicket.ReadOnly = True
        Me.colmTicket.Width = 90
        '
        'colmItemAdicional
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.colmItemAdicional.DefaultCellStyle = DataGridViewCellStyle14
        Me.colmItemAdicional.HeaderText = "Item Ad."
        Me.colmItemAdicional.Name = "colmItemAdicional"
        Me.colmItemAdicional.ReadOnly = True
        Me.colmItemAdicional.Width = 50
        '
        'colmValorAdicional
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.colmValorAdicional.DefaultCellStyle = DataGridViewCellStyle15
        Me.colmValorAdicional.HeaderText = "Valor Adicional"
        Me.colmValorAdicional.Name = "colmValorAdicional"
        Me.colmValorAdicional.ReadOnly = True
        Me.colmValorAdicional.Width = 110
        '
        'colmPercAdicional
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colmPercAdicional.DefaultCellStyle = DataGridViewCellStyle16
        Me.colmPercAdicional.HeaderText = "% Adicional"
        Me.colmPercAdicional.Name = "colmPercAdicional"
        Me.colmPercAdicional.ReadOnly = True
        '
        'dtFatDataInicio
        '
        Me.dtFatDataInicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtFatDataInicio.BorderColor = System.Drawing.Color.PaleVioletRed
        Me.dtFatDataInicio.BorderSize = 0
        Me.dtFatDataInicio.CustomFormat = "MMMM / yyyy"
        Me.dtFatDataInicio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.dtFatDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtFatDataInicio.Location = New System.Drawing.Point(967, 544)
        Me.dtFatDataInicio.MinimumSize = New System.Drawing.Size(4, 35)
        Me.dtFatDataInicio.Name = "dtFatDataInicio"
        Me.dtFatDataInicio.Size = New System.Drawing.Size(133, 35)
        Me.dtFatDataInicio.SkinColor = System.Drawing.Color.FromArgb(11, 131, 176)
        Me.dtFatDataInicio.TabIndex = 4752
        Me.dtFatDataInicio.TextColor = System.Drawing.Color.White
        '
        'btnVender
        '
        Me.btnVender.BackColor = System.Drawing.Color.FromArgb(22, 112, 201)
        Me.btnVender.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(16, 99, 172)
        Me.btnVender.FlatAppearance.BorderSize = 0
        Me.btnVender.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(16, 99, 172)
        Me.btnVender.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(53, 137, 206)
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
        Me.btnVender.PN_Style = Nothing
        Me.btnVender.Rotation = 0R
        Me.btnVender.Size = New System.Drawing.Size(132, 38)
        Me.btnVender.TabIndex = 4716
        Me.btnVender.Text = "Vender..."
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
        Me.btnAtualizar.IconColor = System.Drawing.Color.FromArgb(22, 112, 201)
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
        Me.btnAtualizar.PN_IconColorHover = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.btnAtualizar.PN_IsCheck = False
        Me.btnAtualizar.PN_Style = Nothing
        Me.btnAtualizar.Rotation = 0R
        Me.btnAtualizar.Size = New System.Drawing.Size(42, 42)
        Me.btnAtualizar.TabIndex = 4575
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'colmesId
        '
        Me.colmesId.DataPropertyName = "IdVendedor"
        Me.colmesId.HeaderText = "Id"
        Me.colmesId.Name = "colmesId"
        Me.colmesId.ReadOnly = True
        Me.colmesId.Visible = False
        '
        'colmesVendedor
        '
        Me.colmesVendedor.DataPropertyName = "NomeVendedor"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colmesVendedor.DefaultCellStyle = DataGridViewCellStyle17
        Me.colmesVendedor.HeaderText = "Vendedor"
        Me.colmesVendedor.Name = "colmesVendedor"
        Me.colmesVendedor.ReadOnly = True
        Me.colmesVendedor.Width = 160
        '
        'colmesParticipacao
        '
        Me.colmesParticipacao.DataPropertyName = "Participacao"
        Me.colmesParticipacao.HeaderText = "Participacao"
        Me.colmesParticipacao.Name = "colmesParticipacao"
        Me.colmesParticipacao.ReadOnly = True
        Me.colmesParticipacao.Visible = False
        '
        'colmesMetaMes
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.colmesMetaMes.DefaultCellStyle = DataGridViewCellStyle18
        Me.colmesMetaMes.HeaderText = "Meta Mensal"
        Me.colmesMetaMes.Name = "colmesMetaMes"
        Me.colmesMetaMes.ReadOnly = True
        Me.colmesMetaMes.Width = 120
        '
        'colmesVendaMes
        '
        Me.colmesVendaMes.DataPropertyName = "TotalVendas"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.colmesVendaMes.DefaultCellStyle = DataGridViewCellStyle19
        Me.colmesVendaMes.HeaderText = "Realizado"
        Me.colmesVendaMes.Name = "colmesVendaMes"
        Me.colmesVendaMes.ReadOnly = True
        Me.colmesVendaMes.Width = 110
        '
        'colmesVendaPerc
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colmesVendaPerc.DefaultCellStyle = DataGridViewCellStyle20
        Me.colmesVendaPerc.HeaderText = "% Real."
        Me.colmesVendaPerc.Name = "colmesVendaPerc"
        Me.colmesVendaPerc.ReadOnly = True
        Me.colmesVendaPerc.Width = 80
        '
        'colmesVendaFalta
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.colmesVendaFalta.DefaultCellStyle = DataGridViewCellStyle21
        Me.colmesVendaFalta.HeaderText = "Falta Vender"
        Me.colmesVendaFalta.Name = "colmesVendaFalta"
        Me.colmesVendaFalta.ReadOnly = True
        Me.colmesVendaFalta.Width = 110
        '
        'colmesTicket
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        Me.colmesTicket.DefaultCellStyle = DataGridViewCellStyle22
        Me.colmesTicket.HeaderText = "Ticket Méd."
        Me.colmesTicket.Name = "colmesTicket"
        Me.colmesTicket.ReadOnly = True
        Me.colmesTicket.Width = 90
        '
        'colmesItemAdicional
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.colmesItemAdicional.DefaultCellStyle = DataGridViewCellStyle23
        Me.colmesItemAdicional.HeaderText = "Item Ad."
        Me.colmesItemAdicional.Name = "colmesItemAdicional"
        Me.colmesItemAdicional.ReadOnly = True
        Me.colmesItemAdicional.Width = 50
        '
        'colmesValorAdicional
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.colmesValorAdicional.DefaultCellStyle = DataGridViewCellStyle24
        Me.colmesValorAdicional.HeaderText = "Valor Adic."
        Me.colmesValorAdicional.Name = "colmesValorAdicional"
        Me.colmesValorAdicional.ReadOnly = True
        '
        'colmesPercAdicional
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colmesPercAdicional.DefaultCellStyle = DataGridViewCellStyle25
        Me.colmesPercAdicional.HeaderText = "% Adic."
        Me.colmesPercAdicional.Name = "colmesPercAdicional"
        Me.colmesPercAdicional.ReadOnly = True
        Me.colmesPercAdicional.Width = 80
        '
        'fBodyVendas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1183, 656)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.dtFatDataInicio)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.grdVendaMes)
        Me.Controls.Add(Me.btnVender)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.grdVendaDiario)
        Me.Controls.Add(Me.btnMeuDia)
        Me.Controls.Add(Me.btnAtualizar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fBodyVendas"
        Me.ShowInTaskbar = False
        CType(Me.grdVendaDiario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.grdVendaMes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnMeuDia As FontAwesome.Sharp.IconButton
    Friend WithEvents btnAtualizar As PN_BtnFA
    Friend WithEvents grdVendaDiario As DataGridView
    Friend WithEvents Label9 As Label
    Friend WithEvents btnVender As PN_BtnFA
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblQtdReceberVencidas As Label
    Friend WithEvents LblTRVencidas As Label
    Friend WithEvents lblValorReceberVencidas As Label
    Friend WithEvents pnlCRec As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblQtdCondicional As System.Windows.Forms.Label
    Friend WithEvents lblValorCondicional As System.Windows.Forms.Label
    Friend WithEvents pnlCond As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents grdVendaMes As System.Windows.Forms.DataGridView
    Friend WithEvents dtFatDataInicio As CustomControls.RJControls.RJDatePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblTarefas As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents colmId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmVendedor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmMetaDiaria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmVendaDiaria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmVendaFalta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmTicket As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmItemAdicional As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmValorAdicional As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmPercAdicional As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesVendedor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesParticipacao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesMetaMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesVendaMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesVendaPerc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesVendaFalta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesTicket As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesItemAdicional As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesValorAdicional As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmesPercAdicional As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
