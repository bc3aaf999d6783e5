''' <summary>
''' Lists the current day's pre-sale operations in a grid and hands a selected one to other forms
''' for selling, confirming or invoice emission. On first activation the form picks the web or local
''' database connection, positions itself over fPrincipal's body and loads the grid; Atualiza_Geral
''' repeats the connection choice and reload on demand. Preenche_grdOperacoes builds its query from
''' ConfigWhere, fills grdOperacoes and then calls Pinta_grdOperacoes to restyle and relabel cells.
''' Each action button passes the selected row's cId to fOperacoesInt or fEmissaoNFe and calls that
''' form's Procura_Operacao before anything else.
''' </summary>
Public Class fBodyCaixa

    ''' <summary>
    ''' Set on the first activation so that positioning and the initial load happen once, while
    ''' later activations only reopen the connection.
    ''' </summary>
    Dim vLoad As Boolean = False
    ''' <summary>
    ''' Reassigned from varServidorWebBool on every activation and refresh, so each query uses the
    ''' server choice current at that moment.
    ''' </summary>
    Dim vlADOCom As cBancoDados

    Private Sub fBodyFinanceiro_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If varServidorWebBool = True Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
        vlADOCom.OpenBD("")

        If Not vLoad Then
            vLoad = True
            ' Places the form a third of the spare body height below the title panel; for example,
            ' a body 600 high and a form 300 high give an offset of 100.
            Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + (fPrincipal.pnlBody.Height - Me.Height) / 3
            Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

            ' Lets the moved form repaint before the query blocks the UI thread.
            Application.DoEvents()

            Atualiza_Geral()

        Else
        End If

    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Atualiza_Geral()
    End Sub

    Sub Atualiza_Geral()
        If varServidorWebBool = True Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
        vlADOCom.OpenBD("")

        Preenche_grdOperacoes()
    End Sub

    Private Function ConfigWhere() As String
        ' Because opinternai comes from a LEFT JOIN, a header with no matching item has a NULL Id,
        ' which fails this test, so such headers are dropped from the result.
        Dim vSQL As String = "Where opinternai.Id <> '' "

        ' Together with the next line, this bounds DataOperacao to the whole current day, from
        ' 00:00:00 to 23:59:59.
        vSQL &= "And opinternac.DataOperacao >= '" & cFormat.DataMySQL(Date.Now) & " 00:00:00' "
        vSQL &= "And opinternac.DataOperacao <= '" & cFormat.DataMySQL(Date.Now) & " 23:59:59' "

        vSQL &= "And (opinternac.CodigoTipoOp = 'PRE') "

        Return vSQL
    End Function

    Sub Preenche_grdOperacoes()
        Dim vCmd As String
        Dim vWhere As String = ConfigWhere()

        ' Collapses the one-to-many join with opinternai to one row per opinternac header.
        vWhere &= "Group By opinternac.Id "

        Dim vSQLJoin As String = ""
        ' Items point to their header by text, so header Id 15 matches Id_Referencia 'OPC-15'.
        vSQLJoin &= "LEFT JOIN opinternai ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id)  "

        vSQLJoin &= "LEFT JOIN usuarios ON usuarios.codigo = opinternac.CodigoVendedor "

        vCmd = "Select opinternac.*, usuarios.nome as NomeVendedor from opinternac "
        vCmd &= vSQLJoin & vWhere
        Dim dtDados As DataTable = vlADOCom.FillTable(vCmd)


        ' With more than 2000 rows the method returns before touching the grid, so the previous
        ' contents stay on screen.
        If dtDados.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", MsgBoxStyle.Information, "Aviso")
            Exit Sub
        End If

        ' The loading label is shown while the grid is filled and is also passed to Fill.
        lblCarregando.Visible = True
        grdOperacoes.Visible = False
        mForms.cGridview.Fill(grdOperacoes, dtDados, lblCarregando)
        grdOperacoes.Visible = True
        lblCarregando.Visible = False

        Pinta_grdOperacoes()
    End Sub

    Private Sub Pinta_grdOperacoes()

        Dim vSoma As Double = 0
        Dim vSomaTele As Double = 0

        For i = 0 To grdOperacoes.Rows.Count - 1

            ' A situation of "2" strikes through and colours every cell of the row.
            If grdOperacoes.Rows(i).Cells("cSituacao").FormattedValue = "2" Then 'Cancelado.
                For x = 0 To grdOperacoes.Columns.Count - 1
                    grdOperacoes.Rows(i).Cells(x).Style.ForeColor = Color.Firebrick
                    grdOperacoes.Rows(i).Cells(x).Style.Font = New Font("Segoe UI", 10, FontStyle.Strikeout Or FontStyle.Italic)
                Next
            End If

            ' Replaces the stored date with text that keeps only the day of the month and the
            ' time.
            grdOperacoes.Rows(i).Cells("cDataOp").Value = Format(CDate(grdOperacoes.Rows(i).Cells("cDataOp").Value), "dd - HH:mm:ss")

            grdOperacoes.Rows(i).Cells("cTipoOp").Style.Font = New Font("Segoe UI", 10, FontStyle.Bold)
            ' Each known code gets a short label and a colour; any other code keeps its text and
            ' is only bolded.
            Select Case grdOperacoes.Rows(i).Cells("cTipoOp").FormattedValue
                Case "ORC"
                    grdOperacoes.Rows(i).Cells("cTipoOp").Style.ForeColor = Color.SteelBlue
                    grdOperacoes.Rows(i).Cells("cTipoOp").Value = "Orç"

                Case "PRE"
                    grdOperacoes.Rows(i).Cells("cTipoOp").Style.ForeColor = Color.Black
                    grdOperacoes.Rows(i).Cells("cTipoOp").Value = "Pré"

                Case "VDR"
                    grdOperacoes.Rows(i).Cells("cTipoOp").Style.ForeColor = Color.IndianRed
                    grdOperacoes.Rows(i).Cells("cTipoOp").Value = "Res"

                Case "VND"
                    grdOperacoes.Rows(i).Cells("cTipoOp").Style.ForeColor = Color.SeaGreen
                    grdOperacoes.Rows(i).Cells("cTipoOp").Value = "Ped"

                Case "EST"
                    grdOperacoes.Rows(i).Cells("cTipoOp").Style.ForeColor = Color.Firebrick
                    grdOperacoes.Rows(i).Cells("cTipoOp").Value = "Est"

            End Select

            ' The zero test only matches when the value is formatted with a comma as the decimal
            ' separator.
            If grdOperacoes.Rows(i).Cells("cValorTele").FormattedValue = "0,00" Then
                grdOperacoes.Rows(i).Cells("cValorTele").Style.ForeColor = Color.Silver
                grdOperacoes.Rows(i).Cells("cValorTele").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic)
            End If

            grdOperacoes.Rows(i).Cells("cTotalBruto").Style.ForeColor = Color.Silver
            grdOperacoes.Rows(i).Cells("cTotalBruto").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic)

            grdOperacoes.Rows(i).Cells("cDescontoRS").Style.ForeColor = Color.Silver
            grdOperacoes.Rows(i).Cells("cDescontoRS").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic)

            ' Cells whose formatted text does not parse as a number are left out of the running
            ' sums.
            If IsNumeric(grdOperacoes.Rows(i).Cells("cTotalLiquido").FormattedValue) Then vSoma = vSoma + grdOperacoes.Rows(i).Cells("cTotalLiquido").FormattedValue
            If IsNumeric(grdOperacoes.Rows(i).Cells("cValorTele").FormattedValue) Then vSomaTele = vSomaTele + grdOperacoes.Rows(i).Cells("cValorTele").FormattedValue


        Next

    End Sub

    Private Sub btnVender_Click(sender As Object, e As EventArgs) Handles btnVender.Click
        ' With no selected row, the handler does nothing.
        If IsNothing(grdOperacoes.CurrentRow) Then
            Exit Sub
        End If

        Call cForms.openChildForm(fOperacoesInt)

        fOperacoesInt.lblIdOp.Text = grdOperacoes.CurrentRow.Cells("cId").FormattedValue
        fOperacoesInt.Procura_Operacao()

        ' Only an operation that loads as "Pré-Venda" is sent on to the sale step.
        If fOperacoesInt.LblOperacao.Text = "Pré-Venda" Then
            fOperacoesInt.Vender_Click(Nothing)
        End If
    End Sub

    Private Sub btnEmitir_Click(sender As Object, e As EventArgs) Handles btnEmitir.Click

        If IsNothing(grdOperacoes.CurrentRow) Then
            Exit Sub
        End If

        Call cForms.openChildForm(fEmissaoNFe)

        fEmissaoNFe.lblIdOp.Text = grdOperacoes.CurrentRow.Cells("cId").FormattedValue
        fEmissaoNFe.Procura_Operacao()

    End Sub

    Private Sub btnConfirmar_Click(sender As Object, e As EventArgs) Handles btnConfirmar.Click
        If IsNothing(grdOperacoes.CurrentRow) Then
            Exit Sub
        End If

        Call cForms.openChildForm(fOperacoesInt)

        fOperacoesInt.lblIdOp.Text = grdOperacoes.CurrentRow.Cells("cId").FormattedValue
        fOperacoesInt.Procura_Operacao()

        If fOperacoesInt.LblOperacao.Text = "Pré-Venda" Then
            fOperacoesInt.Vender_Click(Nothing)
        End If

        ' This differs from btnVender only by turning off printing on the opened form after the
        ' sale step.
        fOperacoesInt.btnImprimir.Enabled = False
    End Sub
End Class
