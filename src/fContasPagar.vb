' Declares part of a Windows Forms form class: text-box grid columns held as WithEvents fields,
' plus private per-instance state fields.
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fContasPagar
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these columns' events, and Friend
    ''' exposes them within the assembly.
    ''' </summary>
    Friend WithEvents cAcrescimo As DataGridViewTextBoxColumn
    Friend WithEvents colEdCodVendedor As DataGridViewTextBoxColumn
    Friend WithEvents colEdCodPC As DataGridViewTextBoxColumn
    Friend WithEvents colEdPlanoContas As DataGridViewTextBoxColumn
    Friend WithEvents colEdCodCC As DataGridViewTextBoxColumn
    Friend WithEvents colEdCentroCusto As DataGridViewTextBoxColumn
    Friend WithEvents colEdObservacao As DataGridViewTextBoxColumn
    Friend WithEvents colEdLoja As DataGridViewTextBoxColumn
    Friend WithEvents colCaixa As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Until assigned, each field holds its type's default: False for vLoad, Nothing for the
    ''' others.
    ''' </summary>
    Private vLoad As Boolean
    Private vlADOCom As cBancoDados
    Private varValorAnteriorCell As String

End Class
