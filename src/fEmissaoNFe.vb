' Designer-generated partial form class declaring an item grid's tax and value columns (NCM, CST,
' CFOP, ICMS, ICMS-ST, MVA, freight, other expenses, PIS CST, IPI), a label with an other-expenses
' text box, and private state fields for database access, a recipient and an operation.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fEmissaoNFe
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the columns Friend WithEvents lets code elsewhere in this partial class attach
    ''' Handles clauses to them.
    ''' </summary>
    Friend WithEvents colbSubtotal As DataGridViewTextBoxColumn
    Friend WithEvents colbNCM As DataGridViewTextBoxColumn
    Friend WithEvents colbNCMDesc As DataGridViewTextBoxColumn
    Friend WithEvents colbCST As DataGridViewTextBoxColumn
    Friend WithEvents colbCFOP As DataGridViewTextBoxColumn
    Friend WithEvents colbTipoItem As DataGridViewTextBoxColumn
    Friend WithEvents colbSubTotalOrig As DataGridViewTextBoxColumn
    Friend WithEvents colbPercBaseICMS As DataGridViewTextBoxColumn
    Friend WithEvents colbBaseICMS As DataGridViewTextBoxColumn
    Friend WithEvents colbAliquotaICMS As DataGridViewTextBoxColumn
    Friend WithEvents colbValorICMS As DataGridViewTextBoxColumn
    Friend WithEvents colbBaseICMSST As DataGridViewTextBoxColumn
    Friend WithEvents colbAliquotaICMSST As DataGridViewTextBoxColumn
    Friend WithEvents colbValorICMSST As DataGridViewTextBoxColumn
    Friend WithEvents colbMVA As DataGridViewTextBoxColumn
    Friend WithEvents colbFrete As DataGridViewTextBoxColumn
    Friend WithEvents colbOutrasDesp As DataGridViewTextBoxColumn
    Friend WithEvents colbCSTPIS As DataGridViewTextBoxColumn
    Friend WithEvents colbIPI As DataGridViewTextBoxColumn
    Friend WithEvents Label31 As Label
    ''' <summary>
    ''' Also WithEvents, so its events can be handled through Handles clauses like the grid columns.
    ''' </summary>
    Friend WithEvents txtOutrasDespesas As SolviVo.PN_Text

    ''' <summary>
    ''' Dim at class level makes these fields Private; none has an initializer, so each holds
    ''' Nothing until some code assigns it.
    ''' </summary>
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String
    Dim varDestinatario As NFeDestinatario
    Dim varIDOperacaoGravadaNow As String
    Dim vcOperacao As vOperacao

End Class
