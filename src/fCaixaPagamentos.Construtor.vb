' Sets up a Windows form, releases its designer components on disposal, and declares per-instance
' fields that are initialised when each form is created.
Imports MySql.Data.MySqlClient
Imports System.Xml.Serialization
Imports Facilita

Partial Public Class fCaixaPagamentos
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer

    Dim vLoad As Boolean = False
    Dim varMaxSequencia As Integer = 1
    Dim varCaixaVinculado As String = ""
    Dim varCaixaVinculadoLoja As String = ""
    ''' <summary>
    ''' Read once per form instance, because VB runs field initializers before the body of Sub New
    ''' calls InitializeComponent.
    ''' </summary>
    Dim varTEFHabilitado As String = CStr(mBDRaldevel.Config_VeltaTia2("Pagamentos.TEF", "0", False, False))

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so base disposal still runs even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
