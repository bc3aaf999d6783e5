' Declares, as Friend WithEvents fields, the controls of a Windows Forms form: tab controls with
' their pages, data grids with text columns, date pickers, labels, a combo box, a check box, a
' link label, and buttons and text boxes of the PN_BtnFA and PN_Text types. The Imports let code
' in this class use members of cImagens, cTema and cEndereco without qualifying them. A few
' private fields sit beside the controls and hold state that the class's other members share.
Imports FontAwesome.Sharp
Imports SolviVo.clsGeralNET.cArquivoImagem.cImagens
Imports SolviVo.MainFrame.cTema
Imports SolviVo.fClientesCad.cEndereco

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fClientesCad
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause on these fields receive the controls' events,
    ''' and assigning another instance to a field detaches those handlers from the old control and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents btnFindProf As PN_BtnFA
    Friend WithEvents lblProfissao As Label
    Friend WithEvents tabFJ As PN_Tab
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    ''' <summary>
    ''' Grid columns are kept as fields so that code can reach a column by its field name instead of
    ''' by its index in the grid's column collection.
    ''' </summary>
    Friend WithEvents cNome As DataGridViewTextBoxColumn
    Friend WithEvents cRelacao As DataGridViewTextBoxColumn
    Friend WithEvents cNascimento As DataGridViewTextBoxColumn
    Friend WithEvents cTelefone As DataGridViewTextBoxColumn
    Friend WithEvents cEMail As DataGridViewTextBoxColumn
    Friend WithEvents txtProfissao As PN_Text
    Friend WithEvents btnAddProf As PN_BtnFA
    Friend WithEvents btnAVender As PN_BtnFA
    Friend WithEvents tabAbas0 As PN_Tab
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Label5 As Label
    Friend WithEvents dtODataFinal As DateTimePicker
    Friend WithEvents dtODataInicio As DateTimePicker
    Friend WithEvents grdOperacoes As DataGridView
    Friend WithEvents grdProdutos As DataGridView
    Friend WithEvents Label25 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents grdResumoMensal As DataGridView
    Friend WithEvents btnAtualizar As PN_BtnFA
    Friend WithEvents pCodigoProduto As DataGridViewTextBoxColumn
    Friend WithEvents pDescricaoProduto As DataGridViewTextBoxColumn
    Friend WithEvents pQtdProd As DataGridViewTextBoxColumn
    Friend WithEvents pValorTotal As DataGridViewTextBoxColumn
    Friend WithEvents cId As DataGridViewTextBoxColumn
    Friend WithEvents cTipoOp As DataGridViewTextBoxColumn
    Friend WithEvents colDFe As DataGridViewTextBoxColumn
    Friend WithEvents colCodSefaz As DataGridViewTextBoxColumn
    Friend WithEvents cDataOp As DataGridViewTextBoxColumn
    Friend WithEvents cCodigoVendedor As DataGridViewTextBoxColumn
    Friend WithEvents colVendedor As DataGridViewTextBoxColumn
    Friend WithEvents cCodigoCliente As DataGridViewTextBoxColumn
    Friend WithEvents cNomeCliente As DataGridViewTextBoxColumn
    Friend WithEvents cTotalLiquido As DataGridViewTextBoxColumn
    Friend WithEvents cValorTele As DataGridViewTextBoxColumn
    Friend WithEvents cObservacao As DataGridViewTextBoxColumn
    Friend WithEvents cTotalBruto As DataGridViewTextBoxColumn
    Friend WithEvents cDescontoPerc As DataGridViewTextBoxColumn
    Friend WithEvents cDescontoRS As DataGridViewTextBoxColumn
    Friend WithEvents cSituacao As DataGridViewTextBoxColumn
    Friend WithEvents grdPagamentos As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents colrMesAno As DataGridViewTextBoxColumn
    Friend WithEvents colRQuantidade As DataGridViewTextBoxColumn
    Friend WithEvents colrValorTotal As DataGridViewTextBoxColumn
    Friend WithEvents txtGrupo As PN_Text
    Friend WithEvents cboTermoLGPD As ComboBox
    Friend WithEvents btnFindGrupo As PN_BtnFA
    Friend WithEvents Label26 As Label
    Friend WithEvents lblGrupo As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents btnAddEsporte As PN_BtnFA
    Friend WithEvents txtEsporte As PN_Text
    Friend WithEvents btnFindEsporte As PN_BtnFA
    Friend WithEvents lblEsporte As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents chkSubstituto As CheckBox
    Friend WithEvents btnAReceber As PN_BtnFA
    Friend WithEvents LblReceita As LinkLabel

    ''' <summary>
    ''' Declared with Dim at class level, these are private instance fields, so the two Booleans
    ''' start as False and the cBancoDados reference starts as Nothing until some member assigns
    ''' them.
    ''' </summary>
    Dim vLoad         As Boolean
    Dim vlADOCom      As cBancoDados
    Dim varExigeCPF   As Boolean

#Region "Privilégios"
    ''' <summary>
    ''' Typed by a class nested in fClientesCad, it holds Nothing until assigned, so reading any of
    ''' its members before that assignment throws a NullReferenceException.
    ''' </summary>
    Private vPermissoes As fClientesCad.cPermissoes
#End Region

End Class
