' Declares the designer-managed controls of a payments form: a grid with type, description, value,
' gross value and two XML columns, a TEF section with received-amount input, confirm and refresh
' buttons and detail labels, and a PIX section with a button, picture boxes, labels and a timer,
' plus private fields for a database object, a cell's earlier text and PIX state.
Imports System.Data.SqlTypes
Imports System.Management
Imports System.Net.WebRequestMethods
Imports SolviVo.CIFS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fPagamentos
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, handlers elsewhere in the partial class can attach
    ''' through Handles clauses, and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label39 As Label
    Friend WithEvents txtTEFRecebido As PN_Text
    Friend WithEvents btnConfirmaTEF As PN_BtnFA
    Friend WithEvents lblTEFStatus As Label
    Friend WithEvents lblTEFNSU As Label
    Friend WithEvents lblTEFFinanciamento As Label
    Friend WithEvents lblTEFCartao As Label
    Friend WithEvents lblTEFAutorizador As Label
    Friend WithEvents lblTEFBandeira As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents cboTEFPgto As ComboBox
    Friend WithEvents pTipo As DataGridViewTextBoxColumn
    Friend WithEvents pDescricao As DataGridViewTextBoxColumn
    Friend WithEvents pValor As DataGridViewTextBoxColumn
    Friend WithEvents pcolXML As DataGridViewTextBoxColumn
    Friend WithEvents pcolDescXML As DataGridViewTextBoxColumn
    Friend WithEvents pValorBruto As DataGridViewTextBoxColumn
    Friend WithEvents lblArquivoTEF As Label
    Friend WithEvents btnAtualizaTEF As PN_BtnFA
    Friend WithEvents btnPIX As PN_BtnFA
    Friend WithEvents picPIX As PictureBox
    Friend WithEvents lblPIXCont As Label
    Friend WithEvents TimerPIX As System.Windows.Forms.Timer
    Friend WithEvents lblPIXMinhaKey As Label
    Friend WithEvents lblPIXIdBanco As Label
    Friend WithEvents lblPIXStatus As Label
    Friend WithEvents lblPIXIdConfirmacao As Label
    Friend WithEvents picPIXErr As PictureBox
    Friend WithEvents picPIXOK As PictureBox

    ''' <summary>
    ''' Dim at class level makes this private; it stays Nothing until assigned.
    ''' </summary>
    Dim vlADOCom As cBancoDados

    Dim varValorAnteriorCell As String

    Dim vartPIX As cPIX
    ''' <summary>
    ''' Until assigned this holds DateTime.MinValue.
    ''' </summary>
    Dim varPIXHoraIni As DateTime

End Class
