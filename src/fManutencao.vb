' Declares a Windows Forms form, marked with the designer attribute and split across partial class
' declarations, whose fields hold its controls (PN_BtnFA, Label, PN_Text, Panel and CheckBox
' instances) plus a private Boolean flag and a private cBancoDados reference.
Imports System.ComponentModel
Imports FontAwesome.Sharp
Imports MessagingToolkit.QRCode.Codec
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json.Linq
Imports System.Drawing
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fManutencao
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each control field from here on is WithEvents, so a method in the class can attach to its
    ''' events with a Handles clause, and Friend, so code elsewhere in the same assembly can reach
    ''' the control directly.
    ''' </summary>
    Friend WithEvents txtMySql As PN_Text
    Friend WithEvents PN_BtnFA8 As PN_BtnFA
    Friend WithEvents Label20 As Label
    Friend WithEvents btnImpExecl1 As PN_BtnFA
    Friend WithEvents Label21 As Label
    Friend WithEvents cmdExcel As PN_BtnFA
    Friend WithEvents Label22 As Label
    Friend WithEvents lblSite As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents btnVerificaTabelas As PN_BtnFA
    Friend WithEvents Label25 As Label
    Friend WithEvents PN_BtnFA9 As PN_BtnFA
    Friend WithEvents Label27 As Label
    Friend WithEvents PN_BtnFA11 As PN_BtnFA
    Friend WithEvents Label28 As Label
    Friend WithEvents PN_BtnFA12 As PN_BtnFA
    Friend WithEvents Label29 As Label
    Friend WithEvents PN_BtnFA13 As PN_BtnFA
    Friend WithEvents Label30 As Label
    Friend WithEvents PN_BtnFA14 As PN_BtnFA
    Friend WithEvents Label31 As Label
    Friend WithEvents PN_BtnFA15 As PN_BtnFA
    Friend WithEvents Label32 As Label
    Friend WithEvents PN_BtnFA16 As PN_BtnFA
    Friend WithEvents Label33 As Label
    Friend WithEvents PN_BtnFA17 As PN_BtnFA
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents PN_BtnFA18 As PN_BtnFA
    Friend WithEvents Label36 As Label
    Friend WithEvents PN_BtnFA19 As PN_BtnFA
    Friend WithEvents Label37 As Label
    Friend WithEvents PN_BtnFA20 As PN_BtnFA
    Friend WithEvents Label39 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents PN_BtnFA10 As PN_BtnFA
    Friend WithEvents chkCBarras As CheckBox

    ''' <summary>
    ''' A Boolean field starts as False in Visual Basic, so this flag reads False until some code
    ''' sets it.
    ''' </summary>
    Dim vLoad As Boolean
    ''' <summary>
    ''' Starts as Nothing, so any code that uses it needs a cBancoDados instance assigned first.
    ''' </summary>
    Dim vlADOCom As cBancoDados
#Region "Manutenção"
#End Region

End Class
