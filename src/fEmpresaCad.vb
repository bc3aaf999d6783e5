' Designer half of a Windows Forms form that declares its controls as WithEvents fields, so that
' Handles clauses elsewhere in the class can attach to them, and holds a load flag, a database
' object and a permissions object. The constructor runs InitializeComponent, and disposal releases
' the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fEmpresaCad
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents chkSubstituto As CheckBox
    Friend WithEvents cboCRT As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txtApelido As PN_Text
    Friend WithEvents Label16 As Label
    Friend WithEvents txtChaveMig As PN_Text
    Friend WithEvents Label19 As Label
    Friend WithEvents txtSimplesNacional As PN_Text
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents btnEnviar As PN_BtnFA
    Friend WithEvents Label29 As Label
    Friend WithEvents txtTokenID As PN_Text
    Friend WithEvents Label28 As Label
    Friend WithEvents txtTokenCSC As PN_Text
    Friend WithEvents Label27 As Label
    Friend WithEvents txtSenhaCert As PN_Text
    Friend WithEvents lblCertificado As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents btnArquivo As PN_BtnFA

    Dim vLoad As Boolean = False
    Dim vlADOCom As cBancoDados

    ''' <summary>
    ''' Field initializers run before the constructor body, so each form instance gets its own
    ''' permissions object before InitializeComponent runs.
    ''' </summary>
    Private vPermissoes As cPermissoes = New cPermissoes()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is released only on an explicit Dispose, not on finalization, and only
            ' if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
