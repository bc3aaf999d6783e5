' Declares controls and private state for a Windows Forms form that is split across partial class
' declarations. Each control is held in a WithEvents field, so any method of the class with a
' Handles clause naming one of them receives its events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fConfig
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls.
    ''' </summary>
    Friend WithEvents chkReferencia As CheckBox
    Friend WithEvents txtCarencia As PN_Text
    Friend WithEvents Label31 As Label
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Label32 As Label
    Friend WithEvents btnTEF As PN_BtnFA
    Friend WithEvents txtTEFLocal As PN_Text
    Friend WithEvents Label33 As Label
    Friend WithEvents btnTEFTeste As PN_BtnFA
    Friend WithEvents btnTEFFolder As PN_BtnFA
    Friend WithEvents lblTEFStatus As Label
    Friend WithEvents btnTEFStatus As PN_BtnFA
    Friend WithEvents lblTEFTentativa As Label
    Friend WithEvents btnLigar As PN_BtnFA
    Friend WithEvents btnTEFVenda As PN_BtnFA
    Friend WithEvents chkAtacado As CheckBox
    Friend WithEvents chkOrcamentoPgto As CheckBox
    Friend WithEvents chkZeradosCinza As CheckBox
    Friend WithEvents chkNFCeNPresencial As CheckBox
    Friend WithEvents chkOrcBtnSalvar As CheckBox
    Friend WithEvents chkVendedorObrigatorio As CheckBox
    Friend WithEvents chkConsultaColunaID As CheckBox
    Friend WithEvents chkEstoqueComprometido As CheckBox
    Friend WithEvents chkVendaBtnSalvar As CheckBox

    ''' <summary>
    ''' Starts as False until some code of the class assigns it.
    ''' </summary>
    Private vLoad As Boolean
    ''' <summary>
    ''' Holds Nothing until assigned.
    ''' </summary>
    Private vlADOCom As cBancoDados
    Private varValorAnteriorCell As String ' Armazena o valor antes de qualquer alteração
End Class
