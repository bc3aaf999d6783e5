Imports System.Data.SqlClient
Imports System.Net.Dns
Imports System.Net.Mail
Imports System.ServiceModel
Imports BarcodeLib.Barcode
Imports HtmlAgilityPack
Imports MySql.Data.MySqlClient
Partial Public Class fComprasAdd
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer

    Private vLoad As Boolean = False 'para carregar o form, ele carrega varios outros forms e cada um entra no Load deste e refresh nele. Esta variável impede
    Private varNfe As NFe_VeltaTia = New NFe_VeltaTia()
    ''' <summary>
    ''' Read once when the form is built, so a later change to this setting only affects forms
    ''' opened afterwards.
    ''' </summary>
    Private varMargemGrupo As Boolean = mBDRaldevel.Config_VeltaTia2("CalculoPrecoVenda-MargemGrupo", "0", False, False)
    ''' <summary>
    ''' Captured at construction; the form keeps this store code even if the global one changes.
    ''' </summary>
    Public vLoja As String = mVariaveisG.vgEmpresaCodigo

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
            ' In Finally so the base form is still disposed if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
