Imports SolviVo.BancoDados
Imports SolviVo.clsGeral
Imports SolviVo.NFe_VeltaTia
Imports System.Data.OleDb
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fComprasAdd
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach this control directly. Because the field
    ''' is declared WithEvents, any method in the class with a Handles btnCalcSTPF clause is
    ''' attached to whichever instance the field holds. Assigning another button moves the handler
    ''' to it and detaches the old one.
    ''' </summary>
    Friend WithEvents btnCalcSTPF As PN_BtnFA
    ''' <summary>
    ''' This field is also WithEvents, so handlers naming txtDespesasST follow the field when it is
    ''' reassigned, and no such handler runs while the field is Nothing.
    ''' </summary>
    Friend WithEvents txtDespesasST As PN_Text
    ''' <summary>
    ''' Each grid column from here on is held in its own field, so code can reach a column through
    ''' the field rather than by index, and moving columns in the grid does not change which column
    ''' a reference points to. Cell values in these text box columns come back through the
    ''' Object-typed Value property and need converting before arithmetic.
    ''' </summary>
    Friend WithEvents coltItem As DataGridViewTextBoxColumn
    Friend WithEvents coltCodigo As DataGridViewTextBoxColumn
    Friend WithEvents coltDescricao As DataGridViewTextBoxColumn
    Friend WithEvents coltValorUnitario As DataGridViewTextBoxColumn
    Friend WithEvents coltCustoUnitario As DataGridViewTextBoxColumn
    Friend WithEvents coltCFOP As DataGridViewTextBoxColumn
    Friend WithEvents coltDescCFOP As DataGridViewTextBoxColumn
    Friend WithEvents coltNCMProd As DataGridViewTextBoxColumn
    Friend WithEvents coltNCM_XML As DataGridViewTextBoxColumn
    Friend WithEvents coltCST_ICMSCad As DataGridViewTextBoxColumn
    Friend WithEvents coltCST_ICMSXml As DataGridViewTextBoxColumn
    Friend WithEvents coltDescICMS As DataGridViewTextBoxColumn
    Friend WithEvents coltCST_PISProd As DataGridViewTextBoxColumn
    Friend WithEvents coltCST_PIS As DataGridViewTextBoxColumn
    Friend WithEvents coltDescPIS_Cofins As DataGridViewTextBoxColumn
    Friend WithEvents coltPercIPI As DataGridViewTextBoxColumn
    Friend WithEvents coltValorIPI As DataGridViewTextBoxColumn
    Friend WithEvents coltBaseICMSNormal As DataGridViewTextBoxColumn
    Friend WithEvents coltPercICMSNormal As DataGridViewTextBoxColumn
    Friend WithEvents coltValorICMSNormal As DataGridViewTextBoxColumn
    Friend WithEvents coltDifICMS_Int As DataGridViewTextBoxColumn
    Friend WithEvents coltBaseICMSST As DataGridViewTextBoxColumn
    Friend WithEvents coltPercICMSST As DataGridViewTextBoxColumn
    Friend WithEvents coltValorICMSST As DataGridViewTextBoxColumn
    Friend WithEvents coltMVAST As DataGridViewTextBoxColumn
    Friend WithEvents coltDescontos As DataGridViewTextBoxColumn
    Friend WithEvents coltFrete As DataGridViewTextBoxColumn
    Friend WithEvents coltDespesa As DataGridViewTextBoxColumn
    Friend WithEvents coltCSTICMSDesc As DataGridViewTextBoxColumn
    Friend WithEvents coltpCSTCadProd As DataGridViewTextBoxColumn
    Friend WithEvents coltpDiferencaICMS As DataGridViewTextBoxColumn
    Friend WithEvents coltpSugestao As DataGridViewTextBoxColumn
    Friend WithEvents coltpPISCofins As DataGridViewTextBoxColumn
    Friend WithEvents coltpDespesaCC As DataGridViewTextBoxColumn
    Friend WithEvents coltpCusto As DataGridViewTextBoxColumn
    Friend WithEvents coltpMargem As DataGridViewTextBoxColumn
    Friend WithEvents coltpCustoMedio As DataGridViewTextBoxColumn
    Friend WithEvents coltpEstoque As DataGridViewTextBoxColumn
    Friend WithEvents coltpDescricaoXML As DataGridViewTextBoxColumn
    Friend WithEvents coltpVenda As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Field declaration order does not set where a column shows in the grid. Display order follows
    ''' each column's DisplayIndex.
    ''' </summary>
    Friend WithEvents coltValorPIS As DataGridViewTextBoxColumn
    Friend WithEvents coltValorCofins As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Unlike btnCalcSTPF, this button is an IconButton from the FontAwesome.Sharp library. It is
    ''' still WithEvents, so its Handles clauses bind the same way.
    ''' </summary>
    Friend WithEvents btnMeuXML As FontAwesome.Sharp.IconButton

    ''' <summary>
    ''' Starts as Nothing, like every reference-type field, so it has to be assigned before any call
    ''' goes through it.
    ''' </summary>
    Dim vlADOCom As cBancoDados 'Banco de dados

    ''' <summary>
    ''' Starts as Nothing, not an empty string. VB's = operator treats Nothing and "" as equal, but
    ''' calling a member such as Length or Trim on it before it is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim varValorAnteriorCell As String

End Class
