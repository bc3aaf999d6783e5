' Designer-generated partial definition of a Windows Forms form that declares its grid columns, a
' label and a cancel button as WithEvents fields, along with a few state fields. The constructor
' builds the controls through InitializeComponent. Dispose frees the components container before
' handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fOSConsulta
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents Label7 As Label
    Friend WithEvents colbId As DataGridViewTextBoxColumn
    Friend WithEvents colbItem As DataGridViewTextBoxColumn
    Friend WithEvents colbCodigoProduto As DataGridViewTextBoxColumn
    Friend WithEvents colbDescricao As DataGridViewTextBoxColumn
    Friend WithEvents colbQuantidade As DataGridViewTextBoxColumn
    Friend WithEvents colbValorUnitario As DataGridViewTextBoxColumn
    Friend WithEvents colbCodTecnico As DataGridViewTextBoxColumn
    Friend WithEvents colbTecnico As DataGridViewTextBoxColumn
    Friend WithEvents colbCodVendedor As DataGridViewTextBoxColumn
    Friend WithEvents colbVendedor As DataGridViewTextBoxColumn
    Friend WithEvents colbCST As DataGridViewTextBoxColumn
    Friend WithEvents colbCFOP As DataGridViewTextBoxColumn
    Friend WithEvents colbSubtotal As DataGridViewTextBoxColumn
    Friend WithEvents btnCancelar As PN_BtnFA

    ''' <summary>
    ''' Field initializers run when the instance is created, so vLoad starts False and vPermissoes
    ''' already exists before the constructor body runs.
    ''' </summary>
    Dim vLoad As Boolean = False
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String
    Dim vPermissoes As New cPermissoes

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if disposing the container throws.
        Try
            ' Managed components are freed only on an explicit Dispose call, and only if the
            ' container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
