' Declares fields for the form class fProdutosCad: many controls (tab pages, labels, buttons, text
' boxes, date pickers, a check box, a combo box and a grid with two text columns), each declared
' Friend WithEvents, plus three private state fields. No procedures are declared here, so every
' field keeps its default value until something assigns it.
Imports System.Drawing.Printing
Imports System.Net.WebRequestMethods
Imports FontAwesome.Sharp
Imports HtmlAgilityPack
Imports MySql.Data.MySqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fProdutosCad
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, and WithEvents means
    ''' that assigning a new object to one of these fields moves any Handles-bound handlers from the
    ''' old object to the new one.
    ''' </summary>
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents btnFindETLocalOrig As PN_BtnFA
    Friend WithEvents lblEBCusto As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents lblEBEstoqueA As Label
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Label14 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents dtPDataFinal As DateTimePicker
    Friend WithEvents dtPDataInicio As DateTimePicker
    Friend WithEvents btnLimparPromocao As PN_BtnFA
    Friend WithEvents btnSalvarPromocao As PN_BtnFA
    Friend WithEvents txtPromocao As PN_Text
    Friend WithEvents Label38 As Label
    Friend WithEvents btnAPromocao As PN_BtnFA
    Friend WithEvents btnPromocao As PN_BtnFA
    Friend WithEvents chkCodBarras As CheckBox
    Friend WithEvents Label36 As Label
    Friend WithEvents grdEstoque As DataGridView
    Friend WithEvents colLocal As DataGridViewTextBoxColumn
    Friend WithEvents colQuantidade As DataGridViewTextBoxColumn
    Friend WithEvents btnLConsEstoque As PN_BtnFA
    Friend WithEvents btnRelatorio As PN_BtnFA
    Friend WithEvents btnBalanca As PN_BtnFA
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents tabTopo As PN_Tab
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents Label24 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents btnFilizola As PN_BtnFA
    Friend WithEvents lblStatusBalancas As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents txtCusto As PN_Text
    Friend WithEvents txtMinimo As PN_Text
    Friend WithEvents Label41 As Label
    Friend WithEvents txtReferencia As PN_Text
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents cboTipoItem As ComboBox
    Friend WithEvents Label44 As Label
    Friend WithEvents txtCodigoCliente As PN_Text
    Friend WithEvents btnFindCliente As PN_BtnFA
    Friend WithEvents lblCliente As Label
    Friend WithEvents txtRecorrencia As PN_Text
    Friend WithEvents LblRecorrencia As Label
    Friend WithEvents btnRecorrencia As PN_BtnFA

    ''' <summary>
    ''' Dim at class level makes vLoad Private, and as a Boolean it starts as False when the form is
    ''' created.
    ''' </summary>
    Dim vLoad As Boolean

#Region "Declarations"
    ''' <summary>
    ''' Holds a cBancoDados reference that is Nothing until assigned, so it must be set before any
    ''' member is called through it.
    ''' </summary>
    Private vlADOCom As cBancoDados
    ''' <summary>
    ''' Class-level Dim, so Private; a Double field starts at 0.0 until assigned.
    ''' </summary>
    Dim varPrecoAnterior As Double
#End Region

End Class
