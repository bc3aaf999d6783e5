Imports System.Windows.Forms
Imports PdfSharp.Drawing

#Region "Classes de suporte a NFe"

''' <summary>
''' The page-break and phone settings are kept as the text "0" or "1", not as Boolean.
''' </summary>
Public Class NFeConfig
    Implements IDisposable

    Public NFCe_ClienteTelefone As String = "0"
    Public NFCe_QuebraPaginas As String = "1"
    Public NFe_ProdQuebraLinha As Boolean = True

    Public NFe_TamanhoFontePadrao As Integer = 8
#Region "IDisposable Support"

    Private disposedValue As Boolean ' Para detectar chamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then

            End If

        End If
        Me.disposedValue = True
    End Sub

    ' Esse código é adicionado para implementar corretamente o padrão descartável.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza acima.
        Finalize()
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

End Class

''' <summary>
''' Every invoice field is stored as text. Dispose clears only part of them, so fields such as
''' ChaveDocumento and QRCode keep their values afterwards.
''' </summary>
Public Class NFeIDE
    Implements IDisposable

    Public _OperadorNome As String = ""
    Public _VendedorNome As String = ""

    Public _CodigoOperacao As String = ""
    Public _DestinatarioId As String = ""
    Public _DFeId As String = ""
    Public _GeraMovEstoque As String = ""

    Public RPSNumero As String = "" 'Numero da NFe caso transforme Orçamento em nota
    Public RPSSerie As String = "1" '1
    Public RPSTipo As String = "1" 'RPS Recibo Provisório de Serviço original


    Public TipoAmbiente As String = "1" '1 = Producao, 2 = Homologacao
    Public Status As String = ""

    Public TipoOperacao As String = "1" '0 = Entrada, 1 = Saída
    Public OperacaoPresencial As String = "1" '1 = Operacao Presencial
    Public inIntermed As String = "0" '0 = Sem_Intermediador

    Public NaturezaOp As String = ""
    Public CodigoNF As String = ""
    Public NumeroNFe As String = ""
    Public SerieNFe As String = ""
    Public ChaveDocumento As String = ""
    Public verProc As String = ""

    Public QRCode As String = ""

    Public DataHoraEmissao As String = ""
    Public DataHoraSaida As String = ""

    Public TipoDoc As String = ""
    Public TipoES As String = ""
    Public FinalidadeNFe As String = ""
    Public NumeroProtocolo As String = ""
    Public NumeroFatura As String = ""
    Public IndPagamento As String = ""
    Public InformacoesComplementares As String = ""

    Public TributaNFe As Boolean = True

    Public Referencia_TipoDoc As String = ""
    Public Referencia_Numero As String = ""

    Public Sefaz_CodRetorno As String = ""
    Public Sefaz_NumProtocolo As String = ""

#Region "IDisposable Support"

    Private disposedValue As Boolean ' Para detectar chamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then

            End If

            ' Resets run only on the first call, whether or not disposing is True.
            NaturezaOp = ""
            NumeroNFe = ""
            SerieNFe = ""
            DataHoraEmissao = ""
            DataHoraSaida = ""
            TipoES = ""
            NumeroProtocolo = ""
            NumeroFatura = ""
            InformacoesComplementares = ""
        End If
        Me.disposedValue = True
    End Sub

    ' Esse código é adicionado para implementar corretamente o padrão descartável.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza acima.
        Finalize()
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region
End Class

Public Class NFeEmitente
    Implements IDisposable


    Public _Apelido As String = ""

    Public Nome As String = ""
    Public NomeFantasia As String = ""
    Public IDTokenCscSEFAZ As String = ""
    Public CSCSefaz As String = ""
    ''' <summary>
    ''' _ChaveMigrateRet and RegimeApuracao have no initializer and stay Nothing, unlike the
    ''' other text fields, which start as "".
    ''' </summary>
    Public _ChaveMigrateRet As String


    Public CodigoLoja As String = ""

    Public CNPJ As String = ""
    Public Municipio As String = ""
    Public CodigoMunicipio As String = ""

    Public End_Rua As String = ""
    Public End_Numero As String = ""
    Public End_Bairro As String = ""
    Public End_Complemento As String = ""
    Public UF As String = ""
    Public Pais As String = ""
    Public CodigoPais As String = ""
    Public Telefone As String = ""
    Public CRT As String = ""
    Public RegimeApuracao As String
    ''' <summary>
    ''' The integer 1 is converted implicitly, so the field starts as the text "1".
    ''' </summary>
    Public RegimeICMSST As String = 1

    Public InscricaoEstadual As String = ""
    Public InscricaoMunicipal As String = ""
    Public CEP As String = ""
    Public Fax As String = ""
    Public E_mail As String = ""
    Public Site As String = ""


    Public ISSQNPercentual As Double = 0
    Public SimplesNacionalPerc As Double = 0

    Public INSSPorcentagem As Double = 0
    Public CSLLPorcentagem As Double = 0


    Public RegEspTrib As String = ""
    Public OptanteSN As String = ""
    Public IncentivadorCultural As String = ""

