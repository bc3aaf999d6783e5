' Declares the form's controls and its shared state, builds the controls in the constructor, and
' frees the component container when the form is disposed.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices.ComTypes
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fPagamentosCons
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTotCartoes As Label
    Friend WithEvents cBdCodigo As DataGridViewTextBoxColumn
    Friend WithEvents cBdBandeira As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents cBdValor As DataGridViewTextBoxColumn
    Friend WithEvents lblTotCrtPrazo As Label
    Friend WithEvents colCPTipo As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents colCPValor As DataGridViewTextBoxColumn
    Friend WithEvents Panel4 As Panel
    Friend WithEvents LblExcetoPrazo As Label
    Friend WithEvents btnImprimir As PN_BtnFA
    Friend WithEvents txtSequencia As PN_Text
    Friend WithEvents Label3 As Label
    Friend WithEvents btnSequenMais As PN_BtnFA
    Friend WithEvents btnSequenMenos As PN_BtnFA

    Dim vLoad As Boolean = False


    Private vlADOCom As cBancoDados
    ''' <summary>
    ''' Holds a cell's text as a String and stays Nothing until something assigns it.
    ''' </summary>
    Private varValorAnteriorCell As String
    Dim vPermissoes As New cPermissoes
    ''' <summary>
    ''' Starts at 1 rather than 0.
    ''' </summary>
    Dim varMaxSequencia As Integer = 1

    ''' <summary>
    ''' InitializeComponent has to run first so the WithEvents control fields exist before anything
    ''' uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The Nothing check covers a form whose container was never created, and when
            ' disposing is False the managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
