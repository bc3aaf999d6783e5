''' <summary>
''' Shows a finance dashboard whose labels hold Count and Sum totals of contas_rp rows, both
''' receivable and payable. The first activation picks the web or local connection, positions the
''' form and calls Atualiza_Geral. Atualiza_Geral fills the conditional-sales figures through a
''' hidden fConsultaOperacoes, then runs the receivable query group and the payable query group,
''' each gated by its own permission. Each query method writes its labels directly and leaves them
''' unchanged when FillTable returns Nothing. Click handlers open fConsultaReceber, fConsultaPagar
''' or fConsultaOperacoes with ranges that mirror the clicked figure and trigger their search.
''' </summary>
Public Class fBodyFinanceiro

    ''' <summary>
    ''' Set on the first activation so that positioning and the full refresh in Activated run once;
    ''' later activations only reopen the connection.
    ''' </summary>
    Dim vLoad As Boolean = False

    ''' <summary>
    ''' Connection used by every query. Both Activated and Atualiza_Geral reassign it from
    ''' vgADOComWeb or vgADOComLoc according to varServidorWebBool, so a change of that flag takes
    ''' effect on the next activation or refresh.
    ''' </summary>
    Dim vlADOCom As cBancoDados

    ''' <summary>
    ''' Helper form instance. Atualiza_Geral replaces it with a fresh one on each refresh and closes
    ''' it after reading its totals.
    ''' </summary>
    Dim vConsVendas As New fConsultaOperacoes

    ''' <summary>
    ''' Original colors of the conditional-sales labels and panel. They are captured at Load, before
    ''' any refresh can gray them, and restored when the count is nonzero.
    ''' </summary>
    Dim vCorQtdCond, vCorValorCond, vCorPnlCond As Color

    ''' <summary>
    ''' Runs on every activation, so the connection is selected and opened each time the form gains
    ''' focus, not just once.
    ''' </summary>
    Private Sub fBodyFinanceiro_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        If (varServidorWebBool) Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
        vlADOCom.OpenBD("")

        ' Only the first activation positions the form and loads the totals; later activations
        ' rely on the refresh button.
        If Not vLoad Then
            vLoad = True

            ' The vertical offset places the form below the main title panel plus a third of the
            ' space left in the body. For example, a body height of 600 and a form height of 300
            ' give 100 pixels below the title.
            Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Height) / 3)
            ' Horizontally the form sits 20 pixels to the right of the fixed left menu.
            Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

            ' Processes pending window messages so the move is painted before the slower queries
            ' start.
            Application.DoEvents()

            Atualiza_Geral()

        Else

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds every dashboard figure. The connection is reselected here as well, so the button
    ''' path works without going through Activated.
    ''' </summary>
    Sub Atualiza_Geral()
        If (varServidorWebBool) Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
        vlADOCom.OpenBD("")

        ' A fresh instance is created each time because the previous one was closed at the end of
        ' the last refresh.
        vConsVendas = New fConsultaOperacoes
        vConsVendas.Width = 5
        vConsVendas.Height = 5
        vConsVendas.Top = 0
        vConsVendas.Left = 0
        Application.DoEvents()
        ' Show raises the form's Load event, so its controls are set up before
        ' Atualiza_Condicional uses them. The form is shown at 5 by 5 pixels in the corner and
        ' hidden right after.
        vConsVendas.Show()
        Application.DoEvents()
        vConsVendas.Visible = False
        Application.DoEvents()
        Atualiza_Condicional()
        ' Closed once its labels have been copied, so the helper does not stay on screen or open.
        vConsVendas.Close()

        ' Rows with no company code get '000001' before the receivable and payable queries run, so
        ' they are counted under that code when the per-store filter is on.
        vlADOCom.Comando_SQL("Update contas_rp Set Empresa = '000001' where empresa is null", False)

        ' Receivable totals are refreshed only when the user holds CtasRec.Acessar for this
        ' company; otherwise their labels keep whatever text they already had.
        If cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, "bFinanceiro", "CtasRec.Acessar", vgUsuario, vlADOCom) Then
            Atualiza_ReceberVendas()
            Application.DoEvents()

            Atualiza_ReceberVencidas()
            Application.DoEvents()

            Atualiza_ReceberAVencer()
            Application.DoEvents()

            Atualiza_Inadimplentes()
            Application.DoEvents()

            Atualiza_Perdidos()
            Application.DoEvents()

            Atualiza_Atrasadas()
            Application.DoEvents()

        End If

        ' Payable totals are gated separately by CtasPag.Acessar, so a user may see one group and
        ' not the other.
        If cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, "bFinanceiro", "CtasPag.Acessar", vgUsuario, vlADOCom) Then
            Atualiza_PagarVencidas()
            Application.DoEvents()

            Atualiza_PagarAVencer()
            Application.DoEvents()

            Atualiza_Hoje()

            Atualiza_EstaSemana()
            Application.DoEvents()

            Atualiza_EsteMes()
            Application.DoEvents()

            Atualiza_ProximoMes()
            Application.DoEvents()

        End If
    End Sub
    ''' <summary>
    ''' Reuses the operations query form to count and sum "Venda Reserva" operations with no date
    ''' limit, then copies its total labels onto this dashboard.
    ''' </summary>
    Private Sub Atualiza_Condicional()

        With vConsVendas
            mForms.cCombobox.SetIndex(.cboTipo, "Venda Reserva", -1)
        End With
        ' Unchecking both date pickers removes the period filter, so every reserve sale is
        ' counted.
        vConsVendas.dtODataInicio.Checked = False
        vConsVendas.dtODataFinal.Checked = False

        vConsVendas.Preenche_grdOperacoes()

        ' Only the digits of the helper's count label are kept, so the text can be tested with
        ' IsNumeric below.
        lblQtdCondicional.Text = cFormat.Somente_Numero(vConsVendas.lblQtdOp.Text, "")
        lblValorCondicional.Text = vConsVendas.lblValorTotalOp.Text

        ' A non-numeric count leaves the colors as they were after the previous refresh.
        If IsNumeric(lblQtdCondicional.Text) Then
            ' Multiplying by 1 converts the label text to a number. Zero grays the labels and the
            ' panel; any other value restores the colors saved at Load.
            If lblQtdCondicional.Text * 1 = 0 Then
                lblQtdCondicional.ForeColor = Color.LightGray
                lblValorCondicional.ForeColor = Color.LightGray
                pnlCond.BackColor = Color.LightGray
            Else
                lblQtdCondicional.ForeColor = vCorQtdCond
                lblValorCondicional.ForeColor = vCorValorCond
                pnlCond.BackColor = vCorPnlCond
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sums receivable installments of active clients under plan accounts starting with '100'. Only
    ''' items that fell due from 2022-01-01 up to yesterday and are still Situacao '00' are
    ''' included.
    ''' </summary>
    Private Sub Atualiza_ReceberVendas()
        ' Yesterday's date is the upper limit, so items due today are not counted here.
        Dim varDataFinal As String = cFormat.DataMySQL(Date.Now.AddDays(-1))
        Dim varWhere As String = ""
        varWhere += "Where contas_rp.Id <> '' and Vencimento >= '2022-01-01 00:00:00' And Vencimento <= '" & varDataFinal & "' "
        varWhere += "And contas_rp.Situacao = '00' and contas_rp.CPlanoContas like '100%' "
        varWhere += "And contas_rp.TipoRP = 'R' And clientes.Ativo = '1' "
        ' When the CtasRec.porLoja setting is on, only rows with the current company code
        ' vgEmpresaCodigo are counted.
        If Config_VeltaTia2("CtasRec.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        ' The left join brings in clientes.Ativo. Because the where clause requires it to equal
        ' '1', rows with no matching client drop out just as with an inner join.
        varJoin += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Count(contas_rp.Id) As ReceberVencidas, Sum(ValorParcela) as Valor "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        ' An aggregate without Group By returns exactly one row even when nothing matches, so
        ' Rows(0) exists whenever FillTable returns a table. In that case Count is 0 and Sum is
        ' NULL.
        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblQtdReceberVendas.Text = varDataTable.Rows(0).Item("ReceberVencidas").ToString
            ' A NULL sum becomes an empty string through ToString and is passed to cFormat.Moeda
            ' together with "0,00".
            lblValorReceberVendas.Text = cFormat.Moeda(varDataTable.Rows(0).Item("Valor").ToString, "0,00", -1)
        End If
    End Sub
    ''' <summary>
    ''' Receivables overdue by 1 to 30 days: due between thirty days ago and yesterday, still
    ''' Situacao '00', from active clients.
    ''' </summary>
    Private Sub Atualiza_ReceberVencidas()
        Dim varDataFinal As String = cFormat.DataMySQL(Date.Now.AddDays(-1))
        Dim varDataInicial As String = cFormat.DataMySQL(Date.Now.AddDays(-30))
        Dim varWhere As String = ""
        varWhere += "Where contas_rp.Id <> '' And Vencimento <= '" & varDataFinal & "' "
        varWhere += "And Vencimento >= '" & varDataInicial & "' And contas_rp.Situacao = '00' "
        varWhere += "And contas_rp.TipoRP = 'R' And clientes.Ativo = '1' "
        If Config_VeltaTia2("CtasRec.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        varJoin += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Count(contas_rp.Id) As ReceberVencidas, Sum(ValorParcela) as Valor "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblQtdReceberVencidas.Text = varDataTable.Rows(0).Item("ReceberVencidas").ToString
            lblValorReceberVencidas.Text = cFormat.Moeda(varDataTable.Rows(0).Item("Valor").ToString, "0,00", -1)
        End If

    End Sub
    ''' <summary>
    ''' Receivables due today or later, still Situacao '00', from active clients, shown as a count
    ''' and a sum.
    ''' </summary>
    Private Sub Atualiza_ReceberAVencer()
        Dim varWhere As String = ""
        varWhere += "Where contas_rp.Id <> '' And Vencimento >= '" & cFormat.DataMySQL(Date.Now) & "' "
        varWhere += "And contas_rp.Situacao = '00' And clientes.Ativo = '1' "
        varWhere += "And contas_rp.TipoRP = 'R'"
        If Config_VeltaTia2("CtasRec.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        varJoin += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Count(contas_rp.Id) As ReceberAVencer, Sum(ValorParcela) as Valor "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblQtdReceberAVencer.Text = varDataTable.Rows(0).Item("ReceberAVencer").ToString
            lblReceberAVencer.Text = cFormat.Moeda(varDataTable.Rows(0).Item("Valor").ToString, "0,00", -1)
        End If
    End Sub
    ''' <summary>
    ''' Receivables due between 365 and 90 days ago; only the sum is shown.
    ''' </summary>
    Private Sub Atualiza_Inadimplentes()
        ' With today as 2024-06-30, the band runs from 2023-07-01 to 2024-04-01, because 2024 is a
        ' leap year.
        Dim varDataFinal As String = cFormat.DataMySQL(Date.Now.AddDays(-90))
        Dim varDataInicial As String = cFormat.DataMySQL(Date.Now.AddDays(-365))
        Dim varWhere As String = ""
        varWhere += "Where contas_rp.Id <> '' And Vencimento <= '" & varDataFinal & "' "
        varWhere += "And Vencimento >= '" & varDataInicial & "' And contas_rp.Situacao = '00' "
        varWhere += "And clientes.Ativo = '1' And contas_rp.TipoRP = 'R' "
        If Config_VeltaTia2("CtasRec.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        varJoin += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Sum(ValorParcela) as Valor "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblValorReceberInadimplentes.Text = cFormat.Moeda(varDataTable.Rows(0).Item("Valor").ToString, "0,00", -1)
        End If
    End Sub
    ''' <summary>
    ''' Receivables due 365 days ago or earlier, still Situacao '00', from active clients. There is
    ''' no lower bound, so every older item is summed.
    ''' </summary>
    Private Sub Atualiza_Perdidos()
        Dim varDataFinal As String = cFormat.DataMySQL(Date.Now.AddDays(-365))
        Dim varWhere As String = ""
        varWhere += "Where contas_rp.Id <> '' And Vencimento <= '" & varDataFinal & "' "
        varWhere += "And contas_rp.Situacao = '00' And clientes.Ativo = '1' "
        varWhere += "And contas_rp.TipoRP = 'R' "
        If Config_VeltaTia2("CtasRec.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        varJoin += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Sum(ValorParcela) As Valor "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere

        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblValorReceberPerdido.Text = cFormat.Moeda(varDataTable.Rows(0).Item("Valor").ToString, "0,00", -1)
        End If
    End Sub
    ''' <summary>
    ''' Receivables due between 89 and 31 days ago, the band between Atualiza_ReceberVencidas (1 to
    ''' 30 days) and Atualiza_Inadimplentes (90 to 365 days).
    ''' </summary>
    Private Sub Atualiza_Atrasadas()
        Dim varDataFinal As String = cFormat.DataMySQL(Date.Now.AddDays(-31))
        Dim varDataInicial As String = cFormat.DataMySQL(Date.Now.AddDays(-89))
        Dim varWhere As String = ""
        varWhere += "Where contas_rp.Id <> '' And Vencimento <= '" & varDataFinal & "' "
        varWhere += "And Vencimento >= '" & varDataInicial & "' And contas_rp.Situacao = '00' "
        varWhere += "And contas_rp.TipoRp = 'R' And Clientes.Ativo = '1' "
        If Config_VeltaTia2("CtasRec.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        varJoin += "Left Join Clientes On Clientes.Codigo = Contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Sum(ValorParcela) as Valor "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere

        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblValorReceberAtrasadas.Text = cFormat.Moeda(varDataTable.Rows(0).Item("Valor").ToString, "0,00", -1)
        End If
    End Sub
    ''' <summary>
    ''' Payables due between 90 days ago and yesterday, still Situacao '00', shown as a count and a
    ''' sum.
    ''' </summary>
    Private Sub Atualiza_PagarVencidas()
        Dim varDataFinal As String = cFormat.DataMySQL(Date.Now.AddDays(-1))
        Dim varDataInicial As String = cFormat.DataMySQL(Date.Now.AddDays(-90))
        Dim varWhere As String = ""
        varWhere += "Where contas_rp.id <> '' And Vencimento <= '" & varDataFinal & "' "
        varWhere += "And Vencimento >= '" & varDataInicial & "' "
        varWhere += "And contas_rp.Situacao = '00' And contas_rp.TipoRP = 'P' "
        ' Payables read the CtasRP.porLoja setting while receivables read CtasRec.porLoja, so the
        ' two groups can be filtered by company independently.
        If Config_VeltaTia2("CtasRP.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        ' There is no client join here, so payables are counted regardless of the participant's
        ' clientes.Ativo flag, unlike the other payable methods.
        Dim varJoin As String = ""

        Dim varSql As String = ""
        varSql += "Select Count(contas_rp.Id) as PagarVencidas, Sum(ValorParcela) as Valor "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblQtdPagarVencidas.Text = varDataTable.Rows(0).Item("PagarVencidas").ToString
            lblValorPagarVencidas.Text = cFormat.Moeda(varDataTable.Rows(0).Item("Valor").ToString, "0,00", -1)
        End If
    End Sub
    ''' <summary>
    ''' Payables due today or later, still Situacao '00', shown as a count and a sum. Only
    ''' participants found as active in clientes are included.
    ''' </summary>
    Private Sub Atualiza_PagarAVencer()
        Dim varWhere As String = ""
        varWhere += "Where contas_rp.Id <> '' And Vencimento >= '" & cFormat.DataMySQL(Date.Now) & "' "
        varWhere += "And contas_rp.Situacao = '00' And contas_rp.TipoRP = 'P' and Clientes.Ativo = '1' "
        If Config_VeltaTia2("CtasRP.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        varJoin += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Count(contas_rp.Id) as PagarAVencer, Sum(ValorParcela) as Valor "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            ' Item is assigned to Text without ToString, relying on implicit conversion.
            lblQtdPagarAVencer.Text = varDataTable.Rows(0).Item("PagarAVencer")
            lblValorPagarAVencer.Text = cFormat.Moeda(varDataTable.Rows(0).Item("Valor").ToString, "0,00", -1)
        End If

    End Sub
    ''' <summary>
    ''' Two sums for payables due exactly today: pending (Situacao '00', active clients) and paid
    ''' (Situacao '90'). The column aliases are the same names used by the weekly method.
    ''' </summary>
    Private Sub Atualiza_Hoje()
        Dim varWhere As String = ""
        ' This is an equality test, so it matches only values exactly equal to today's formatted
        ' date string.
        varWhere += "Where contas_rp.Id <> '' And Vencimento = '" & cFormat.DataMySQL(Date.Now) & "' "
        varWhere += "And contas_Rp.Situacao = '00' "
        varWhere += "And contas_rp.TipoRP = 'P' and Clientes.Ativo = '1' "
        If Config_VeltaTia2("CtasRP.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        varJoin += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Sum(ValorParcela) as PendenteEstaSemana "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblValorPendenteHoje.Text = cFormat.Moeda(varDataTable.Rows(0).Item("PendenteEstaSemana").ToString, "0,00", -1)
        End If

        ' The paid query reuses varJoin but does not test clientes.Ativo or apply the per-store
        ' filter, so paid items count regardless of either.
        varWhere = "Where contas_rp.Id <> '' And Vencimento = '" & cFormat.DataMySQL(Date.Now) & "' "
        varWhere += "And contas_Rp.Situacao = '90' "
        varWhere += "And contas_rp.TipoRP = 'P' "

        varSql = "Select Sum(ValorParcela) as PagoEstaSemana "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        varDataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblValorPagoHoje.Text = cFormat.Moeda(varDataTable.Rows(0).Item("PagoEstaSemana").ToString, "0,00", -1)
        End If

    End Sub
    ''' <summary>
    ''' Pending and paid payables for the current Sunday-to-Saturday week.
    ''' </summary>
    Private Sub Atualiza_EstaSemana()
        Dim varDataInicial As String
        Dim varDataFinal As String
        Dim vData As Date = Date.Now

        varDataInicial = ""
        ' Walks back at most seven days to the latest Sunday. Any seven consecutive days contain
        ' one, so it is always found: on a Wednesday it stops after three steps, and on a Sunday
        ' it takes today.
        For n = 1 To 7
            ' Enum ToString returns the English member name regardless of culture, so this text
            ' comparison works in any locale.
            If vData.DayOfWeek.ToString = "Sunday" Then
                varDataInicial = cFormat.DataMySQL(vData)
                Exit For
            End If
            vData = vData.AddDays(-1)
        Next

        vData = Date.Now
        varDataFinal = ""
        ' Walks forward to the next Saturday in the same way; on a Saturday it takes today.
        For n = 1 To 7
            If vData.DayOfWeek.ToString = "Saturday" Then
                varDataFinal = cFormat.DataMySQL(vData)
                Exit For
            End If
            vData = vData.AddDays(+1)
        Next

        Dim varWhere As String = ""
        varWhere += "Where contas_rp.Id <> '' And Vencimento >= '" & varDataInicial & "' "
        varWhere += "And Vencimento <= '" & varDataFinal & "' And contas_Rp.Situacao = '00' "
        varWhere += "And contas_rp.TipoRP = 'P' and Clientes.Ativo = '1' "
        If Config_VeltaTia2("CtasRP.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        varJoin += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Sum(ValorParcela) as PendenteEstaSemana "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblValorPendenteEstaSemana.Text = cFormat.Moeda(varDataTable.Rows(0).Item("PendenteEstaSemana").ToString, "0,00", -1)
        End If

        ' The paid query keeps the same date range and join but drops the client-active filter and
        ' the per-store filter.
        varWhere = "Where contas_rp.Id <> '' And Vencimento >= '" & varDataInicial & "' "
        varWhere += "And Vencimento <= '" & varDataFinal & "' And contas_Rp.Situacao = '90' "
        varWhere += "And contas_rp.TipoRP = 'P' "

        varSql = "Select Sum(ValorParcela) as PagoEstaSemana "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        varDataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblValorPagoEstaSemana.Text = cFormat.Moeda(varDataTable.Rows(0).Item("PagoEstaSemana").ToString, "0,00", -1)
        End If
    End Sub
    ''' <summary>
    ''' Pending and paid payables due within the current calendar month.
    ''' </summary>
    Private Sub Atualiza_EsteMes()
        Dim varDataFinal As String = ""
        Dim varDataInicial As String = ""
        Dim vData As Date = Date.Now
        ' Subtracting the day number lands on the last day of the previous month, and adding one
        ' gives the 1st. For example, 15 Mar 2024 minus 15 days is 29 Feb, and plus one is 1 Mar.
        vData = vData.AddDays(-vData.Day)
        vData = vData.AddDays(1)
        varDataInicial = cFormat.DataMySQL(vData)
        ' Adding the month's length reaches the 1st of the next month, and stepping back one day
        ' gives the last day: 1 Mar plus 31 is 1 Apr, minus one is 31 Mar.
        vData = vData.AddDays(Date.DaysInMonth(vData.Year, vData.Month))
        vData = vData.AddDays(-1)
        varDataFinal = cFormat.DataMySQL(vData)

        Dim varWhere As String = ""
        varWhere += "Where contas_rp.Id <> '' And Vencimento >= '" & varDataInicial & "' "
        varWhere += "And Vencimento <= '" & varDataFinal & "' And contas_rp.Situacao = '00' "
        varWhere += "And contas_rp.TipoRP = 'P' and Clientes.Ativo = '1' "
        If Config_VeltaTia2("CtasRP.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        varJoin += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Sum(ValorParcela) as PendenteEsteMes "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblValorPendenteEsteMes.Text = cFormat.Moeda(varDataTable.Rows(0).Item("PendenteEsteMes").ToString, "0,00", -1)
        End If

        ' Unlike the daily and weekly paid queries, this one also requires clientes.Ativo = '1'.
        ' None of the paid queries apply the per-store filter.
        varWhere = "Where contas_rp.Id <> '' And Vencimento >= '" & varDataInicial & "' "
        varWhere += "And Vencimento <= '" & varDataFinal & "' And contas_rp.Situacao = '90' "
        varWhere += "And contas_rp.TipoRP = 'P' AND clientes.Ativo = '1' "

        varSql = "Select Sum(ValorParcela) as PagoEsteMes "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        varDataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblValorPagoEsteMes.Text = cFormat.Moeda(varDataTable.Rows(0).Item("PagoEsteMes").ToString, "0,00", -1)
        End If
    End Sub
    ''' <summary>
    ''' Pending payables due within the next calendar month.
    ''' </summary>
    Private Sub Atualiza_ProximoMes()
        Dim varDataFinal As String = ""
        Dim varDataInicial As String = ""
        Dim vData As Date = Date.Now
        ' AddMonths clamps to the end of a shorter month, so 31 Jan 2024 becomes 29 Feb 2024.
        ' Subtracting 29 days gives 31 Jan and adding one gives 1 Feb; adding 29 and subtracting
        ' one then gives 29 Feb.
        vData = vData.AddMonths(1)
        vData = vData.AddDays(-vData.Day)
        vData = vData.AddDays(1)
        varDataInicial = cFormat.DataMySQL(vData)
        vData = vData.AddDays(Date.DaysInMonth(vData.Year, vData.Month))
        vData = vData.AddDays(-1)
        varDataFinal = cFormat.DataMySQL(vData)

        Dim varWhere As String = ""
        varWhere += "Where contas_rp.Id <> '' and Vencimento >= '" & varDataInicial & "' "
        varWhere += "and Vencimento <= '" & varDataFinal & "' and contas_rp.Situacao = '00' "
        varWhere += "and contas_rp.TipoRP = 'P' and Clientes.Ativo = '1' "
        If Config_VeltaTia2("CtasRP.porLoja", "0", False, False) Then
            varWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        Dim varJoin As String = ""
        varJoin += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim varSql As String = ""
        varSql += "Select Sum(ValorParcela) as PendenteProximoMes "
        varSql += "From contas_rp "
        varSql += varJoin & varWhere
        Dim varDataTable As DataTable = vlADOCom.FillTable(varSql)
        If Not IsNothing(varDataTable) Then
            lblValorPendenteProximoMes.Text = cFormat.Moeda(varDataTable.Rows(0).Item("PendenteProximoMes").ToString, "0,00", -1)
        End If
    End Sub
    ''' <summary>
    ''' Builds a Portuguese "month / year" caption for lblMesAno from the current date.
    ''' </summary>
    Private Sub Atualiza_MesAno()
        Dim varMAno = ""
        ' Each branch compares the month number as text from 1 to 12, so exactly one branch
        ' matches.
        If Date.Now.Month.ToString = "1" Then
            varMAno = "Janeiro / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "2" Then
            varMAno = "Fevereiro / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "3" Then
            varMAno = "Março / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "4" Then
            varMAno = "Abril / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "5" Then
            varMAno = "Maio / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "6" Then
            varMAno = "Junho / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "7" Then
            varMAno = "Julho / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "8" Then
            varMAno = "Agosto / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "9" Then
            varMAno = "Setembro / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "10" Then
            varMAno = "Outubro / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "11" Then
            varMAno = "Novembro / " & Date.Now.Year.ToString
        ElseIf Date.Now.Month.ToString = "12" Then
            varMAno = "Dezembro / " & Date.Now.Year.ToString
        End If

        lblMesAno.Text = varMAno
    End Sub
    ''' <summary>
    ''' Manual refresh that runs the full Atualiza_Geral, including the helper form and the
    ''' permission checks.
    ''' </summary>
    Private Sub btnAtualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnAtualizar.Click
        Atualiza_Geral()
        ' Calls Select on a value label once the refresh finishes.
        lblValorPagarAVencer.Select()
    End Sub
    ''' <summary>
    ''' Opens the receivables query with the same range Atualiza_ReceberVencidas counts, thirty days
    ''' ago to yesterday, and runs its search.
    ''' </summary>
    Private Sub lblQtdReceberVencidas_Click(sender As System.Object, e As System.EventArgs) Handles lblValorReceberVencidas.Click, LblTRVencidas.Click, lblQtdReceberVencidas.Click
        mForms.cForms.openChildForm(fConsultaReceber)
        ' The date pickers receive strings from cFormat.DataMySQL, which are converted implicitly
        ' on assignment.
        fConsultaReceber.dtVDataInicio.Value = cFormat.DataMySQL(Date.Now.AddDays(-30))
        fConsultaReceber.dtVDataFinal.Value = cFormat.DataMySQL(Date.Now.AddDays(-1))

        fConsultaReceber.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Opens receivables from today with no end date, matching the figure for items still to fall
    ''' due.
    ''' </summary>
    Private Sub lblQtdReceberAVencer_Click(sender As System.Object, e As System.EventArgs) Handles lblReceberAVencer.Click, lblQtdReceberAVencer.Click, LblTRAVencer.Click
        mForms.cForms.openChildForm(fConsultaReceber)
        fConsultaReceber.dtVDataInicio.Value = cFormat.DataMySQL(Date.Now)
        ' Unchecking the end picker leaves the search open-ended.
        fConsultaReceber.dtVDataFinal.Checked = False

        fConsultaReceber.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Opens receivables for the band from 365 to 90 days ago, as summed by Atualiza_Inadimplentes.
    ''' </summary>
    Private Sub lblValorReceberInadimplentes_Click(sender As System.Object, e As System.EventArgs) Handles lblValorReceberInadimplentes.Click
        mForms.cForms.openChildForm(fConsultaReceber)
        fConsultaReceber.dtVDataInicio.Value = cFormat.DataMySQL(Date.Now.AddDays(-365))
        fConsultaReceber.dtVDataFinal.Value = cFormat.DataMySQL(Date.Now.AddDays(-90))

        fConsultaReceber.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Uses no start date and an end 365 days ago, matching the open-ended range of
    ''' Atualiza_Perdidos.
    ''' </summary>
    Private Sub lblValorReceberPerdido_Click(sender As System.Object, e As System.EventArgs) Handles lblValorReceberPerdido.Click
        mForms.cForms.openChildForm(fConsultaReceber)
        fConsultaReceber.dtVDataInicio.Checked = False
        fConsultaReceber.dtVDataFinal.Value = cFormat.DataMySQL(Date.Now.AddDays(-365))

        fConsultaReceber.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Opens receivables for the band from 89 to 31 days ago used by Atualiza_Atrasadas.
    ''' </summary>
    Private Sub lblValorReceberAtrasadas_Click(sender As System.Object, e As System.EventArgs) Handles lblValorReceberAtrasadas.Click, LblTAtrasad.Click
        mForms.cForms.openChildForm(fConsultaReceber)
        fConsultaReceber.dtVDataInicio.Value = cFormat.DataMySQL(Date.Now.AddDays(-89))
        fConsultaReceber.dtVDataFinal.Value = cFormat.DataMySQL(Date.Now.AddDays(-31))

        fConsultaReceber.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Opens payables from today with no end date, matching Atualiza_PagarAVencer.
    ''' </summary>
    Private Sub lblValorPagarAVencer_Click(sender As System.Object, e As System.EventArgs) Handles lblValorPagarAVencer.Click, LblTPAVencer.Click, lblQtdPagarAVencer.Click
        mForms.cForms.openChildForm(fConsultaPagar)
        fConsultaPagar.dtVDataInicio.Value = cFormat.DataMySQL(Date.Now)
        fConsultaPagar.dtVDataFinal.Checked = False

        fConsultaPagar.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Opens payables from 90 days ago to yesterday, matching Atualiza_PagarVencidas.
    ''' </summary>
    Private Sub LblTPVencidas_Click(sender As System.Object, e As System.EventArgs) Handles LblTPVencidas.Click, lblValorPagarVencidas.Click, lblQtdPagarVencidas.Click
        mForms.cForms.openChildForm(fConsultaPagar)
        fConsultaPagar.dtVDataInicio.Value = cFormat.DataMySQL(Date.Now.AddDays(-90))
        fConsultaPagar.dtVDataFinal.Value = cFormat.DataMySQL(Date.Now.AddDays(-1))
        ' Only open items are checked, matching the Situacao '00' filter of the dashboard query.
        fConsultaPagar.chkCAbertas.Checked = True
        fConsultaPagar.chkCPagas.Checked = False

        fConsultaPagar.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Recomputes the Sunday-to-Saturday week as Atualiza_EstaSemana does and opens the open
    ''' payables for that week.
    ''' </summary>
    Private Sub lblValorPendenteEstaSemana_Click(sender As System.Object, e As System.EventArgs) Handles lblValorPendenteEstaSemana.Click
        Dim varDataInicial As String = ""
        Dim varDataFinal As String = ""
        Dim vData As Date = Date.Now
        For n = 1 To 7
            If vData.DayOfWeek.ToString = "Sunday" Then
                varDataInicial = cFormat.DataMySQL(vData)
                Exit For
            End If
            vData = vData.AddDays(-1)
        Next
        vData = Date.Now
        For n = 1 To 7
            If vData.DayOfWeek.ToString = "Saturday" Then
                varDataFinal = cFormat.DataMySQL(vData)
                Exit For
            End If
            vData = vData.AddDays(+1)
        Next

        mForms.cForms.openChildForm(fConsultaPagar)
        fConsultaPagar.chkCAbertas.Checked = True
        fConsultaPagar.chkCPagas.Checked = False
        ' The formatted strings are parsed back with CDate and formatted again before being placed
        ' in the pickers.
        fConsultaPagar.dtVDataInicio.Value = cFormat.DataMySQL(CDate(varDataInicial))
        fConsultaPagar.dtVDataFinal.Value = cFormat.DataMySQL(CDate(varDataFinal))

        fConsultaPagar.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Opens open payables for the current month, using the month's last day computed above as the
    ''' end date.
    ''' </summary>
    Private Sub lblValorPendenteEsteMes_Click(sender As System.Object, e As System.EventArgs) Handles lblValorPendenteEsteMes.Click
        Dim varDataFinal As String = ""
        Dim varDataInicial As String = ""
        Dim vData As Date = Date.Now
        vData = vData.AddDays(-vData.Day)
        vData = vData.AddDays(1)
        varDataInicial = cFormat.DataMySQL(vData)
        vData = vData.AddDays(Date.DaysInMonth(vData.Year, vData.Month))
        vData = vData.AddDays(-1)
        varDataFinal = cFormat.DataMySQL(vData)

        mForms.cForms.openChildForm(fConsultaPagar)
        fConsultaPagar.chkCAbertas.Checked = True
        fConsultaPagar.chkCPagas.Checked = False
        ' The start date is built as "01/MM/yyyy" and parsed by CDate under the current culture.
        fConsultaPagar.dtVDataInicio.Value = cFormat.DataMySQL(CDate("01" & "/" & Format(Date.Now, "MM/yyyy")))
        fConsultaPagar.dtVDataFinal.Value = cFormat.DataMySQL(CDate(varDataFinal))

        fConsultaPagar.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Computes the first and last day of next month as Atualiza_ProximoMes does and opens open
    ''' payables for that range.
    ''' </summary>
    Private Sub lblValorPendenteProximoMes_Click(sender As System.Object, e As System.EventArgs) Handles lblValorPendenteProximoMes.Click
        Dim varDataFinal As String = ""
        Dim varDataInicial As String = ""
        Dim vData As Date = Date.Now
        vData = vData.AddMonths(1)
        vData = vData.AddDays(-vData.Day)
        vData = vData.AddDays(1)
        varDataInicial = cFormat.DataMySQL(vData)
        vData = vData.AddDays(Date.DaysInMonth(vData.Year, vData.Month))
        vData = vData.AddDays(-1)
        varDataFinal = cFormat.DataMySQL(vData)

        mForms.cForms.openChildForm(fConsultaPagar)
        fConsultaPagar.chkCAbertas.Checked = True
        fConsultaPagar.chkCPagas.Checked = False
        fConsultaPagar.dtVDataInicio.Value = cFormat.DataMySQL(CDate(varDataInicial))
        fConsultaPagar.dtVDataFinal.Value = cFormat.DataMySQL(CDate(varDataFinal))

        fConsultaPagar.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Uses the same month range as the pending-month handler, with only paid items checked.
    ''' </summary>
    Private Sub lblValorPagoEsteMes_Click(sender As System.Object, e As System.EventArgs) Handles lblValorPagoEsteMes.Click
        Dim varDataFinal As String = ""
        Dim varDataInicial As String = ""
        Dim vData As Date = Date.Now
        vData = vData.AddDays(-vData.Day)
        vData = vData.AddDays(1)
        varDataInicial = cFormat.DataMySQL(vData)
        vData = vData.AddDays(Date.DaysInMonth(vData.Year, vData.Month))
        vData = vData.AddDays(-1)
        varDataFinal = cFormat.DataMySQL(vData)

        mForms.cForms.openChildForm(fConsultaPagar)
        fConsultaPagar.chkCAbertas.Checked = False
        fConsultaPagar.chkCPagas.Checked = True
        fConsultaPagar.dtVDataInicio.Value = cFormat.DataMySQL(CDate("01" & "/" & Format(Date.Now, "MM/yyyy")))
        fConsultaPagar.dtVDataFinal.Value = cFormat.DataMySQL(CDate(varDataFinal))

        fConsultaPagar.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Uses the same week range as the pending-week handler, with only paid items checked.
    ''' </summary>
    Private Sub lblValorPagoEstaSemana_Click(sender As System.Object, e As System.EventArgs) Handles lblValorPagoEstaSemana.Click
        Dim varDataInicial As String = ""
        Dim varDataFinal As String = ""
        Dim vData As Date = Date.Now
        For n = 1 To 7
            If vData.DayOfWeek.ToString = "Sunday" Then
                varDataInicial = cFormat.DataMySQL(vData)
                Exit For
            End If
            vData = vData.AddDays(-1)
        Next
        vData = Date.Now
        For n = 1 To 7
            If vData.DayOfWeek.ToString = "Saturday" Then
                varDataFinal = cFormat.DataMySQL(vData)
                Exit For
            End If
            vData = vData.AddDays(+1)
        Next

        mForms.cForms.openChildForm(fConsultaPagar)
        fConsultaPagar.chkCAbertas.Checked = False
        fConsultaPagar.chkCPagas.Checked = True
        fConsultaPagar.dtVDataInicio.Value = cFormat.DataMySQL(CDate(varDataInicial))
        fConsultaPagar.dtVDataFinal.Value = cFormat.DataMySQL(CDate(varDataFinal))

        fConsultaPagar.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Recursively attaches MouseHoover to the MouseHover event of every control nested under
    ''' parentCtr, at any depth.
    ''' </summary>
    Private Sub doSet(parentCtr As Control)
        For Each ctr As Control In parentCtr.Controls
            AddHandler ctr.MouseHover, AddressOf MouseHoover
            doSet(ctr)
        Next
    End Sub
    ''' <summary>
    ''' Load runs before the first Activated, so these colors are saved before Atualiza_Condicional
    ''' can replace them with gray.
    ''' </summary>
    Private Sub fBodyFinanceiro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        vCorQtdCond = lblQtdCondicional.ForeColor
        vCorValorCond = lblValorCondicional.ForeColor
        vCorPnlCond = pnlCond.BackColor
    End Sub
    ''' <summary>
    ''' Highlights the weekly panel when the hovered control is one of its two value labels or its
    ''' title label. Any other control resets both labels and the panel border.
    ''' </summary>
    Private Sub MouseHoover(sender As Object, e As EventArgs)
        Dim varName As String = CType(sender, Control).Name
        Dim varPanel As String = ""
        ' Each label gets its highlight color only when it is the hovered control; every other
        ' hover restores its normal color.
        If varName = "lblValorPendenteEstaSemana" Then
            lblValorPendenteEstaSemana.ForeColor = Color.DarkGreen
            varPanel = "pnlEstaSemana"
        Else
            lblValorPendenteEstaSemana.ForeColor = Color.FromArgb(34, 181, 115)
        End If
        If varName = "lblValorPagoEstaSemana" Then
            lblValorPagoEstaSemana.ForeColor = Color.Black
            varPanel = "pnlEstaSemana"
        Else
            lblValorPagoEstaSemana.ForeColor = Color.LightSlateGray
        End If
        If varName = "LblTSemana" Then
            varPanel = "pnlEstaSemana"
        End If

        ' Only the three weekly controls set varPanel, so hovering any other control draws a white
        ' border and clears the highlight.
        If varPanel = "pnlEstaSemana" Then
            mForms.cForms.DrawBoder(pnlEstaSemana, Color.FromArgb(22, 112, 201))
        Else
            mForms.cForms.DrawBoder(pnlEstaSemana, Color.White)
        End If
    End Sub
    ''' <summary>
    ''' Highlights or clears the weekly panel by name. A match darkens the label, tints the panel
    ''' and draws a green border; anything else restores white.
    ''' </summary>
    Private Sub MouseOver(varPanel As String)
        If varPanel = "pnlEstaSemana" Then
            lblValorPendenteEstaSemana.ForeColor = Color.DarkGreen
            pnlEstaSemana.BackColor = Color.MintCream
            ' Lets the new back color paint before the border is drawn over it.
            Application.DoEvents()
            mForms.cForms.DrawBoder(pnlEstaSemana, Color.DarkGreen)

        Else
            lblValorPendenteEstaSemana.ForeColor = Color.FromArgb(34, 181, 115)
            pnlEstaSemana.BackColor = Color.White
            mForms.cForms.DrawBoder(pnlEstaSemana, Color.White)
        End If
    End Sub
    Private Sub fBodyFinanceiro_MouseHover(sender As Object, e As EventArgs) Handles MyBase.MouseHover
        ' Passes the form's own Name, so hovering the form background clears the highlight
        ' whenever that name differs from pnlEstaSemana.
        MouseOver(Name)
    End Sub
    Private Sub lblValorPendenteEstaSemana_MouseHover(sender As Object, e As EventArgs) Handles lblValorPagoEstaSemana.MouseHover, lblValorPendenteEstaSemana.MouseHover, LblTSemana.MouseHover
        ' Passes the name of the label's parent, resolved late-bound, so the highlight applies
        ' only when the label sits directly inside pnlEstaSemana.
        MouseOver(sender.Parent.Name)
    End Sub
    ''' <summary>
    ''' Opens open payables due today only, matching the pending figure of Atualiza_Hoje.
    ''' </summary>
    Private Sub lblValorPendenteHoje_Click(sender As Object, e As EventArgs) Handles lblValorPendenteHoje.Click
        mForms.cForms.openChildForm(fConsultaPagar)
        fConsultaPagar.chkCAbertas.Checked = True
        fConsultaPagar.chkCPagas.Checked = False
        ' These pickers receive Date.Now directly rather than a formatted string.
        fConsultaPagar.dtVDataInicio.Value = Date.Now
        fConsultaPagar.dtVDataFinal.Value = Date.Now

        fConsultaPagar.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Uses the same single-day range with only paid items checked, matching the paid figure of
    ''' Atualiza_Hoje.
    ''' </summary>
    Private Sub lblValorPagoHoje_Click(sender As Object, e As EventArgs) Handles lblValorPagoHoje.Click
        mForms.cForms.openChildForm(fConsultaPagar)
        fConsultaPagar.chkCAbertas.Checked = False
        fConsultaPagar.chkCPagas.Checked = True
        fConsultaPagar.dtVDataInicio.Value = Date.Now
        fConsultaPagar.dtVDataFinal.Value = Date.Now

        fConsultaPagar.btnAtualizar.PerformClick()
    End Sub
    ''' <summary>
    ''' Opens the operations query on screen with the same "Venda Reserva" filter and no dates that
    ''' produced the conditional total.
    ''' </summary>
    Private Sub lblQtdCondicional_Click(sender As Object, e As EventArgs) Handles lblValorCondicional.Click, lblQtdCondicional.Click
        mForms.cForms.openChildForm(fConsultaOperacoes)
        With fConsultaOperacoes
            mForms.cCombobox.SetIndex(.cboTipo, "Venda Reserva", -1)
        End With
        fConsultaOperacoes.dtODataInicio.Checked = False
        fConsultaOperacoes.dtODataFinal.Checked = False

        ' Fills the grid directly, since this form is refreshed through Preenche_grdOperacoes
        ' rather than a button click.
        fConsultaOperacoes.Preenche_grdOperacoes()
    End Sub
    ''' <summary>
    ''' Opens receivables from 01/01/2022 to yesterday with plan account code "100", mirroring
    ''' Atualiza_ReceberVendas.
    ''' </summary>
    Private Sub lblQtdReceberVendas_Click(sender As Object, e As EventArgs) Handles lblQtdReceberVendas.Click, lblValorReceberVendas.Click, Label6.Click
        mForms.cForms.openChildForm(fConsultaReceber)
        ' The date is assigned as day-first text and converted implicitly under the current
        ' culture.
        fConsultaReceber.dtVDataInicio.Value = "01/01/2022"
        fConsultaReceber.dtVDataFinal.Value = cFormat.DataMySQL(Date.Now.AddDays(-1))
        fConsultaReceber.txtCodigoPC.Text = "100"
        ' Looks up the plan account code entered above before the search runs.
        fConsultaReceber.Procura_PlanoContas()

        fConsultaReceber.btnAtualizar.PerformClick()

    End Sub
End Class
