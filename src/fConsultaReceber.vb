' Declares the controls of the fConsultaReceber form, as one part of its partial class: labels,
' PN_Text inputs, a combo box, panels, PN_BtnFA buttons and a set of DataGridViewTextBoxColumn
' fields, followed by three private fields. Nothing here creates a control or gives any field a
' value.
Imports System.Data.SqlClient
Imports BarcodeLib
Imports System.Drawing.Imaging
Imports System.Dynamic

Imports System.Net.Mail
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fConsultaReceber
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are declared WithEvents, so any method with a Handles clause naming one of these
    ''' controls is attached to it automatically, and is reattached if the field is later assigned a
    ''' different control.
    ''' </summary>
    Friend WithEvents Label9 As Label
    Friend WithEvents txtVendedor As PN_Text
    Friend WithEvents Label13 As Label
    Friend WithEvents cboFormato As ComboBox
    Friend WithEvents pnlBorda As Panel
    Friend WithEvents lblCarregando As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblQtdContas As Label
    Friend WithEvents lblTotalValor As Label
    Friend WithEvents lblContP As Label
    Friend WithEvents lblContEB As Label
    Friend WithEvents txtECLocal As PN_Text
    Friend WithEvents Label14 As Label
    Friend WithEvents lblECLocal As Label
    Friend WithEvents btnFindECLocal As PN_BtnFA
    ''' <summary>
    ''' The order of these declarations has no effect on the order of the grid's columns, which
    ''' comes from the order the columns are added to the grid.
    ''' </summary>
    Friend WithEvents cId As DataGridViewTextBoxColumn
    Friend WithEvents cCodigoCliente As DataGridViewTextBoxColumn
    Friend WithEvents cNomeCliente As DataGridViewTextBoxColumn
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
    Friend WithEvents colVendedor As DataGridViewTextBoxColumn
    Friend WithEvents cCodTipoConta As DataGridViewTextBoxColumn
    Friend WithEvents cCodPlanoContas As DataGridViewTextBoxColumn
    Friend WithEvents cPlanoContas As DataGridViewTextBoxColumn
    Friend WithEvents cCodCentroCusto As DataGridViewTextBoxColumn
    Friend WithEvents cCentroCusto As DataGridViewTextBoxColumn
    Friend WithEvents cObservacao As DataGridViewTextBoxColumn
    Friend WithEvents cEmpresaOrigem As DataGridViewTextBoxColumn
    Friend WithEvents btnAPagamentos As PN_BtnFA

    ''' <summary>
    ''' A class-level Dim is Private, so these fields are seen only inside fConsultaReceber. vLoad
    ''' starts as False, and vlADOCom and varValorAnteriorCell start as Nothing until code assigns
    ''' them.
    ''' </summary>
    Dim vLoad As Boolean
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String
End Class
