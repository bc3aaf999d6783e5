' Sets up the accounts-receivable form: field initializers read the carencia, multa and juros
' settings from configuration as each instance is created, before the constructor calls
' InitializeComponent, and Dispose releases designer components before the base form.
Imports System.Net.Mail
Imports BarcodeLib
Imports System.Runtime.InteropServices
Imports Newtonsoft
Imports SolviVo.API.S.NFE
Imports MySql.Data.MySqlClient
Imports SolviVo.API.S.BoletoCAIXA
Imports SolviVo.API.S.NFE.NFEProc
Imports SolviVo.API.S
Imports SolviVo.Braspag
Imports FontAwesome.Sharp
Imports MessagingToolkit.QRCode.Codec
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class fContasReceber
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer

    Dim vLoad As Boolean = False
    ''' <summary>
    ''' Each setting defaults to "0"; CInt and CDbl throw if the stored text is not numeric in the
    ''' current culture.
    ''' </summary>
    Dim varCarencia As Integer = CInt(mBDRaldevel.Config_VeltaTia2("CtasRec.Carencia", "0", False, False))
    Dim varMultaPerc As Double = CDbl(mBDRaldevel.Config_VeltaTia2("CtasRec.Multa", "0", False, False))
    Dim varJurosPerc As Double = CDbl(mBDRaldevel.Config_VeltaTia2("CtasRec.Juros-Mes", "0", False, False))

    Public Sub New()

        ' Chamada necessária para o Windows Form Designer.
        InitializeComponent()

    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form disposes even if releasing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
