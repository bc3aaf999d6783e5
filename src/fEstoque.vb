' Holds, as fields of a partial Form class, the stock form's buttons, text boxes, labels, check
' boxes, combo boxes and grid columns, plus three private fields of form-level state that are not
' controls.
Imports FontAwesome.Sharp
Imports System.ComponentModel
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fEstoque
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means a method in this class with a Handles clause naming one of these fields is
    ''' detached from the old control and attached to the new one whenever the field is reassigned;
    ''' setting the field to Nothing leaves that event unhandled.
    ''' </summary>
    Friend WithEvents btnAtuParados As PN_BtnFA
    Friend WithEvents btnAParados As PN_BtnFA
    Friend WithEvents chkParadoPositivo As CheckBox
    Friend WithEvents txtGrupoInternoP As PN_Text
    Friend WithEvents lblGrupoInternoP As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents btnFindGP As PN_BtnFA
    ''' <summary>
    ''' These columns are typed DataGridViewTextBoxColumn, so each cell they create for a row is a
    ''' text box cell.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents cpUltimaData As DataGridViewTextBoxColumn
    Friend WithEvents btnImpParados As PN_BtnFA
    Friend WithEvents Label36 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents lblTotMovEntradas As Label
    Friend WithEvents lblTotMovSaidas As Label
    Friend WithEvents txtECLocal As PN_Text
    Friend WithEvents Label40 As Label
    Friend WithEvents lblECLocal As Label
    Friend WithEvents btnFindECLocal As PN_BtnFA
    Friend WithEvents btnExcluir As PN_BtnFA
    Friend WithEvents coldCodProd As DataGridViewTextBoxColumn
    Friend WithEvents coldDescricaoProd As DataGridViewTextBoxColumn
    Friend WithEvents coldProdEstoque As DataGridViewTextBoxColumn
    Friend WithEvents coldValorCusto As DataGridViewTextBoxColumn
    Friend WithEvents coldValorVenda As DataGridViewTextBoxColumn
    Friend WithEvents Label41 As Label
    Friend WithEvents cboQuantidade As ComboBox
    Friend WithEvents Label42 As Label
    Friend WithEvents cboModRel As ComboBox
    Friend WithEvents Label43 As Label
    Friend WithEvents cboCusto As ComboBox
    Friend WithEvents chkSomar As CheckBox
    Friend WithEvents lblETotCustoG As Label
    Friend WithEvents lblETotVendaG As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents cboAtivos As ComboBox
    Friend WithEvents lblStatus As Label
    Friend WithEvents chkEstoqueSubgrupos As CheckBox

    ''' <summary>
    ''' These fields are Private, unlike the Friend controls above, so only code inside fEstoque can
    ''' read or change them.
    ''' </summary>
    Private vLoad As Boolean
    Private vlADOCom As cBancoDados
    Private varValorAnteriorCell As String

End Class
