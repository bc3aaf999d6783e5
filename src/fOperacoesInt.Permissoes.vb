' Keeps two Boolean flags in a private nested class of the form, both starting as False.
Imports SolviVo.BancoDados
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports SolviVo.FuncoesImpressao
Imports SolviVo.FuncoesGlobais
Imports Newtonsoft.Json
Imports FontAwesome.Sharp
Imports SolviVo.My.Resources
Imports System.Management
Imports MessagingToolkit.QRCode
Imports MessagingToolkit.QRCode.Codec
Imports System.Drawing.Imaging
Imports MessagingToolkit.QRCode.Codec.Data
Imports MessagingToolkit.QRCode.Codec.Util
Imports SolviVo.CalculosGlobais
Imports SolviVo.FuncoesNFCe
Imports SolviVo.VendaDireta
Imports System.IO.Path
Imports System.Data.OleDb

Partial Public Class fOperacoesInt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the fields are Shared, there is one copy per application domain, so every
    ''' fOperacoesInt instance reads and writes the same two flags.
    ''' </summary>
    Private Class cPermissoes
        ''' <summary>
        ''' Both flags are value-type Booleans, so they hold only True or False and are never
        ''' Nothing.
        ''' </summary>
        Public Shared DescontoSuperior As Boolean = False
        Public Shared ImpressaoNFCe As Boolean = False
    End Class

End Class
