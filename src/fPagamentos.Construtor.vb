' Builds and disposes the payment form and sets its per-instance state, including a cTEF object,
' the cash register code and PIX settings, when the form is created.
Partial Public Class fPagamentos
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer

    Private varTEF As cTEF = New cTEF

    Public vCaixa As String = "001"

    Private vLoad As Boolean = False

    ''' <summary>
    ''' Both PIX values are fetched once when the form is constructed, so a later change to these
    ''' keys needs a new form.
    ''' </summary>
    Private varPIXBanco As String = CStr(mBDRaldevel.Config_VeltaTia2("PIX.Banco", "", False, False))
    Private varPIXChavePIX As String = CStr(mBDRaldevel.Config_VeltaTia2("PIX.ChavePIX", "", False, False))
    Private varPIXTimeOut As Integer = 60

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base form is disposed even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
