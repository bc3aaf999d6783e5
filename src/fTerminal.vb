' Designer part of the form: the constructor builds the controls through InitializeComponent,
' Dispose frees the component container, and the class declares control references and three state
' fields.
Imports System.Management
Imports Newtonsoft.Json
Imports System.ServiceModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fTerminal
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped on finalizer calls, where disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is always disposed, even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnServidor As PN_BtnFA
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents lblDescricao As Label
    Friend WithEvents lblSite As Label
    Friend WithEvents lblModoTeste As Label

    Dim vLoad As Boolean = False
    Dim varValorAnteriorCell As String
    Dim varIdPay As String

End Class
