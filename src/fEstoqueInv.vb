' Declares the controls of a Windows Forms form as Friend WithEvents fields, so handlers anywhere
' in this partial class can attach to their events through Handles clauses. It also declares a few
' private fields holding form-level state. The controls include labels, combo boxes, a date
' picker, a DataGridView, twelve text-box column fields, and custom PN_Text and PN_BtnFA controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fEstoqueInv
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, not only from this
    ''' form.
    ''' </summary>
    Friend WithEvents LblCustoTotalA As Label
    Friend WithEvents LblCustoTotalB As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents cboDifQtd As ComboBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents cboDifCusto As ComboBox
    Friend WithEvents Label40 As Label
    Friend WithEvents txtCGrupoInt As PN_Text
    Friend WithEvents lblCGrupoInt As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents btnFindCGI As PN_BtnFA
    Friend WithEvents lblProcessando As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents LblDiferenca As Label
    Friend WithEvents btnGerar As PN_BtnFA
    Friend WithEvents Label7 As Label
    Friend WithEvents dtpInventarioGerar As DateTimePicker
    Friend WithEvents lblProcInventario As Label
    Friend WithEvents Label9 As Label
    ''' <summary>
    ''' WithEvents on a grid lets row and cell event handlers bind through Handles clauses instead
    ''' of AddHandler calls.
    ''' </summary>
    Friend WithEvents grdInventarios As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents PN_BtnFA3 As PN_BtnFA
    Friend WithEvents btnExcluir As PN_BtnFA
    Friend WithEvents colPCodigo As DataGridViewTextBoxColumn
    Friend WithEvents colPDescricao As DataGridViewTextBoxColumn
    Friend WithEvents colPUnidade As DataGridViewTextBoxColumn
    Friend WithEvents colPQtdA As DataGridViewTextBoxColumn
    Friend WithEvents colPCustoA As DataGridViewTextBoxColumn
    Friend WithEvents colPQtdB As DataGridViewTextBoxColumn
    Friend WithEvents colPCustoB As DataGridViewTextBoxColumn
    Friend WithEvents colPQtdD As DataGridViewTextBoxColumn
    Friend WithEvents colPCustoD As DataGridViewTextBoxColumn
    Friend WithEvents colPStatus As DataGridViewTextBoxColumn
    Friend WithEvents Label13 As Label
    Friend WithEvents PN_BtnFA4 As PN_BtnFA
    Friend WithEvents Label12 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents cboCusto As ComboBox

    ''' <summary>
    ''' A class-level Dim declares a private field; this flag holds False until something assigns
    ''' it.
    ''' </summary>
    Dim vLoad As Boolean
    Dim vlADOCom As cBancoDados
    ''' <summary>
    ''' Holds Nothing until first assigned.
    ''' </summary>
    Dim varValorAnteriorCell As String
    ''' <summary>
    ''' One As clause covering several names gives all four the Single type, and each starts at
    ''' zero.
    ''' </summary>
    Dim vMouseX, vMouseY, vMouseX2, vMouseY2 As Single                                         '=== Usadas para deslocar o form pela barra de título

End Class
