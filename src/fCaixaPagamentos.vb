Imports System.Data.OleDb
Imports HtmlAgilityPack
Imports System.Net.Mail
Imports BarcodeLib
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports Newtonsoft.Json


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fCaixaPagamentos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As Friend WithEvents fields, these controls can be wired to handlers through Handles
    ''' clauses, and any code in the same assembly can reach them; assigning a new instance to one
    ''' of these fields unhooks those handlers from the old object and hooks them to the new one.
    ''' </summary>
    Friend WithEvents btnASuprimento As PN_BtnFA
    ''' <summary>
    ''' These three text box columns show their cell values as text, so any numbers appear in
    ''' whatever string form the cell value formats to.
    ''' </summary>
    Friend WithEvents rFormaPagamento As DataGridViewTextBoxColumn
    Friend WithEvents rQuantidade As DataGridViewTextBoxColumn
    Friend WithEvents rValorTotal As DataGridViewTextBoxColumn
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Label3 As Label
    Friend WithEvents btnAlterar As PN_BtnFA
    Friend WithEvents Label7 As Label
    Friend WithEvents cboEFormaPagamento As ComboBox
    Friend WithEvents btnEstoqueEdit As PN_BtnFA
    Friend WithEvents Label21 As Label
    Friend WithEvents lblEDocumento As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents lblEValor As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents lblEFormaPagAtual As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents lblEData As Label
    Friend WithEvents txtEComplemento As PN_Text
    Friend WithEvents Label25 As Label
    Friend WithEvents lblEId As Label
    ''' <summary>
    ''' A DataGridView renders its columns in the order they sit in its Columns collection, not the
    ''' order the column fields are declared here.
    ''' </summary>
    Friend WithEvents grdCaixaDet As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents cboFFormaPagamento As ComboBox
    Friend WithEvents Label18 As Label
    Friend WithEvents btnFiltrar As PN_BtnFA
    Friend WithEvents cboFOrigemPag As ComboBox
    Friend WithEvents txtFComplemento As PN_Text
    Friend WithEvents Label20 As Label
    Friend WithEvents LblSaldoCx As Label
    Friend WithEvents btnAtualizar As PN_BtnFA
    Friend WithEvents lblFCaixaDest As Label
    Friend WithEvents Label26 As Label
    ''' <summary>
    ''' Like the three earlier column fields, these eight are DataGridViewTextBoxColumn fields that
    ''' show their cell values as text.
    ''' </summary>
    Friend WithEvents dId As DataGridViewTextBoxColumn
    Friend WithEvents dDataMovimento As DataGridViewTextBoxColumn
    Friend WithEvents dFormaPagamento As DataGridViewTextBoxColumn
    Friend WithEvents dOrigemPagamento As DataGridViewTextBoxColumn
    Friend WithEvents dDescricao As DataGridViewTextBoxColumn
    Friend WithEvents dComplemento As DataGridViewTextBoxColumn
    Friend WithEvents dValor As DataGridViewTextBoxColumn
    Friend WithEvents dDocumentoOrigem As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Unlike the other buttons, this one is an IconButton from the FontAwesome.Sharp library.
    ''' </summary>
    Friend WithEvents btnDemonstrativo As FontAwesome.Sharp.IconButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblResumotxt As Label
    Friend WithEvents LblTotalSeq As Label

    ''' <summary>
    ''' Declared without New, this connection holder stays Nothing until an instance is assigned, so
    ''' any member call made earlier throws a NullReferenceException.
    ''' </summary>
    Dim vlADOCom As cBancoDados

End Class