#Region "IDisposable Support"

    Private disposedValue As Boolean ' Para detectar chamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then

            End If

            ' Only part of the fields are cleared. E_mail, Site, the CSC values and the
            ' percentages keep their values.
            Nome = ""
            NomeFantasia = ""
            CNPJ = ""
            Municipio = ""
            CodigoMunicipio = ""
            End_Bairro = ""
            End_Rua = ""
            End_Numero = ""
            UF = ""
            Pais = ""
            CodigoPais = ""
            Telefone = ""
            InscricaoEstadual = ""
            CEP = ""
            Fax = ""
        End If
        Me.disposedValue = True
    End Sub

    ' Esse código foi adicionado para implementar corretamente o padrão descartável.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose (bDisposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub


#End Region

End Class

Public Class NFeDestinatario
    Implements IDisposable


    Public _Codigo As String = ""
    Public _CreditoUtilizado As String = ""
    Public _CreditoDisponivel As String = ""

    Public CPF As String = ""
    Public Nome As String = ""
    Public SubstitutoTrib As Boolean = False

    Public Logradouro As String = ""
    Public LogradouroComplemento As String = ""
    Public Numero As String = ""
    Public Bairro As String = ""

    Public CodigoMunicipio As String = ""
    Public Municipio As String = ""
    Public UF As String = ""
    Public CEP As String = ""

    ''' <summary>
    ''' PegueDadosDestinatario overwrites these with "1058" and "BRASIL" whenever it reads a
    ''' buyer.
    ''' </summary>
    Public CodigoPais As String = "1058"
    Public Pais As String = "Brasil"

    Public InscricaoEstadual As String = ""
    Public InscricaoMunicipal As String = ""
    Public Telefone As String = ""
    Public Fax As String = ""
    Public E_mail As String = ""

    Public TributaNFSePICConfins As Boolean = False
    Public ContribuinteICMS As Boolean = False

    Public IRPorcentagem As Double = 0

#Region "IDisposable Support"

    Private disposedValue As Boolean ' Para detectar chamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then

            End If

            ' LogradouroComplemento, Telefone, E_mail and the percentage and flag fields are
            ' not cleared here.
            CPF = ""
            Nome = ""
            Logradouro = ""
            Numero = ""
            Bairro = ""
            CodigoMunicipio = ""
            Municipio = ""
            UF = ""
            CEP = ""
            CodigoPais = ""
            Pais = ""
            InscricaoEstadual = ""
            Fax = ""
        End If
        Me.disposedValue = True
    End Sub

    ' Esse código foi adicionado para implementar corretamente o padrão descartável.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose (bDisposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub


#End Region

End Class

Public Class NFeTransportador
    Implements IDisposable

    ''' <summary>
    ''' A single character holding the freight mode code; the default is '9'.
    ''' </summary>
    Public ModoFrete As Char = "9"c '9 = Sem Frete
    Public CNPJ As String = ""
    Public Nome As String = ""
    Public Endereco As String = ""
    Public Municipio As String = ""
    Public UFTransportador As String = ""
    Public Placa As String = ""
    Public UFVeiculo As String = ""
    Public RNTC As String = ""

#Region "IDisposable Support"

    Private disposedValue As Boolean ' Para detectar chamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then

            End If

            ' Nothing for a Char is ChrW(0), not "9", so a disposed carrier no longer shows
            ' the default mode.
            ModoFrete = Nothing
            CNPJ = ""
            Nome = ""
            Endereco = ""
            Municipio = ""
            UFTransportador = ""
            Placa = ""
            UFVeiculo = ""
            RNTC = ""
        End If
        Me.disposedValue = True
    End Sub

    ' Esse código foi adicionado para implementar corretamente o padrão descartável.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose (bDisposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub


#End Region

End Class

''' <summary>
''' Quantity, species and weights are kept exactly as read from the XML, as text. No
''' decimal-separator conversion is applied, unlike the totals.
''' </summary>
Public Class NFeVolume
    Implements IDisposable
    Public qVol As String = ""
    Public Especie As String = ""
    Public PesoB As String = ""
    Public PesoL As String = ""

#Region "IDisposable Support"

    Private disposedValue As Boolean ' Para detectar chamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then

            End If

            qVol = ""
            Especie = ""
            PesoB = ""
            PesoL = ""
        End If
        Me.disposedValue = True
    End Sub

    ' Esse código foi adicionado para implementar corretamente o padrão descartável.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em Dispose (bDisposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub


#End Region

End Class

#End Region
