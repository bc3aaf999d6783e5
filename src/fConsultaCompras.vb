' Partial declaration of a Windows form with a toolbar button, a print button and ten product grid
' columns, plus a loading flag, a data-access field and a public store code. The constructor calls
' InitializeComponent, and Dispose releases the component container before disposing the base
' form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fConsultaCompras
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnEtiquetas As FontAwesome.Sharp.IconButton
    Friend WithEvents btnAImprimir As PN_BtnFA
    Friend WithEvents colpCodigo As DataGridViewTextBoxColumn
    Friend WithEvents colpProduto As DataGridViewTextBoxColumn
    Friend WithEvents colpQuantidade As DataGridViewTextBoxColumn
    Friend WithEvents colpUnidade As DataGridViewTextBoxColumn
    Friend WithEvents colpValorUnit As DataGridViewTextBoxColumn
    Friend WithEvents colpSubtotal As DataGridViewTextBoxColumn
    Friend WithEvents colp_ As DataGridViewTextBoxColumn
    Friend WithEvents colpIPI As DataGridViewTextBoxColumn
    Friend WithEvents colpFrete As DataGridViewTextBoxColumn
    Friend WithEvents colpSubstituicao As DataGridViewTextBoxColumn

    Dim vLoad As Boolean = False                               'Controle de Carga/Load
    Dim vlADOCom As cBancoDados                                'Camada de Acesso a dados
    ''' <summary>
    ''' Initialized from vgEmpresaCodigo when the form is constructed; being public, a caller can
    ''' assign another store after creating the form.
    ''' </summary>
    Public vLoja As String = vgEmpresaCodigo                   'Definir Empresa a ser acessada, inicialmente vgEmpresaCodigo

    ''' <summary>
    ''' In VB, field initializers such as vLoad and vLoja run before InitializeComponent in this
    ''' constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, or no container was created, only the base form is
            ' disposed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
