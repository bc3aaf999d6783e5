Imports System.Drawing
Imports SolviVo.mForms

''' <summary>
''' Regras comuns em que as telas se apoiam: formatos pt-BR de moeda e data, escolha de item de
''' combo por valor ou texto e a limpeza das telas.
''' </summary>
Public Class SharedTests

    <Fact>
    Public Sub Moeda_e_datas_no_formato_da_tela_e_do_MySQL()
        ' pt-BR money format with a dot for thousands, a comma for decimals and two places:
        ' 1234.556 rounds to "1.234,56".
        Assert.Equal("1.234,56", cFormat.Moeda(1234.556))
        ' A text amount already in pt-BR comes back formatted the same way. The second argument is
        ' the text returned for an empty input.
        Assert.Equal("1.234,56", cFormat.Moeda("1234,56", "", -1))
        ' An empty input gives the fallback text "0,00".
        Assert.Equal("0,00", cFormat.Moeda("", "0,00", -1))
        ' MoedaMySQL turns a pt-BR amount into the database form, with no thousands separator, a
        ' dot for decimals and padding to two places: "1.234,5" becomes "1234.50".
        Assert.Equal("1234.50", cFormat.MoedaMySQL("1.234,5", ""))

        ' Dates show as dd/MM/yyyy with leading zeros.
        Assert.Equal("05/03/2024", cFormat.Data(New Date(2024, 3, 5)))
        ' Eight bare digits are read as ddMMyyyy.
        Assert.Equal("05/03/2024", cFormat.Data("05032024"))
        ' An impossible date such as 31 February gives an empty string, not an exception.
        Assert.Equal("", cFormat.Data("31/02/2024"))
        ' DataMySQL reorders dd/MM/yyyy into yyyy-MM-dd.
        Assert.Equal("2024-03-05", cFormat.DataMySQL("05/03/2024"))
    End Sub

    <Fact>
    Public Sub SetIndex_escolhe_por_valor_ou_por_texto()
        Using vCbo As New ComboBox
            cCombobox.AddItem(vCbo, "Venda Reserva", "VDR")
            cCombobox.AddItem(vCbo, "Pedidos", "VND")
            ' This item is added straight to Items with leading spaces and no value. Only its
            ' trimmed text can match it, as checked further down.
            vCbo.Items.Add("                  4,75")

            ' SetIndex returns the index it selects. Here it matches "VND" against the stored
            ' values.
            Assert.Equal(1, cCombobox.SetIndex(vCbo, "VND", -1))
            Assert.Equal("Pedidos", cCombobox.GetTexto(vCbo))
            ' No value equals "Venda Reserva", so the match falls to the item text.
            Assert.Equal(0, cCombobox.SetIndex(vCbo, "Venda Reserva", -1))
            Assert.Equal("VDR", cCombobox.GetValue(vCbo))
            ' The same SetIndex, called as an extension method, finds the padded item by its
            ' trimmed text "4,75".
            Assert.Equal(2, vCbo.SetIndex("4,75", 0))
            ' With no match on value or text the result is -1, and GetValue then gives "".
            Assert.Equal(-1, cCombobox.SetIndex(vCbo, "Outro", -1))
            Assert.Equal("", cCombobox.GetValue(vCbo))
        End Using
    End Sub

    <Fact>
    Public Sub Clear_esvazia_campos_e_labels_de_resultado_e_mantem_o_titulo()
        Using vForm As New Form
            Dim vTitulo As New Label With {.Name = "lblTitulo", .Text = "Contas Pagar"}
            ' A result label with a grey background; Clear empties its text.
            Dim vCliente As New Label With {.Name = "lblCliente", .Text = "Fulano", .BackColor = Color.FromArgb(234, 234, 234)}
            ' A hidden label is emptied too.
            Dim vIdOp As New Label With {.Name = "lblIdOp", .Text = "15", .Visible = False}
            ' A label on a transparent background whose text is "0,00" still reads "0,00" after
            ' Clear.
            Dim vTotal As New Label With {.Name = "lblTotal", .Text = "0,00", .BackColor = Color.Transparent}
            Dim vTexto As New TextBox With {.Name = "txtCPF", .Text = "123"}
            vForm.Controls.AddRange(New Control() {vTitulo, vCliente, vIdOp, vTotal, vTexto})

            cForms.Clear(vForm)

            Assert.Equal("", vTexto.Text)
            Assert.Equal("", vCliente.Text)
            Assert.Equal("", vIdOp.Text)
            Assert.Equal("0,00", vTotal.Text)
            ' The title label keeps its text.
            Assert.Equal("Contas Pagar", vTitulo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PN_BtnFA_marcado_de_novo_pelo_codigo_volta_a_cor_ao_marcar_outro_do_grupo()
        Using vPainel As New Panel
            Dim vEstorno As New PN_BtnFA With {.Name = "btnOpEstorno", .BackColor = Color.Navy, .PN_ColorChecked = Color.SkyBlue}
            Dim vOutros As New PN_BtnFA With {.Name = "btnOpOutros", .BackColor = Color.Navy, .PN_ColorChecked = Color.SkyBlue}
            vPainel.Controls.AddRange(New Control() {vEstorno, vOutros})

            ' O clique marca o botão e fEmissaoNFe.btnEstornoClick marca de novo.
            vEstorno.PN_Checked = True
            ' A second True on a button that is already checked must not stop it from going back
            ' to its own colour later.
            vEstorno.PN_Checked = True
            vOutros.PN_Checked = True

            ' Checking another button in the same panel puts the first back to its BackColor
            ' (Navy), and the newly checked one takes PN_ColorChecked.
            Assert.Equal(Color.Navy.ToArgb, vEstorno.BackColor.ToArgb)
            Assert.Equal(Color.SkyBlue.ToArgb, vOutros.BackColor.ToArgb)
        End Using
    End Sub

    <Fact>
    Public Sub FillTable_com_condicao_de_maior_ou_menor_filtra_as_linhas()
        TestDb.Inicia()
        Dim vBD As New cBancoDados(vgADOComLoc)
        ' The condition with "<" must reach the query as a filter. A user with an Id below 1 would
        ' break the expected zero rows.
        Assert.Equal(0, vBD.FillTable("usuarios", "Id < 1").Rows.Count)
    End Sub

    ' Inventário mensal: a compra que leva um saldo negativo de volta a zero não aborta a geração.
    <Fact>
    Public Sub Inventario_mensal_com_compra_que_zera_saldo_negativo()
        TestDb.Inicia()
        ' Le also runs the set-up statements; for a delete or insert, the returned table is simply
        ' empty.
        Le("Delete from produtos Where CodigoProduto = '990031' or Id = 990031")
        Le("Delete from produtos_movestoquef Where CodigoProduto = '990031'")
        Le("Delete from produtos_inventario Where CodigoProduto = '990031'")
        Le("Insert into produtos (Id, CodigoProduto, Descricao, Unidade, TipoItem, Ativo, PrecoVenda) Values (990031, '990031', 'Produto 990031', 'UN', '00', 1, 10)")
        ' Two months back, so the whole month lies in the past when the inventory is generated.
        Dim vMes As Date = Date.Today.AddMonths(-2)
        ' A sale of 5 with no stock on day 5 drives the balance to -5.
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-NEG", New Date(vMes.Year, vMes.Month, 5), vgEmpresaCodigo, "990031", 5, "S", "Venda", "")
        ' A purchase of 5 at cost 20 on day 10 brings the balance from -5 back to 0.
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-NEG", New Date(vMes.Year, vMes.Month, 10), vgEmpresaCodigo, "990031", 5, "E", "Compra", "", 20)

        cBDEstoque.Gerar_InventarioPI2(vgADOComLoc, vgEmpresaCodigo)

        ' The inventory snapshot is dated at the last day of that month (Data_MesFim).
        Dim vFoto = Le("Select EstoqueContado from produtos_inventario Where CodigoProduto = '990031' and DataInventario = @p0", cFuncoes.Data_MesFim(vMes).Date)
        Assert.Equal(1, vFoto.Rows.Count)
        ' The counted stock is 0, not negative.
        Assert.Equal(0.0, CDbl(vFoto.Rows(0)(0)))
    End Sub

    ' A posição escolhe entre os elementos da mesma tag e classe, a contar de zero.
    <Fact>
    Public Sub Get_HtmlNodebyTagClass_pega_o_elemento_da_posicao()
        Dim vHtml As String = "<div><span class='preco'>10,00</span><span class='preco'>12,50</span></div>"
        ' With no position given the first match (position 0) is taken.
        Assert.Equal("10,00", cHTML.Get_HtmlNodebyTagClass(vHtml, "span", "preco"))
        Assert.Equal("12,50", cHTML.Get_HtmlNodebyTagClass(vHtml, "span", "preco", 1))
        ' Position 2 is past the two matching spans and gives Nothing.
        Assert.Null(cHTML.Get_HtmlNodebyTagClass(vHtml, "span", "preco", 2))
    End Sub

End Class
