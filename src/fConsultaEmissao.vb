Imports System.ComponentModel
Imports System.Net.Http
Imports Newtonsoft.Json
Imports HtmlAgilityPack
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports BarcodeLib
Imports MessagingToolkit.QRCode.Codec
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fConsultaEmissao
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being Friend, these fields can be reached from any code in the same assembly, not only from
    ''' this form; being WithEvents, any method whose Handles clause names one of them is wired to
    ''' whichever object the field holds at that moment.
    ''' </summary>
    Friend WithEvents gCFOP As DataGridViewTextBoxColumn
    Friend WithEvents gDescricaoGrupo As DataGridViewTextBoxColumn
    Friend WithEvents gQtdVendas As DataGridViewTextBoxColumn
    Friend WithEvents gValorTotal As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewTextBoxColumn instance can sit in only one DataGridView at a time, so each
    ''' column field declared here must be added to a single grid; adding the same instance to a
    ''' second grid throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents grdCST As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Assigning a new instance to a WithEvents field such as this button detaches every
    ''' Handles-bound method from the old instance and attaches it to the new one, so replacing a
    ''' control at runtime keeps its handlers working.
    ''' </summary>
    Friend WithEvents btnAImprimir As PN_BtnFA
    Friend WithEvents txtECLocal As PN_Text
    Friend WithEvents Label14 As Label
    Friend WithEvents lblECLocal As Label
    Friend WithEvents btnFindECLocal As PN_BtnFA
    Friend WithEvents lblCNPJ As Label
    ''' <summary>
    ''' These column fields are WithEvents too, so a Handles clause can name a single column instead
    ''' of the whole grid.
    ''' </summary>
    Friend WithEvents coleId As DataGridViewTextBoxColumn
    Friend WithEvents coleDataSaida As DataGridViewTextBoxColumn
    Friend WithEvents coleTipo As DataGridViewTextBoxColumn
    Friend WithEvents coleNumeroDFe As DataGridViewTextBoxColumn
    Friend WithEvents coleSituacao As DataGridViewTextBoxColumn
    Friend WithEvents coleCodOp As DataGridViewTextBoxColumn
    Friend WithEvents coleDescricaoOp As DataGridViewTextBoxColumn
    Friend WithEvents coleCodDest As DataGridViewTextBoxColumn
    Friend WithEvents coleDestinatario As DataGridViewTextBoxColumn
    Friend WithEvents coleTotal As DataGridViewTextBoxColumn
    Friend WithEvents colChaveDFe As DataGridViewTextBoxColumn
    Friend WithEvents colDescSefaz As DataGridViewTextBoxColumn
    Friend WithEvents colEmitente As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Setting a WithEvents field to Nothing also unhooks its Handles-bound methods, so events
    ''' raised later by the object it held no longer reach this form's handlers.
    ''' </summary>
    Friend WithEvents lblStatus As Label
    Friend WithEvents btnEstorno As PN_BtnFA
    ''' <summary>
    ''' A TabPage is shown only after it is added to a TabControl's TabPages collection; declaring
    ''' the field alone creates nothing on screen.
    ''' </summary>
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents lblTotCustoGrupo As Label
    Friend WithEvents btnProdutosGp As PN_BtnFA
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lblQtdGrupos As Label
    Friend WithEvents lblValorTotalG As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents grdGrupos As DataGridView
    Friend WithEvents btnAGrupos As PN_BtnFA
    Friend WithEvents lblCarregando As Label
    Friend WithEvents gCodigoGrupo As DataGridViewTextBoxColumn
    Friend WithEvents gCodigoGrupoP As DataGridViewTextBoxColumn
    Friend WithEvents gQuantidadeP As DataGridViewTextBoxColumn
    Friend WithEvents gTotalVendaP As DataGridViewTextBoxColumn
    Friend WithEvents gTotCusto As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Like every control field here, this page stays Nothing until an instance is assigned, so
    ''' handlers or helpers touching it before that point raise NullReferenceException.
    ''' </summary>
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Panel3 As Panel
    Friend WithEvents lblQtdProdutos As Label
    Friend WithEvents lblValorTotalP As Label
    Friend WithEvents txtGrupoInterno As PN_Text
    Friend WithEvents Label10 As Label
    Friend WithEvents lblGrupoInterno As Label
    Friend WithEvents btnFindGI As PN_BtnFA
    Friend WithEvents Label11 As Label
    Friend WithEvents grdProdutos As DataGridView
    Friend WithEvents pCodigoProduto As DataGridViewTextBoxColumn
    Friend WithEvents pDescricaoProduto As DataGridViewTextBoxColumn
    Friend WithEvents pQtdProd As DataGridViewTextBoxColumn
    Friend WithEvents pValorTotal As DataGridViewTextBoxColumn
    Friend WithEvents pCustoTotal As DataGridViewTextBoxColumn
    Friend WithEvents btnACProdutos As PN_BtnFA
    Friend WithEvents txtNumDFe As PN_Text
    Friend WithEvents Label15 As Label

    ''' <summary>
    ''' Fields declared with Dim at class level are private to this form. Until assigned, vLoad is
    ''' False and vlADOCom and varValorAnteriorCell are Nothing, so code that reads them before
    ''' assignment must cope with those defaults.
    ''' </summary>
    Dim vLoad As Boolean
    ''' <summary>
    ''' None of these fields is Shared, so each open instance of fConsultaEmissao keeps its own
    ''' copies; a second window starts with the defaults again and does not see values set in the
    ''' first.
    ''' </summary>
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String

End Class
