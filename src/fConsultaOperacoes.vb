' Declares the controls and working fields of a Windows Forms form that shows operation data in
' grids: a product grid with code, description, quantity, CMV and total columns, a payments tab
' with its own grid and total label, and buttons for printing, returning and filtering by an
' internal group.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports FontAwesome.Sharp
Imports MessagingToolkit.QRCode.Codec
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports SolviVo.fAPIECF
Imports SolviVo.fcEmiteCupomAPI


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fConsultaOperacoes
    Inherits System.Windows.Forms.Form

    'Componente exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, methods with a Handles clause on them stay attached to
    ''' whatever instance the field holds; assigning a new control moves those handlers to it, and
    ''' assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents grdUsuarios As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents lblCMVTotal As Label
    Friend WithEvents pCodigoProduto As DataGridViewTextBoxColumn
    Friend WithEvents pDescricaoProduto As DataGridViewTextBoxColumn
    Friend WithEvents pQtdProd As DataGridViewTextBoxColumn
    Friend WithEvents pCMV As DataGridViewTextBoxColumn
    Friend WithEvents pValorTotal As DataGridViewTextBoxColumn
    Friend WithEvents btnImprimir As PN_BtnFA
    Friend WithEvents btnLNFe As FontAwesome.Sharp.IconButton
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label14 As Label
    Friend WithEvents lblTotalPagamentos As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents grdPagamentos As DataGridView
    Friend WithEvents txtGrupoInternoFt As PN_Text
    Friend WithEvents Label19 As Label
    Friend WithEvents lblGrupoInternoFt As Label
    Friend WithEvents btnFindGIFt As PN_BtnFA
    Friend WithEvents btnAPagamentos As PN_BtnFA
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents colSubPgtos As DataGridViewTextBoxColumn
    Friend WithEvents btnVoltarG As PN_BtnFA
    Friend WithEvents lblCarregando As Label
    Friend WithEvents colguCodigo As DataGridViewTextBoxColumn
    Friend WithEvents colguDescricao As DataGridViewTextBoxColumn
    Friend WithEvents colguC As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents colguValorTotal As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Starts as False, as Boolean fields do, until code in the class sets it.
    ''' </summary>
    Dim vLoad As Boolean
    ''' <summary>
    ''' Starts as Nothing and must be assigned before any of its members are used.
    ''' </summary>
    Dim vlADOCom As cBancoDados

    ''' <summary>
    ''' Starts as Nothing rather than an empty string, so a read before any assignment sees Nothing.
    ''' </summary>
    Dim varValorAnteriorCell As String
End Class
