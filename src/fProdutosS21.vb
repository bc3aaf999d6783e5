' Declares the controls of a Windows Forms partial class as Friend WithEvents fields, so its event
' handlers can attach through Handles clauses. It also declares three private state fields. The
' controls include two date pickers, a two-column stock grid, text inputs and several buttons.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports BarcodeLib
Imports SolviVo.fTestes.th

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fProdutosS21
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
    Friend WithEvents Label40 As Label
    Friend WithEvents txtCusto As PN_Text
    Friend WithEvents btnEtiquetas As PN_BtnFA

    ''' <summary>
    ''' A class-level Dim is Private, and vLoad starts as False until something sets it.
    ''' </summary>
    Dim vLoad As Boolean
    ''' <summary>
    ''' vlADOCom starts as Nothing, so it must be assigned before any member is called on it.
    ''' </summary>
    Private vlADOCom As cBancoDados
    ''' <summary>
    ''' varPrecoAnterior defaults to 0, so a stored zero cannot be told apart from no value stored.
    ''' </summary>
    Dim varPrecoAnterior As Double
End Class
