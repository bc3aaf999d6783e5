' Plain data-holder classes for payments, installments, events, products, services and totals,
' each exposing public fields that the caller fills and reads directly. None of them has behaviour
' beyond defaults and reset. NFePagamentoXX is the only one that owns other objects, holding a
' list of NFeFormasPagamentosXX entries. All except NFeServico implement IDisposable with the same
' pattern, where disposing just overwrites selected fields with empty text or zero. Most monetary
' and quantity values are stored as strings, so parsing and formatting are left to the code that
' uses them.
Imports MySql.Data.MySqlClient
Imports System.Math
Imports BarcodeLib
Imports System.Xml.XPath
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports MessagingToolkit.QRCode.Codec
Imports System.Security.Cryptography
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Net.Http

''' <summary>
''' One payment entry in which description, code and amount are all kept as text; instances are
''' collected in NFePagamentoXX.ListaPagamentos.
''' </summary>
Public Class NFeFormasPagamentosXX
    Implements IDisposable
    Public _Descricao As String = ""
    Public Codigo As String = ""
    Public Valor As String = ""
    ''' <summary>
    ''' Guard flag so that a second Dispose call does nothing; the same pattern repeats in every
    ''' disposable class below.
    ''' </summary>
    Private disposedValue As Boolean

    ''' <summary>
    ''' The disposing branch is empty, so the fields are reset identically whether this runs from
    ''' Dispose() or with disposing False.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
            Codigo = ""
            _Descricao = ""
            Valor = ""
        End If
        ' Set outside the If so the object is marked disposed after the first pass; later calls
        ' skip the reset entirely.
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose(disposing As Boolean).
        Dispose(True)
        ' Tells the runtime not to queue a finalizer for this instance, since cleanup has already
        ' run.
        GC.SuppressFinalize(Me)
    End Sub

End Class

''' <summary>
''' A single payment whose amount is a Double rather than text, with extra text fields for
''' card-transaction data.
''' </summary>
Public Class NFePagamento
    Implements IDisposable
    Public Codigo As String = ""
    Public Valor As Double = 0
    Public DescricaoPagamento As String = ""
    Public IndPagamento As String = ""
    Public TEFtpIntegra As String = ""
    Public TEFCNPJ As String = ""
    Public TEFtBand As String = ""
    Public TEFcAut As String = ""
    Private disposedValue As Boolean

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
            Codigo = ""
            ' Valor is numeric, so it is reset to 0 instead of empty text like the other fields.
            Valor = 0
            IndPagamento = ""
            TEFtpIntegra = ""
            TEFCNPJ = ""
            TEFtBand = ""
            TEFcAut = ""
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class

''' <summary>
''' Groups a payment list with change and payment-form values, the only class here that holds child
''' objects.
''' </summary>
Public Class NFePagamentoXX : Implements IDisposable
    Public ListaPagamentos As New List(Of NFeFormasPagamentosXX)
    Public Troco As String = ""
    Public FormaPagamento As String = ""
    Private disposedValue As Boolean


    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
            ' Clear empties the list without disposing the contained entries, and the list
            ' instance itself is kept, so it can still be added to afterwards.
            ListaPagamentos.Clear()
            Troco = ""
            FormaPagamento = ""
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class

''' <summary>
''' One installment whose number, due date and value are plain text; no date or number format is
''' enforced here, so callers decide the layout.
''' </summary>
Public Class NFeDuplicata
    Implements IDisposable
    Public NumeroDupli As String = ""
    Public DataVenc As String = ""
    Public ValorDupli As String = ""
    Private disposedValue As Boolean

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
            NumeroDupli = ""
            DataVenc = ""
            ValorDupli = ""
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

End Class

''' <summary>
''' Holds the identifying data for an event on a document (key, series, number, protocol, parties),
''' all as text that defaults to empty.
''' </summary>
Public Class NFeEventos
    Implements IDisposable
    Public DescricaoEvento As String = ""
    Public DescricaoCorrecao As String = ""
    Public CNPJEmitente As String = ""
    Public Chave As String = ""
    Public Serie As String = ""
    Public Orgao As String = ""
    Public NumeroNFe As String = ""
    Public DataEvento As String = ""
    Public Protocolo As String = ""
    Public CNPJDestinatario As String = ""
    Private disposedValue As Boolean

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
            DescricaoEvento = ""
            DescricaoCorrecao = ""
            CNPJEmitente = ""
            Chave = ""
            Serie = ""
            Orgao = ""
            NumeroNFe = ""
            DataEvento = ""
            Protocolo = ""
            CNPJDestinatario = ""
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

End Class

''' <summary>
''' One line item. Numeric fields default to the text "0" rather than empty, so a caller that parses
''' them before assignment gets zero instead of a conversion failure.
''' </summary>
Public Class NFeProduto
    Implements IDisposable
    Public _DFeId As String = ""
    Public Item As String = ""
    Public CodigoProduto As String = ""
    Public Descricao As String = ""
    Public NCM As String = ""
    Public NCMDescricao As String = ""
    ''' <summary>
    ''' Defaults the unit to "UN" when the caller sets none.
    ''' </summary>
    Public Unidade As String = "UN"
    Public CodigoBarras As String = ""
    Public CFOP As String = ""
    Public Quantidade As String = "0"
    Public ValorUnitario As String = "0"
    Public ValorTotal As String = "0"
    Public Desconto As String = "0"
    Public OutrasDespesas As String = "0"
    Public Frete As String = "0"
    Public CST As String = ""
    Public CEST As String = ""
    Public MVA As String = ""
    Public ICMS_Normal_BasePerc As String = "0"
    Public ICMS_Normal_BaseValor As String = "0"
    Public ICMS_Normal_Perc As String = "0"
    Public ICMS_Normal_ValorICMS As String = "0"
    Public ICMS_Desonerado As String = "0"
    Public ICMS_FCPST As String = "0"
    Public ValorIPI As String = "0"
    Public AliqIPI As String = "0"
    Public ComplementoProduto As String = ""
    Public ICMS_ST_BaseValor As String = "0"
    Public ICMS_ST_Perc As String = "0"
    Public ICMS_ST_ValorICMS As String = "0"
    Public ICMS_ST_ValorRetido As String = "0"
    Public CSTPIS As String = ""
    Public BasePIS As String = "0"
    Public AliquotaPIS As String = "0"
    Public ValorPIS As String = "0"
    Public CSTCofins As String = ""
    Public BaseCofins As String = "0"
    Public AliquotaCofins As String = "0"
    Public ValorCofins As String = "0"
    Public TipoItem As String = ""
    Public TributacaoMedia As String = ""
    ''' <summary>
    ''' Defaults to "1"; the value is stored as text and is not interpreted anywhere in this class.
    ''' </summary>
    Public indTot As String = "1"
    Public PedidoNum As String = ""
    Private disposedValue As Boolean

    ''' <summary>
    ''' Resets only the listed subset, and numeric fields such as Quantidade become empty text
    ''' rather than "0"; fields not named here, for example the PIS and Cofins values, keep their
    ''' values.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
            Descricao = ""
            NCM = ""
            Unidade = ""
            CodigoProduto = ""
            CFOP = ""
            Quantidade = ""
            ValorUnitario = ""
            ValorTotal = ""
            CST = ""
            ICMS_Normal_BaseValor = ""
            ICMS_Normal_ValorICMS = ""
            ValorIPI = ""
            ICMS_Normal_Perc = ""
            AliqIPI = ""
            ComplementoProduto = ""
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

End Class

''' <summary>
''' Service data held mostly as Doubles, with no Dispose, so instances are simply dropped when no
''' longer needed.
''' </summary>
Public Class NFeServico
    Public ValorServico As Double = 0
    Public ISSQNValor As Double = 0
    Public ISSQNBaseCalc As Double = 0
    Public PisValor As Double = 0
    Public PisPorcentagem As Double = 0
    Public CofinsValor As Double = 0
    Public CofinsPorcentagem As Double = 0
    Public IRValor As Double = 0
    Public INSSValor As Double = 0
    Public CSLLValor As Double = 0
    Public CodigoInterno As String = ""
    Public CodigoServicoMun As String = ""
    Public CNAE As String = ""
    Public Descricao As String = ""
    Public DescricaoComplemento As String = ""
    Public Observacao As String = ""
    ''' <summary>
    ''' These two are private with read-only properties below, so outside code can read them but not
    ''' set them; both stay empty unless this class assigns them.
    ''' </summary>
    Private CodigoMunicipio As String = ""
    Private MunicipioIncidencia As String = ""

    Public ReadOnly Property MunicipioInc As String
        Get
            Return Me.MunicipioIncidencia
        End Get
    End Property
    Public ReadOnly Property CodMunicipio As String
        Get
            Return CodigoMunicipio
        End Get
    End Property
End Class

Public Class NFeTotalizador
    Implements IDisposable
    ''' <summary>
    ''' The integer literal 0 is implicitly converted to the string "0", which relies on Option
    ''' Strict being off; the same applies to every field initialised with 0 in this class.
    ''' </summary>
    Public ValorTotalPIS As String = 0
    Public ValorTotalCOFINS As String = 0
    Public ValorOriginalFatura As String = 0
    Public ValorDescontoFatura As String = 0
    Public ValorLiquidoFatura As String = 0
    Public BaseICMS As String = 0
    Public ValorICMS As String = 0
    Public BaseICMSSubs As String = 0
    Public ValorICMSSubs As String = 0
    Public ValorFCPST As String = 0
    Public ValorImpImp As String = 0
    Public ValorTotalProd As String = 0
    Public ValorFrete As String = 0
    Public ValorSeguro As String = 0
    Public ValorDesconto As String = 0
    Public ValorOutrasDespesas As String = 0
    Public ValorIPI As String = 0
    Public ValorTotalNota As String = 0
    ''' <summary>
    ''' Unlike the other totals, change defaults to empty text, so a consumer must handle "" as well
    ''' as a number.
    ''' </summary>
    Public ValorTroco As String = ""
    ''' <summary>
    ''' Written with a comma as the decimal separator, so parsing it as a number needs a culture
    ''' that uses commas, for example "0,00" read as zero.
    ''' </summary>
    Public ValorTributoAproximado As String = "0,00"

    ''' <summary>
    ''' Totals for services, withholdings and the net amount, kept separate from the product totals
    ''' above.
    ''' </summary>
    Public ValorTotalServicos As String = 0
    Public ValorTotalDeducoes As String = 0
    Public ISSQNRetido As String = 0
    Public ISSQNValorRetido As String = 0
    Public ValorTotalINSS As String = 0
    Public ValorTotalCSLL As String = 0
    Public ValorTotalIR As String = 0
    Public ValorTotalISSQN As String = 0
    Public ValorBaseCalculo As String = 0
    Public ValorAliquotaISSQN As String = 0
    Public ValorTotalLiquido As String = 0

    Public ValorDescIncond As String = 0
    Public ValorDescCond As String = 0
    Private disposedValue As Boolean

    ''' <summary>
    ''' Only the invoice and product totals listed here are set to empty text; the PIS, COFINS,
    ''' FCPST, tax-estimate, service and discount fields are left as they were.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
            ValorOriginalFatura = ""
            ValorDescontoFatura = ""
            ValorLiquidoFatura = ""
            BaseICMS = ""
            ValorICMS = ""
            BaseICMSSubs = ""
            ValorICMSSubs = ""
            ValorImpImp = ""
            ValorTotalProd = ""
            ValorFrete = ""
            ValorSeguro = ""
            ValorDesconto = ""
            ValorOutrasDespesas = ""
            ValorIPI = ""
            ValorTotalNota = ""
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
