' Declares, in the designer-generated half of the fContasReceber form, its component container,
' the data-grid columns it binds events to, and two private fields the rest of the class shares.
Imports System.Drawing.Text
Imports System.Net.Http
Imports FontAwesome.Sharp
Imports MessagingToolkit.QRCode.Codec
Imports Newtonsoft.Json
Imports SolviVo.cRecursos
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fContasReceber
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the class bind to these columns through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents colEdCodVendedor As DataGridViewTextBoxColumn
    Friend WithEvents colFCodForma As DataGridViewTextBoxColumn
    Friend WithEvents colFCobranca As DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is the only combo-box column declared here; every other column is a text-box column.
    ''' </summary>
    Friend WithEvents colEdBoletoGerado As DataGridViewComboBoxColumn
    Friend WithEvents colEdVendedor As DataGridViewTextBoxColumn
    Friend WithEvents colEdCodPC As DataGridViewTextBoxColumn
    Friend WithEvents colEdPlanoContas As DataGridViewTextBoxColumn
    Friend WithEvents colEdCodCC As DataGridViewTextBoxColumn
    Friend WithEvents colEdCentroCusto As DataGridViewTextBoxColumn
    Friend WithEvents colEdObservacao As DataGridViewTextBoxColumn
    Friend WithEvents colCaixa As DataGridViewTextBoxColumn
    Friend WithEvents colReferencia As DataGridViewTextBoxColumn
    Friend WithEvents colBK As DataGridViewTextBoxColumn

    Private vlADOCom As cBancoDados
    Private varValorAnteriorCell As String

End Class
