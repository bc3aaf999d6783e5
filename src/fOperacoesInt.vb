' Declares part of a Windows Forms form: fields for designer-managed controls, a set of grid
' column fields, and three form-level fields. Because the class is Partial, these members belong
' to the same class as every other part of fOperacoesInt, and the methods that use them are
' written in those other parts.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports FontAwesome.Sharp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fOperacoesInt
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets methods in any part of the class attach to their events
    ''' with Handles clauses instead of AddHandler.
    ''' </summary>
    Friend WithEvents Label8 As Label
    Friend WithEvents LblGravado As Label
    Friend WithEvents btnEstorno As PN_BtnFA
    ''' <summary>
    ''' A single ToolTip component serves the form's controls; each control's tip text is set
    ''' through this component rather than on the control itself.
    ''' </summary>
    Friend WithEvents tTip As ToolTip
    Friend WithEvents LblCreditoSuspenso As Label
    Friend WithEvents chkDesconto As CheckBox
    Friend WithEvents LblSubstituto As Label
    ''' <summary>
    ''' Grid column fields follow. Every one is a text box column except colbItemAdicional, so only
    ''' that column's cells hold check states rather than text.
    ''' </summary>
    Friend WithEvents colbId As DataGridViewTextBoxColumn
    Friend WithEvents colbItem As DataGridViewTextBoxColumn
    Friend WithEvents colbCodigoProduto As DataGridViewTextBoxColumn
    Friend WithEvents colbDescricao As DataGridViewTextBoxColumn
    Friend WithEvents colbQuantidade As DataGridViewTextBoxColumn
    Friend WithEvents colbRetorno As DataGridViewTextBoxColumn
    Friend WithEvents colbRetornoGravado As DataGridViewTextBoxColumn
    Friend WithEvents colbUnidade As DataGridViewTextBoxColumn
    Friend WithEvents colbValorUnitario As DataGridViewTextBoxColumn
    Friend WithEvents colbValorUnitarioOriginal As DataGridViewTextBoxColumn
    Friend WithEvents colbDesconto As DataGridViewTextBoxColumn
    Friend WithEvents colbSubtotal As DataGridViewTextBoxColumn
    Friend WithEvents colbSubTotalOrig As DataGridViewTextBoxColumn
    Friend WithEvents colbItemAdicional As DataGridViewCheckBoxColumn
    Friend WithEvents colbCodVendedor As DataGridViewTextBoxColumn
    Friend WithEvents colbVendedor As DataGridViewTextBoxColumn
    Friend WithEvents colbCodTecnico As DataGridViewTextBoxColumn
    Friend WithEvents colbTecnico As DataGridViewTextBoxColumn
    Friend WithEvents colbCFOP As DataGridViewTextBoxColumn
    Friend WithEvents colbCST As DataGridViewTextBoxColumn
    Friend WithEvents colbNCM As DataGridViewTextBoxColumn
    Friend WithEvents colbNCMDesc As DataGridViewTextBoxColumn
    Friend WithEvents colbBaseICMS As DataGridViewTextBoxColumn
    Friend WithEvents colbAliquotaICMS As DataGridViewTextBoxColumn
    Friend WithEvents colbIValorICMS As DataGridViewTextBoxColumn
    Friend WithEvents colbAliquotaICMSST As DataGridViewTextBoxColumn
    Friend WithEvents colbMVA As DataGridViewTextBoxColumn
    Friend WithEvents colbCSTPIS As DataGridViewTextBoxColumn
    Friend WithEvents colTipoItem As DataGridViewTextBoxColumn
    Friend WithEvents colRecorrencia As DataGridViewTextBoxColumn

    ''' <summary>
    ''' At class level, Dim makes these fields private instance state of the form, visible to all
    ''' its partial parts. None is assigned here, so each starts as Nothing.
    ''' </summary>
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String
    Dim varDestinatario As NFeDestinatario

End Class
