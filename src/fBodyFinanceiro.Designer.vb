<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fBodyFinanceiro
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
        Me.pnlProximoMes = New System.Windows.Forms.Panel()
        Me.lblValorPendenteProximoMes = New System.Windows.Forms.Label()
        Me.LblTPMes = New System.Windows.Forms.Label()
        Me.pnlEsteMes = New System.Windows.Forms.Panel()
        Me.lblValorPendenteEsteMes = New System.Windows.Forms.Label()
        Me.lblValorPagoEsteMes = New System.Windows.Forms.Label()
        Me.LblTEMes = New System.Windows.Forms.Label()
        Me.pnlEstaSemana = New System.Windows.Forms.Panel()
        Me.lblValorPendenteEstaSemana = New System.Windows.Forms.Label()
        Me.lblValorPagoEstaSemana = New System.Windows.Forms.Label()
        Me.LblTSemana = New System.Windows.Forms.Label()
        Me.pnlInadimplentes = New System.Windows.Forms.Panel()
        Me.lblValorReceberInadimplentes = New System.Windows.Forms.Label()
        Me.LblTInadPerd = New System.Windows.Forms.Label()
        Me.lblValorReceberPerdido = New System.Windows.Forms.Label()
        Me.pnlAtrasadas = New System.Windows.Forms.Panel()
        Me.lblValorReceberAtrasadas = New System.Windows.Forms.Label()
        Me.LblTAtrasad = New System.Windows.Forms.Label()
        Me.pnlPagarAVencer = New System.Windows.Forms.Panel()
        Me.lblQtdPagarAVencer = New System.Windows.Forms.Label()
        Me.LblTPAVencer = New System.Windows.Forms.Label()
        Me.lblValorPagarAVencer = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.pnlReceberAVencer = New System.Windows.Forms.Panel()
        Me.lblQtdReceberAVencer = New System.Windows.Forms.Label()
        Me.LblTRAVencer = New System.Windows.Forms.Label()
        Me.lblReceberAVencer = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlPagarVencidas = New System.Windows.Forms.Panel()
        Me.lblQtdPagarVencidas = New System.Windows.Forms.Label()
        Me.LblTPVencidas = New System.Windows.Forms.Label()
        Me.lblValorPagarVencidas = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblQtdReceberVencidas = New System.Windows.Forms.Label()
        Me.LblTRVencidas = New System.Windows.Forms.Label()
        Me.lblValorReceberVencidas = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblMesAno = New System.Windows.Forms.Label()
        Me.pnlDespesas = New System.Windows.Forms.Panel()
        Me.lblValorDespesas = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.pnlReceitas = New System.Windows.Forms.Panel()
        Me.lblValorReceitas = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnMeuDia = New FontAwesome.Sharp.IconButton()
        Me.btnAtualizar = New PN_BtnFA()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblValorPendenteHoje = New System.Windows.Forms.Label()
        Me.lblValorPagoHoje = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lblQtdCondicional = New System.Windows.Forms.Label()
        Me.lblValorCondicional = New System.Windows.Forms.Label()
        Me.pnlCond = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblQtdReceberVendas = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblValorReceberVendas = New System.Windows.Forms.Label()
        Me.pnlCRec = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pnlProximoMes.SuspendLayout()
        Me.pnlEsteMes.SuspendLayout()
        Me.pnlEstaSemana.SuspendLayout()
        Me.pnlInadimplentes.SuspendLayout()
        Me.pnlAtrasadas.SuspendLayout()
        Me.pnlPagarAVencer.SuspendLayout()
        Me.pnlReceberAVencer.SuspendLayout()
        Me.pnlPagarVencidas.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlDespesas.SuspendLayout()
        Me.pnlReceitas.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlProximoMes
        '
        Me.pnlProximoMes.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlProximoMes.BackColor = System.Drawing.Color.White
        Me.pnlProximoMes.Controls.Add(Me.lblValorPendenteProximoMes)
        Me.pnlProximoMes.Controls.Add(Me.LblTPMes)
        Me.pnlProximoMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlProximoMes.ForeColor = System.Drawing.Color.Black
        Me.pnlProximoMes.Location = New System.Drawing.Point(765, 417)
        Me.pnlProximoMes.Name = "pnlProximoMes"
        Me.pnlProximoMes.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlProximoMes.Size = New System.Drawing.Size(151, 110)
        Me.pnlProximoMes.TabIndex = 4570
        Me.pnlProximoMes.Tag = ""
        Me.pnlProximoMes.Visible = False
        '
        'lblValorPendenteProximoMes
        '
        Me.lblValorPendenteProximoMes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorPendenteProximoMes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorPendenteProximoMes.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorPendenteProximoMes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.lblValorPendenteProximoMes.Location = New System.Drawing.Point(5, 24)
        Me.lblValorPendenteProximoMes.Name = "lblValorPendenteProximoMes"
        Me.lblValorPendenteProximoMes.Size = New System.Drawing.Size(141, 81)
        Me.lblValorPendenteProximoMes.TabIndex = 292
        Me.lblValorPendenteProximoMes.Text = "0,00"
        Me.lblValorPendenteProximoMes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTPMes
        '
        Me.LblTPMes.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblTPMes.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTPMes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.LblTPMes.Location = New System.Drawing.Point(5, 5)
        Me.LblTPMes.Name = "LblTPMes"
        Me.LblTPMes.Size = New System.Drawing.Size(141, 19)
        Me.LblTPMes.TabIndex = 291
        Me.LblTPMes.Text = "Próximo mês"
        Me.LblTPMes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlEsteMes
        '
        Me.pnlEsteMes.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlEsteMes.BackColor = System.Drawing.Color.White
        Me.pnlEsteMes.Controls.Add(Me.lblValorPendenteEsteMes)
        Me.pnlEsteMes.Controls.Add(Me.lblValorPagoEsteMes)
        Me.pnlEsteMes.Controls.Add(Me.LblTEMes)
        Me.pnlEsteMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlEsteMes.ForeColor = System.Drawing.Color.Black
        Me.pnlEsteMes.Location = New System.Drawing.Point(941, 246)
        Me.pnlEsteMes.Name = "pnlEsteMes"
        Me.pnlEsteMes.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlEsteMes.Size = New System.Drawing.Size(151, 110)
        Me.pnlEsteMes.TabIndex = 4571
        Me.pnlEsteMes.Tag = ""
        '
        'lblValorPendenteEsteMes
        '
        Me.lblValorPendenteEsteMes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorPendenteEsteMes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorPendenteEsteMes.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorPendenteEsteMes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.lblValorPendenteEsteMes.Location = New System.Drawing.Point(5, 24)
        Me.lblValorPendenteEsteMes.Name = "lblValorPendenteEsteMes"
        Me.lblValorPendenteEsteMes.Size = New System.Drawing.Size(141, 49)
        Me.lblValorPendenteEsteMes.TabIndex = 293
        Me.lblValorPendenteEsteMes.Text = "0,00"
        Me.lblValorPendenteEsteMes.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblValorPagoEsteMes
        '
        Me.lblValorPagoEsteMes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorPagoEsteMes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorPagoEsteMes.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorPagoEsteMes.ForeColor = System.Drawing.Color.LightSlateGray
        Me.lblValorPagoEsteMes.Location = New System.Drawing.Point(5, 73)
        Me.lblValorPagoEsteMes.Name = "lblValorPagoEsteMes"
        Me.lblValorPagoEsteMes.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.lblValorPagoEsteMes.Size = New System.Drawing.Size(141, 32)
        Me.lblValorPagoEsteMes.TabIndex = 292
        Me.lblValorPagoEsteMes.Text = "0,00"
        Me.lblValorPagoEsteMes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTEMes
        '
        Me.LblTEMes.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblTEMes.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTEMes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.LblTEMes.Location = New System.Drawing.Point(5, 5)
        Me.LblTEMes.Name = "LblTEMes"
        Me.LblTEMes.Size = New System.Drawing.Size(141, 19)
        Me.LblTEMes.TabIndex = 291
        Me.LblTEMes.Text = "Este mês"
        Me.LblTEMes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlEstaSemana
        '
        Me.pnlEstaSemana.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlEstaSemana.BackColor = System.Drawing.Color.White
        Me.pnlEstaSemana.Controls.Add(Me.lblValorPendenteEstaSemana)
        Me.pnlEstaSemana.Controls.Add(Me.lblValorPagoEstaSemana)
        Me.pnlEstaSemana.Controls.Add(Me.LblTSemana)
        Me.pnlEstaSemana.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlEstaSemana.ForeColor = System.Drawing.Color.Black
        Me.pnlEstaSemana.Location = New System.Drawing.Point(772, 246)
        Me.pnlEstaSemana.Name = "pnlEstaSemana"
        Me.pnlEstaSemana.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlEstaSemana.Size = New System.Drawing.Size(151, 110)
        Me.pnlEstaSemana.TabIndex = 4569
        Me.pnlEstaSemana.Tag = ""
        '
        'lblValorPendenteEstaSemana
        '
        Me.lblValorPendenteEstaSemana.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorPendenteEstaSemana.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorPendenteEstaSemana.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorPendenteEstaSemana.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.lblValorPendenteEstaSemana.Location = New System.Drawing.Point(5, 24)
        Me.lblValorPendenteEstaSemana.Name = "lblValorPendenteEstaSemana"
        Me.lblValorPendenteEstaSemana.Size = New System.Drawing.Size(141, 49)
        Me.lblValorPendenteEstaSemana.TabIndex = 293
        Me.lblValorPendenteEstaSemana.Text = "0,00"
        Me.lblValorPendenteEstaSemana.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblValorPagoEstaSemana
        '
        Me.lblValorPagoEstaSemana.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorPagoEstaSemana.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorPagoEstaSemana.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorPagoEstaSemana.ForeColor = System.Drawing.Color.LightSlateGray
        Me.lblValorPagoEstaSemana.Location = New System.Drawing.Point(5, 73)
        Me.lblValorPagoEstaSemana.Name = "lblValorPagoEstaSemana"
        Me.lblValorPagoEstaSemana.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.lblValorPagoEstaSemana.Size = New System.Drawing.Size(141, 32)
        Me.lblValorPagoEstaSemana.TabIndex = 292
        Me.lblValorPagoEstaSemana.Text = "0,00"
        Me.lblValorPagoEstaSemana.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTSemana
        '
        Me.LblTSemana.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblTSemana.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTSemana.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.LblTSemana.Location = New System.Drawing.Point(5, 5)
        Me.LblTSemana.Name = "LblTSemana"
        Me.LblTSemana.Size = New System.Drawing.Size(141, 19)
        Me.LblTSemana.TabIndex = 291
        Me.LblTSemana.Text = "Esta semana"
        Me.LblTSemana.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlInadimplentes
        '
        Me.pnlInadimplentes.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlInadimplentes.BackColor = System.Drawing.Color.White
        Me.pnlInadimplentes.Controls.Add(Me.lblValorReceberInadimplentes)
        Me.pnlInadimplentes.Controls.Add(Me.LblTInadPerd)
        Me.pnlInadimplentes.Controls.Add(Me.lblValorReceberPerdido)
        Me.pnlInadimplentes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlInadimplentes.ForeColor = System.Drawing.Color.Black
        Me.pnlInadimplentes.Location = New System.Drawing.Point(55, 246)
        Me.pnlInadimplentes.Name = "pnlInadimplentes"
        Me.pnlInadimplentes.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlInadimplentes.Size = New System.Drawing.Size(238, 110)
        Me.pnlInadimplentes.TabIndex = 4566
        Me.pnlInadimplentes.Tag = ""
        '
        'lblValorReceberInadimplentes
        '
        Me.lblValorReceberInadimplentes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorReceberInadimplentes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorReceberInadimplentes.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorReceberInadimplentes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblValorReceberInadimplentes.Location = New System.Drawing.Point(5, 24)
        Me.lblValorReceberInadimplentes.Name = "lblValorReceberInadimplentes"
        Me.lblValorReceberInadimplentes.Size = New System.Drawing.Size(228, 45)
        Me.lblValorReceberInadimplentes.TabIndex = 4569
        Me.lblValorReceberInadimplentes.Text = "0,00"
        Me.lblValorReceberInadimplentes.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LblTInadPerd
        '
        Me.LblTInadPerd.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblTInadPerd.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTInadPerd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.LblTInadPerd.Location = New System.Drawing.Point(5, 5)
        Me.LblTInadPerd.Name = "LblTInadPerd"
        Me.LblTInadPerd.Size = New System.Drawing.Size(228, 19)
        Me.LblTInadPerd.TabIndex = 291
        Me.LblTInadPerd.Text = "Inadimplentes / Perdidos"
        Me.LblTInadPerd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValorReceberPerdido
        '
        Me.lblValorReceberPerdido.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorReceberPerdido.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorReceberPerdido.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorReceberPerdido.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblValorReceberPerdido.Location = New System.Drawing.Point(5, 69)
        Me.lblValorReceberPerdido.Name = "lblValorReceberPerdido"
        Me.lblValorReceberPerdido.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.lblValorReceberPerdido.Size = New System.Drawing.Size(228, 36)
        Me.lblValorReceberPerdido.TabIndex = 4568
        Me.lblValorReceberPerdido.Text = "0,00"
        Me.lblValorReceberPerdido.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlAtrasadas
        '
        Me.pnlAtrasadas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlAtrasadas.BackColor = System.Drawing.Color.White
        Me.pnlAtrasadas.Controls.Add(Me.lblValorReceberAtrasadas)
        Me.pnlAtrasadas.Controls.Add(Me.LblTAtrasad)
        Me.pnlAtrasadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAtrasadas.ForeColor = System.Drawing.Color.Black
        Me.pnlAtrasadas.Location = New System.Drawing.Point(310, 246)
        Me.pnlAtrasadas.Name = "pnlAtrasadas"
        Me.pnlAtrasadas.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlAtrasadas.Size = New System.Drawing.Size(238, 110)
        Me.pnlAtrasadas.TabIndex = 4564
        Me.pnlAtrasadas.Tag = ""
        '
        'lblValorReceberAtrasadas
        '
        Me.lblValorReceberAtrasadas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorReceberAtrasadas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorReceberAtrasadas.Font = New System.Drawing.Font("Verdana", 18.0!)
        Me.lblValorReceberAtrasadas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblValorReceberAtrasadas.Location = New System.Drawing.Point(5, 24)
        Me.lblValorReceberAtrasadas.Name = "lblValorReceberAtrasadas"
        Me.lblValorReceberAtrasadas.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.lblValorReceberAtrasadas.Size = New System.Drawing.Size(228, 81)
        Me.lblValorReceberAtrasadas.TabIndex = 294
        Me.lblValorReceberAtrasadas.Text = "0,00"
        Me.lblValorReceberAtrasadas.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LblTAtrasad
        '
        Me.LblTAtrasad.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblTAtrasad.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTAtrasad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.LblTAtrasad.Location = New System.Drawing.Point(5, 5)
        Me.LblTAtrasad.Name = "LblTAtrasad"
        Me.LblTAtrasad.Size = New System.Drawing.Size(228, 19)
        Me.LblTAtrasad.TabIndex = 293
        Me.LblTAtrasad.Text = "Atrasadas"
        Me.LblTAtrasad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPagarAVencer
        '
        Me.pnlPagarAVencer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlPagarAVencer.BackColor = System.Drawing.Color.White
        Me.pnlPagarAVencer.Controls.Add(Me.lblQtdPagarAVencer)
        Me.pnlPagarAVencer.Controls.Add(Me.LblTPAVencer)
        Me.pnlPagarAVencer.Controls.Add(Me.lblValorPagarAVencer)
        Me.pnlPagarAVencer.Controls.Add(Me.Panel10)
        Me.pnlPagarAVencer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlPagarAVencer.ForeColor = System.Drawing.Color.Black
        Me.pnlPagarAVencer.Location = New System.Drawing.Point(854, 117)
        Me.pnlPagarAVencer.Name = "pnlPagarAVencer"
        Me.pnlPagarAVencer.Padding = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.pnlPagarAVencer.Size = New System.Drawing.Size(238, 110)
        Me.pnlPagarAVencer.TabIndex = 4568
        Me.pnlPagarAVencer.Tag = ""
        '
        'lblQtdPagarAVencer
        '
        Me.lblQtdPagarAVencer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdPagarAVencer.Font = New System.Drawing.Font("Verdana", 24.0!)
        Me.lblQtdPagarAVencer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.lblQtdPagarAVencer.Location = New System.Drawing.Point(105, 5)
        Me.lblQtdPagarAVencer.Name = "lblQtdPagarAVencer"
        Me.lblQtdPagarAVencer.Size = New System.Drawing.Size(128, 64)
        Me.lblQtdPagarAVencer.TabIndex = 292
        Me.lblQtdPagarAVencer.Text = "0"
        Me.lblQtdPagarAVencer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTPAVencer
        '
        Me.LblTPAVencer.Dock = System.Windows.Forms.DockStyle.Left
        Me.LblTPAVencer.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.LblTPAVencer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.LblTPAVencer.Location = New System.Drawing.Point(6, 5)
        Me.LblTPAVencer.Name = "LblTPAVencer"
        Me.LblTPAVencer.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.LblTPAVencer.Size = New System.Drawing.Size(99, 64)
        Me.LblTPAVencer.TabIndex = 291
        Me.LblTPAVencer.Text = "A vencer"
        Me.LblTPAVencer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblValorPagarAVencer
        '
        Me.lblValorPagarAVencer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorPagarAVencer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorPagarAVencer.Font = New System.Drawing.Font("Verdana", 11.75!)
        Me.lblValorPagarAVencer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.lblValorPagarAVencer.Location = New System.Drawing.Point(6, 69)
        Me.lblValorPagarAVencer.Name = "lblValorPagarAVencer"
        Me.lblValorPagarAVencer.Size = New System.Drawing.Size(227, 36)
        Me.lblValorPagarAVencer.TabIndex = 294
        Me.lblValorPagarAVencer.Text = "0,00"
        Me.lblValorPagarAVencer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel10.ForeColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(0, 5)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(6, 100)
        Me.Panel10.TabIndex = 286
        Me.Panel10.Tag = ""
        '
        'pnlReceberAVencer
        '
        Me.pnlReceberAVencer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlReceberAVencer.BackColor = System.Drawing.Color.White
        Me.pnlReceberAVencer.Controls.Add(Me.lblQtdReceberAVencer)
        Me.pnlReceberAVencer.Controls.Add(Me.LblTRAVencer)
        Me.pnlReceberAVencer.Controls.Add(Me.lblReceberAVencer)
        Me.pnlReceberAVencer.Controls.Add(Me.Panel2)
        Me.pnlReceberAVencer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlReceberAVencer.ForeColor = System.Drawing.Color.Black
        Me.pnlReceberAVencer.Location = New System.Drawing.Point(310, 117)
        Me.pnlReceberAVencer.Name = "pnlReceberAVencer"
        Me.pnlReceberAVencer.Padding = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.pnlReceberAVencer.Size = New System.Drawing.Size(238, 110)
        Me.pnlReceberAVencer.TabIndex = 4565
        Me.pnlReceberAVencer.Tag = ""
        '
        'lblQtdReceberAVencer
        '
        Me.lblQtdReceberAVencer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdReceberAVencer.Font = New System.Drawing.Font("Verdana", 24.0!)
        Me.lblQtdReceberAVencer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.lblQtdReceberAVencer.Location = New System.Drawing.Point(105, 5)
        Me.lblQtdReceberAVencer.Name = "lblQtdReceberAVencer"
        Me.lblQtdReceberAVencer.Size = New System.Drawing.Size(128, 64)
        Me.lblQtdReceberAVencer.TabIndex = 292
        Me.lblQtdReceberAVencer.Text = "0"
        Me.lblQtdReceberAVencer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTRAVencer
        '
        Me.LblTRAVencer.Dock = System.Windows.Forms.DockStyle.Left
        Me.LblTRAVencer.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.LblTRAVencer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.LblTRAVencer.Location = New System.Drawing.Point(6, 5)
        Me.LblTRAVencer.Name = "LblTRAVencer"
        Me.LblTRAVencer.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.LblTRAVencer.Size = New System.Drawing.Size(99, 64)
        Me.LblTRAVencer.TabIndex = 291
        Me.LblTRAVencer.Text = "A vencer"
        Me.LblTRAVencer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblReceberAVencer
        '
        Me.lblReceberAVencer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReceberAVencer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblReceberAVencer.Font = New System.Drawing.Font("Verdana", 11.75!)
        Me.lblReceberAVencer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.lblReceberAVencer.Location = New System.Drawing.Point(6, 69)
        Me.lblReceberAVencer.Name = "lblReceberAVencer"
        Me.lblReceberAVencer.Size = New System.Drawing.Size(227, 36)
        Me.lblReceberAVencer.TabIndex = 294
        Me.lblReceberAVencer.Text = "0,00"
        Me.lblReceberAVencer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(0, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(6, 100)
        Me.Panel2.TabIndex = 286
        Me.Panel2.Tag = ""
        '
        'pnlPagarVencidas
        '
        Me.pnlPagarVencidas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlPagarVencidas.BackColor = System.Drawing.Color.White
        Me.pnlPagarVencidas.Controls.Add(Me.lblQtdPagarVencidas)
        Me.pnlPagarVencidas.Controls.Add(Me.LblTPVencidas)
        Me.pnlPagarVencidas.Controls.Add(Me.lblValorPagarVencidas)
        Me.pnlPagarVencidas.Controls.Add(Me.Panel12)
        Me.pnlPagarVencidas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlPagarVencidas.ForeColor = System.Drawing.Color.Black
        Me.pnlPagarVencidas.Location = New System.Drawing.Point(601, 117)
        Me.pnlPagarVencidas.Name = "pnlPagarVencidas"
        Me.pnlPagarVencidas.Padding = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.pnlPagarVencidas.Size = New System.Drawing.Size(238, 110)
        Me.pnlPagarVencidas.TabIndex = 4567
        Me.pnlPagarVencidas.Tag = ""
        '
        'lblQtdPagarVencidas
        '
        Me.lblQtdPagarVencidas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdPagarVencidas.Font = New System.Drawing.Font("Verdana", 24.0!)
        Me.lblQtdPagarVencidas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblQtdPagarVencidas.Location = New System.Drawing.Point(105, 5)
        Me.lblQtdPagarVencidas.Name = "lblQtdPagarVencidas"
        Me.lblQtdPagarVencidas.Size = New System.Drawing.Size(128, 64)
        Me.lblQtdPagarVencidas.TabIndex = 292
        Me.lblQtdPagarVencidas.Text = "0"
        Me.lblQtdPagarVencidas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTPVencidas
        '
        Me.LblTPVencidas.Dock = System.Windows.Forms.DockStyle.Left
        Me.LblTPVencidas.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.LblTPVencidas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.LblTPVencidas.Location = New System.Drawing.Point(6, 5)
        Me.LblTPVencidas.Name = "LblTPVencidas"
        Me.LblTPVencidas.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.LblTPVencidas.Size = New System.Drawing.Size(99, 64)
        Me.LblTPVencidas.TabIndex = 291
        Me.LblTPVencidas.Text = "Vencidas"
        Me.LblTPVencidas.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblValorPagarVencidas
        '
        Me.lblValorPagarVencidas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorPagarVencidas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorPagarVencidas.Font = New System.Drawing.Font("Verdana", 11.75!)
        Me.lblValorPagarVencidas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblValorPagarVencidas.Location = New System.Drawing.Point(6, 69)
        Me.lblValorPagarVencidas.Name = "lblValorPagarVencidas"
        Me.lblValorPagarVencidas.Size = New System.Drawing.Size(227, 36)
        Me.lblValorPagarVencidas.TabIndex = 294
        Me.lblValorPagarVencidas.Text = "0,00"
        Me.lblValorPagarVencidas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Panel12.Controls.Add(Me.Panel5)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel12.ForeColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(0, 5)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(6, 100)
        Me.Panel12.TabIndex = 286
        Me.Panel12.Tag = ""
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(6, 100)
        Me.Panel5.TabIndex = 287
        Me.Panel5.Tag = ""
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblQtdReceberVencidas)
        Me.Panel1.Controls.Add(Me.LblTRVencidas)
        Me.Panel1.Controls.Add(Me.lblValorReceberVencidas)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(55, 117)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.Panel1.Size = New System.Drawing.Size(238, 110)
        Me.Panel1.TabIndex = 4563
        Me.Panel1.Tag = ""
        '
        'lblQtdReceberVencidas
        '
        Me.lblQtdReceberVencidas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdReceberVencidas.Font = New System.Drawing.Font("Verdana", 24.0!)
        Me.lblQtdReceberVencidas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblQtdReceberVencidas.Location = New System.Drawing.Point(105, 5)
        Me.lblQtdReceberVencidas.Name = "lblQtdReceberVencidas"
        Me.lblQtdReceberVencidas.Size = New System.Drawing.Size(128, 64)
        Me.lblQtdReceberVencidas.TabIndex = 292
        Me.lblQtdReceberVencidas.Text = "0"
        Me.lblQtdReceberVencidas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTRVencidas
        '
        Me.LblTRVencidas.Dock = System.Windows.Forms.DockStyle.Left
        Me.LblTRVencidas.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.LblTRVencidas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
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
        Me.lblValorReceberVencidas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorReceberVencidas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorReceberVencidas.Font = New System.Drawing.Font("Verdana", 11.75!)
        Me.lblValorReceberVencidas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblValorReceberVencidas.Location = New System.Drawing.Point(6, 69)
        Me.lblValorReceberVencidas.Name = "lblValorReceberVencidas"
        Me.lblValorReceberVencidas.Size = New System.Drawing.Size(227, 36)
        Me.lblValorReceberVencidas.TabIndex = 294
        Me.lblValorReceberVencidas.Text = "0,00"
        Me.lblValorReceberVencidas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(0, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(6, 100)
        Me.Panel3.TabIndex = 286
        Me.Panel3.Tag = ""
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Firebrick
        Me.Label4.Location = New System.Drawing.Point(605, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 20)
        Me.Label4.TabIndex = 4562
        Me.Label4.Text = "Contas a pagar"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Location = New System.Drawing.Point(51, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.TabIndex = 4561
        Me.Label5.Text = "Contas a receber"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblMesAno
        '
        Me.lblMesAno.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMesAno.Font = New System.Drawing.Font("Verdana", 8.999999!)
        Me.lblMesAno.ForeColor = System.Drawing.Color.Black
        Me.lblMesAno.Location = New System.Drawing.Point(-57, 303)
        Me.lblMesAno.Name = "lblMesAno"
        Me.lblMesAno.Size = New System.Drawing.Size(161, 18)
        Me.lblMesAno.TabIndex = 4574
        Me.lblMesAno.Text = "Maio / 2019"
        Me.lblMesAno.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblMesAno.Visible = False
        '
        'pnlDespesas
        '
        Me.pnlDespesas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDespesas.BackColor = System.Drawing.Color.White
        Me.pnlDespesas.Controls.Add(Me.lblValorDespesas)
        Me.pnlDespesas.Controls.Add(Me.Label28)
        Me.pnlDespesas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDespesas.ForeColor = System.Drawing.Color.Black
        Me.pnlDespesas.Location = New System.Drawing.Point(-54, 398)
        Me.pnlDespesas.Name = "pnlDespesas"
        Me.pnlDespesas.Size = New System.Drawing.Size(146, 75)
        Me.pnlDespesas.TabIndex = 4573
        Me.pnlDespesas.Tag = ""
        Me.pnlDespesas.Visible = False
        '
        'lblValorDespesas
        '
        Me.lblValorDespesas.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorDespesas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblValorDespesas.Location = New System.Drawing.Point(30, 31)
        Me.lblValorDespesas.Name = "lblValorDespesas"
        Me.lblValorDespesas.Size = New System.Drawing.Size(115, 23)
        Me.lblValorDespesas.TabIndex = 293
        Me.lblValorDespesas.Text = "0,00"
        Me.lblValorDespesas.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.999999!)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(34, 1)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(110, 19)
        Me.Label28.TabIndex = 291
        Me.Label28.Text = "Despesas"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlReceitas
        '
        Me.pnlReceitas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlReceitas.BackColor = System.Drawing.Color.White
        Me.pnlReceitas.Controls.Add(Me.lblValorReceitas)
        Me.pnlReceitas.Controls.Add(Me.Label25)
        Me.pnlReceitas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlReceitas.ForeColor = System.Drawing.Color.Black
        Me.pnlReceitas.Location = New System.Drawing.Point(-54, 324)
        Me.pnlReceitas.Name = "pnlReceitas"
        Me.pnlReceitas.Size = New System.Drawing.Size(146, 75)
        Me.pnlReceitas.TabIndex = 4572
        Me.pnlReceitas.Tag = ""
        Me.pnlReceitas.Visible = False
        '
        'lblValorReceitas
        '
        Me.lblValorReceitas.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorReceitas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.lblValorReceitas.Location = New System.Drawing.Point(30, 36)
        Me.lblValorReceitas.Name = "lblValorReceitas"
        Me.lblValorReceitas.Size = New System.Drawing.Size(115, 23)
        Me.lblValorReceitas.TabIndex = 293
        Me.lblValorReceitas.Text = "0,00"
        Me.lblValorReceitas.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.999999!)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(34, 1)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(110, 19)
        Me.Label25.TabIndex = 291
        Me.Label25.Text = "Receitas"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblMesAno)
        Me.Panel4.Controls.Add(Me.pnlReceitas)
        Me.Panel4.Controls.Add(Me.pnlDespesas)
        Me.Panel4.Location = New System.Drawing.Point(12, 526)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(31, 496)
        Me.Panel4.TabIndex = 4576
        Me.Panel4.Visible = False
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
        Me.btnMeuDia.Text = "Meu dia - Financeiro"
        Me.btnMeuDia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMeuDia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMeuDia.UseVisualStyleBackColor = False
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
        'Panel6
        '
        Me.Panel6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.lblValorPendenteHoje)
        Me.Panel6.Controls.Add(Me.lblValorPagoHoje)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.ForeColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(601, 246)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel6.Size = New System.Drawing.Size(151, 110)
        Me.Panel6.TabIndex = 4570
        Me.Panel6.Tag = ""
        '
        'lblValorPendenteHoje
        '
        Me.lblValorPendenteHoje.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorPendenteHoje.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorPendenteHoje.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorPendenteHoje.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.lblValorPendenteHoje.Location = New System.Drawing.Point(5, 24)
        Me.lblValorPendenteHoje.Name = "lblValorPendenteHoje"
        Me.lblValorPendenteHoje.Size = New System.Drawing.Size(141, 49)
        Me.lblValorPendenteHoje.TabIndex = 293
        Me.lblValorPendenteHoje.Text = "0,00"
        Me.lblValorPendenteHoje.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblValorPagoHoje
        '
        Me.lblValorPagoHoje.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorPagoHoje.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorPagoHoje.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorPagoHoje.ForeColor = System.Drawing.Color.LightSlateGray
        Me.lblValorPagoHoje.Location = New System.Drawing.Point(5, 73)
        Me.lblValorPagoHoje.Name = "lblValorPagoHoje"
        Me.lblValorPagoHoje.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.lblValorPagoHoje.Size = New System.Drawing.Size(141, 32)
        Me.lblValorPagoHoje.TabIndex = 292
        Me.lblValorPagoHoje.Text = "0,00"
        Me.lblValorPagoHoje.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(5, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 19)
        Me.Label3.TabIndex = 291
        Me.Label3.Text = "Hoje"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.lblQtdCondicional)
        Me.Panel7.Controls.Add(Me.lblValorCondicional)
        Me.Panel7.Controls.Add(Me.pnlCond)
        Me.Panel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.ForeColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(54, 395)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.Panel7.Size = New System.Drawing.Size(175, 110)
        Me.Panel7.TabIndex = 4724
        Me.Panel7.Tag = ""
        '
        'lblQtdCondicional
        '
        Me.lblQtdCondicional.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.lblValorCondicional.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label7.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label7.Location = New System.Drawing.Point(50, 370)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 25)
        Me.Label7.TabIndex = 4723
        Me.Label7.Text = "Vendas Reserva"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel8
        '
        Me.Panel8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.lblQtdReceberVendas)
        Me.Panel8.Controls.Add(Me.Label6)
        Me.Panel8.Controls.Add(Me.lblValorReceberVendas)
        Me.Panel8.Controls.Add(Me.pnlCRec)
        Me.Panel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel8.ForeColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(262, 395)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.Panel8.Size = New System.Drawing.Size(175, 110)
        Me.Panel8.TabIndex = 4726
        Me.Panel8.Tag = ""
        '
        'lblQtdReceberVendas
        '
        Me.lblQtdReceberVendas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblQtdReceberVendas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdReceberVendas.Font = New System.Drawing.Font("Verdana", 24.0!)
        Me.lblQtdReceberVendas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblQtdReceberVendas.Location = New System.Drawing.Point(105, 5)
        Me.lblQtdReceberVendas.Name = "lblQtdReceberVendas"
        Me.lblQtdReceberVendas.Size = New System.Drawing.Size(65, 64)
        Me.lblQtdReceberVendas.TabIndex = 292
        Me.lblQtdReceberVendas.Text = "0"
        Me.lblQtdReceberVendas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(6, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.Label6.Size = New System.Drawing.Size(99, 64)
        Me.Label6.TabIndex = 291
        Me.Label6.Text = "Vencidas"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblValorReceberVendas
        '
        Me.lblValorReceberVendas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblValorReceberVendas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblValorReceberVendas.Font = New System.Drawing.Font("Verdana", 11.75!)
        Me.lblValorReceberVendas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblValorReceberVendas.Location = New System.Drawing.Point(6, 69)
        Me.lblValorReceberVendas.Name = "lblValorReceberVendas"
        Me.lblValorReceberVendas.Size = New System.Drawing.Size(164, 36)
        Me.lblValorReceberVendas.TabIndex = 294
        Me.lblValorReceberVendas.Text = "0,00"
        Me.lblValorReceberVendas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlCRec
        '
        Me.pnlCRec.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlCRec.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlCRec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlCRec.ForeColor = System.Drawing.Color.Black
        Me.pnlCRec.Location = New System.Drawing.Point(0, 5)
        Me.pnlCRec.Name = "pnlCRec"
        Me.pnlCRec.Size = New System.Drawing.Size(6, 100)
        Me.pnlCRec.TabIndex = 286
        Me.pnlCRec.Tag = ""
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label9.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label9.Location = New System.Drawing.Point(258, 370)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 25)
        Me.Label9.TabIndex = 4725
        Me.Label9.Text = "Vendas a Receber"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'fBodyFinanceiro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1183, 656)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.btnMeuDia)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.btnAtualizar)
        Me.Controls.Add(Me.pnlProximoMes)
        Me.Controls.Add(Me.pnlEsteMes)
        Me.Controls.Add(Me.pnlEstaSemana)
        Me.Controls.Add(Me.pnlInadimplentes)
        Me.Controls.Add(Me.pnlAtrasadas)
        Me.Controls.Add(Me.pnlPagarAVencer)
        Me.Controls.Add(Me.pnlReceberAVencer)
        Me.Controls.Add(Me.pnlPagarVencidas)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fBodyFinanceiro"
        Me.ShowInTaskbar = False
        Me.pnlProximoMes.ResumeLayout(False)
        Me.pnlEsteMes.ResumeLayout(False)
        Me.pnlEstaSemana.ResumeLayout(False)
        Me.pnlInadimplentes.ResumeLayout(False)
        Me.pnlAtrasadas.ResumeLayout(False)
        Me.pnlPagarAVencer.ResumeLayout(False)
        Me.pnlReceberAVencer.ResumeLayout(False)
        Me.pnlPagarVencidas.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlDespesas.ResumeLayout(False)
        Me.pnlReceitas.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlProximoMes As Panel
    Friend WithEvents lblValorPendenteProximoMes As Label
    Friend WithEvents LblTPMes As Label
    Friend WithEvents pnlEsteMes As Panel
    Friend WithEvents lblValorPendenteEsteMes As Label
    Friend WithEvents lblValorPagoEsteMes As Label
    Friend WithEvents LblTEMes As Label
    Friend WithEvents pnlEstaSemana As Panel
    Friend WithEvents lblValorPendenteEstaSemana As Label
    Friend WithEvents lblValorPagoEstaSemana As Label
    Friend WithEvents LblTSemana As Label
    Friend WithEvents pnlInadimplentes As Panel
    Friend WithEvents LblTInadPerd As Label
    Friend WithEvents lblValorReceberPerdido As Label
    Friend WithEvents pnlAtrasadas As Panel
    Friend WithEvents lblValorReceberAtrasadas As Label
    Friend WithEvents LblTAtrasad As Label
    Friend WithEvents pnlPagarAVencer As Panel
    Friend WithEvents lblValorPagarAVencer As Label
    Friend WithEvents lblQtdPagarAVencer As Label
    Friend WithEvents LblTPAVencer As Label
    Friend WithEvents Panel10 As Panel
    Friend WithEvents pnlReceberAVencer As Panel
    Friend WithEvents lblReceberAVencer As Label
    Friend WithEvents lblQtdReceberAVencer As Label
    Friend WithEvents LblTRAVencer As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents pnlPagarVencidas As Panel
    Friend WithEvents lblValorPagarVencidas As Label
    Friend WithEvents lblQtdPagarVencidas As Label
    Friend WithEvents LblTPVencidas As Label
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblValorReceberVencidas As Label
    Friend WithEvents LblTRVencidas As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblMesAno As Label
    Friend WithEvents pnlDespesas As Panel
    Friend WithEvents lblValorDespesas As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents pnlReceitas As Panel
    Friend WithEvents lblValorReceitas As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents lblQtdReceberVencidas As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents btnMeuDia As FontAwesome.Sharp.IconButton
    Friend WithEvents btnAtualizar As PN_BtnFA
    Friend WithEvents Panel5 As Panel
    Friend WithEvents lblValorReceberInadimplentes As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents lblValorPendenteHoje As Label
    Friend WithEvents lblValorPagoHoje As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents lblQtdCondicional As Label
    Friend WithEvents lblValorCondicional As Label
    Friend WithEvents pnlCond As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents lblQtdReceberVendas As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblValorReceberVendas As Label
    Friend WithEvents pnlCRec As Panel
    Friend WithEvents Label9 As Label
End Class
