' Partial form class with per-instance settings fields, the constructor and disposal of designer
' components.
Imports System.Data.OleDb
Imports System.Xml.Serialization
Imports MessagingToolkit.QRCode.Codec
Imports SolviVo.Enuns
Imports BarcodeLib
Imports System.Drawing.Imaging
Imports Newtonsoft.Json
Imports System.Net.Http

Partial Public Class fOperacoesInt
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer

    Dim vLoad As Boolean = False

    ''' <summary>
    ''' Field initializers run for each new form before the body of New, so this is read once per
    ''' instance.
    ''' </summary>
    Dim varDescontoMaximo As Double = SolviVo.mBDRaldevel.Config_VeltaTia2("DescontoMaximo", "10", False, False)

    Dim varImprimindoNFCe As Boolean = False

    Dim varSerieDFe As String = SolviVo.mBDRaldevel.Config_VeltaTia2("NFCe.Serie", "002", True, False)

    ''' <summary>
    ''' Bound 30 gives 31 flags, indices 0 to 30, all False.
    ''' </summary>
    Dim varColunasRead(30) As Boolean  'VARIAVES DA CLASSE  

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally runs the base Dispose even if disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
