' Declares the controls of a Windows Forms form, among them labels, a combo box, custom buttons, a
' text box, a date picker, a tab control with two pages and a set of grid columns, plus three
' private fields. Every control field is Friend WithEvents, so event handlers can bind to it
' through Handles clauses.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports FontAwesome.Sharp
Imports SolviVo.clsMetodosSAT
Imports HtmlAgilityPack
Imports System.Drawing.Printing
Imports SolviVo.cSATModel
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fConsultaPagar
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning another instance to any of these WithEvents fields moves Handles-bound handlers
    ''' from the old control to the new one, and setting a field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents lblCarregando As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblQtdContas As Label
    Friend WithEvents lblTotalValor As Label
    Friend WithEvents lblContP As Label
    Friend WithEvents lblContEB As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents cboLoja As ComboBox
    Friend WithEvents btnAConsulta As PN_BtnFA
    ''' <summary>
    ''' btnTitMenuH and btnTitMenuL are IconButton controls from the FontAwesome.Sharp library,
    ''' while the other buttons use the PN_BtnFA type.
    ''' </summary>
    Friend WithEvents btnTitMenuH As FontAwesome.Sharp.IconButton
    Friend WithEvents btnALiquidar As PN_BtnFA
    Friend WithEvents btnMFechar As PN_BtnFA
    Friend WithEvents btnTitMenuL As FontAwesome.Sharp.IconButton
    Friend WithEvents Label17 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents btnSelectAll As PN_BtnFA
    Friend WithEvents txtCaixa As PN_Text
    Friend WithEvents btnLiquidar As PN_BtnFA
    Friend WithEvents Label23 As Label
    Friend WithEvents btnFindCaixa As PN_BtnFA
    Friend WithEvents dtpPagamento As DateTimePicker
    Friend WithEvents Label24 As Label
    Friend WithEvents lblCaixa As Label
    Friend WithEvents tabCab As PN_Tab
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents btnAExcel As PN_BtnFA
    ''' <summary>
    ''' Of these grid columns, cSel alone is a checkbox column; every other one holds text cells.
    ''' </summary>
    Friend WithEvents cId As DataGridViewTextBoxColumn
    Friend WithEvents cSel As DataGridViewCheckBoxColumn
    Friend WithEvents cCodigoCliente As DataGridViewTextBoxColumn
    Friend WithEvents cNomeCliente As DataGridViewTextBoxColumn
    Friend WithEvents cNomeClienteX As DataGridViewTextBoxColumn
    Friend WithEvents cPago As DataGridViewTextBoxColumn
    Friend WithEvents cFaturamento As DataGridViewTextBoxColumn
    Friend WithEvents cDocumento As DataGridViewTextBoxColumn
    Friend WithEvents cTituloBoleto As DataGridViewTextBoxColumn
    Friend WithEvents cParcela As DataGridViewTextBoxColumn
    Friend WithEvents cVencimento As DataGridViewTextBoxColumn
    Friend WithEvents cValor As DataGridViewTextBoxColumn
    Friend WithEvents cValorPago As DataGridViewTextBoxColumn
    Friend WithEvents cDataPagamento As DataGridViewTextBoxColumn
    Friend WithEvents cDesconto As DataGridViewTextBoxColumn
    Friend WithEvents cAcrescimo As DataGridViewTextBoxColumn
    Friend WithEvents cTipoConta As DataGridViewTextBoxColumn
    Friend WithEvents cCodTipoConta As DataGridViewTextBoxColumn
    Friend WithEvents cCodPlanoContas As DataGridViewTextBoxColumn
    Friend WithEvents cPlanoContas As DataGridViewTextBoxColumn
    Friend WithEvents cCodCentroCusto As DataGridViewTextBoxColumn
    Friend WithEvents cCentroCusto As DataGridViewTextBoxColumn
    Friend WithEvents cObservacao As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes these fields private to the form; vLoad starts as False, and the
    ''' other two start as Nothing until assigned.
    ''' </summary>
    Dim vLoad As Boolean
    ''' <summary>
    ''' Unlike the controls, vlADOCom is not declared WithEvents, so no Handles clause can bind to
    ''' its events.
    ''' </summary>
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String

End Class
