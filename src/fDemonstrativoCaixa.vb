' Declares part of a Windows Forms form: its grid columns, check boxes, combo box and buttons as
' Friend WithEvents fields, plus private per-instance state made of a Boolean, a cBancoDados
' reference and a String.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fDemonstrativoCaixa
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events with Handles clauses,
    ''' and Friend exposes them to the whole assembly.
    ''' </summary>
    Friend WithEvents colPCValorTotal As DataGridViewTextBoxColumn
    Friend WithEvents chkOcultaSemValor As CheckBox
    Friend WithEvents btnACentroCusto As FontAwesome.Sharp.IconButton
    Friend WithEvents Label32 As Label
    Friend WithEvents cboNivel As ComboBox
    Friend WithEvents btnDetalhar As PN_BtnFA
    Friend WithEvents chkExclusoes As CheckBox
    Friend WithEvents btnExcluir As PN_BtnFA
    Friend WithEvents colIdEd As DataGridViewTextBoxColumn
    Friend WithEvents colData As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents colParticipanteId As DataGridViewTextBoxColumn
    Friend WithEvents colParticipante As DataGridViewTextBoxColumn
    Friend WithEvents colEdDocumento As DataGridViewTextBoxColumn
    Friend WithEvents colValor As DataGridViewTextBoxColumn
    Friend WithEvents colSaldo As DataGridViewTextBoxColumn
    Friend WithEvents colEdPlanoContas As DataGridViewTextBoxColumn
    Friend WithEvents colEdCentroCusto As DataGridViewTextBoxColumn
    Friend WithEvents colObservacao As DataGridViewTextBoxColumn
    Friend WithEvents colIdReferencia As DataGridViewTextBoxColumn
    Friend WithEvents btnImprimirPC As PN_BtnFA

    ''' <summary>
    ''' Class-level Dim is Private, and a Boolean starts as False for every new form instance.
    ''' </summary>
    Dim vLoad As Boolean
    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned, and any member call through it
    ''' before then throws NullReferenceException.
    ''' </summary>
    Dim vlADOCom As cBancoDados

    ''' <summary>
    ''' Being a String, it starts as Nothing, and any numeric value stored here must be converted
    ''' before arithmetic or numeric comparison.
    ''' </summary>
    Dim varValorAnteriorCell As String

End Class
