' Keeps one electronic fiscal document in memory (identification, key, emitter, recipient,
' carrier, items, services, payments, installments, events and totals) along with the PDF drawing
' resources used to render it. It also writes parts of the document through a cBancoDados gateway.
' The shared constructor registers the font resolver once, and the instance constructor then gives
' every part a fresh empty object, so callers can fill them without null checks. The database
' methods find a row by a filter, check vRowNew or vIDNew to learn whether it already existed, set
' columns and persist with UpdateRow(Nothing). Empresa_DadosFill is the only shown place that sets
' the Conector's communication key.
Imports System.Data.SqlClient
Imports SolviVo.Conector

Partial Public Class NFe_VeltaTia
    Implements IDisposable

    Public _ModoDesignNFe As Boolean = False

    ''' <summary>
    ''' Returns the first direct child of varNode whose Name equals varNome exactly, case included.
    ''' Enumerating an XmlNode walks only its children, so grandchildren are never searched, and no
    ''' XPath is involved, unlike XmlNode.SelectSingleNode. varNode is ByRef but is never
    ''' reassigned.
    ''' </summary>
    Public Shared Function xmlSelectSingleNode(ByRef varNode As Xml.XmlNode, ByVal varNome As String) As Xml.XmlNode
        For Each varNodeNew As Xml.XmlNode In varNode
            If varNodeNew.Name = varNome Then
                Return varNodeNew
            End If
        Next
        ' Reached when no child matches or varNode has no children, so callers must test the
        ' result for Nothing.
        Return Nothing
    End Function
    Private vPDFDocNFCe As New PdfSharp.Pdf.PdfDocument
    Private pagina As PdfSharp.Pdf.PdfPage
    Private pageC As PdfSharp.Pdf.PdfPage
    Private esquadro As PdfSharp.Drawing.XGraphics
    Private caneta As PdfSharp.Drawing.Layout.XTextFormatter
    Private listaCanetas As List(Of PdfSharp.Drawing.Layout.XTextFormatter)
    Private times5 As New PdfSharp.Drawing.XFont("Times New Roman", 5),
            timesB5 As New PdfSharp.Drawing.XFont("Times New Roman", 5, PdfSharp.Drawing.XFontStyleEx.Bold),
            times6 As New PdfSharp.Drawing.XFont("Times New Roman", 6),
            timesB6 As New PdfSharp.Drawing.XFont("Times New Roman", 6, PdfSharp.Drawing.XFontStyleEx.Bold),
            times7 As New PdfSharp.Drawing.XFont("Times New Roman", 7),
            timesB7 As New PdfSharp.Drawing.XFont("Times New Roman", 7, PdfSharp.Drawing.XFontStyleEx.Bold),
            times8 As New PdfSharp.Drawing.XFont("Times New Roman", 8),
            timesB8 As New PdfSharp.Drawing.XFont("Times New Roman", 8, PdfSharp.Drawing.XFontStyleEx.Bold),
            timesI8 As New PdfSharp.Drawing.XFont("Times New Roman", 8, PdfSharp.Drawing.XFontStyleEx.Italic),
            times9 As New PdfSharp.Drawing.XFont("Times New Roman", 9),
            timesB9 As New PdfSharp.Drawing.XFont("Times New Roman", 9, PdfSharp.Drawing.XFontStyleEx.Bold),
            times10 As New PdfSharp.Drawing.XFont("Times New Roman", 10),
            timesB10 As New PdfSharp.Drawing.XFont("Times New Roman", 10, PdfSharp.Drawing.XFontStyleEx.Bold),
            times11 As New PdfSharp.Drawing.XFont("Times New Roman", 11),
            timesB11 As New PdfSharp.Drawing.XFont("Times New Roman", 11, PdfSharp.Drawing.XFontStyleEx.Bold),
            times12 As New PdfSharp.Drawing.XFont("Times New Roman", 12),
            timesB12 As New PdfSharp.Drawing.XFont("Times New Roman", 12, PdfSharp.Drawing.XFontStyleEx.Bold),
            timesI12 As New PdfSharp.Drawing.XFont("Times New Roman", 12, PdfSharp.Drawing.XFontStyleEx.Italic),
            verdana5 As New PdfSharp.Drawing.XFont("Verdana", 5, PdfSharp.Drawing.XFontStyleEx.Regular),
            verdanaB5 As New PdfSharp.Drawing.XFont("Verdana", 5, PdfSharp.Drawing.XFontStyleEx.Bold),
            verdanaI5 As New PdfSharp.Drawing.XFont("Verdana", 5, PdfSharp.Drawing.XFontStyleEx.Italic),
            verdanaBI5 As New PdfSharp.Drawing.XFont("Verdana", 5, PdfSharp.Drawing.XFontStyleEx.BoldItalic),
            verdana6 As New PdfSharp.Drawing.XFont("Verdana", 6, PdfSharp.Drawing.XFontStyleEx.Regular),
            verdanaB6 As New PdfSharp.Drawing.XFont("Verdana", 6, PdfSharp.Drawing.XFontStyleEx.Bold),
            verdanaI6 As New PdfSharp.Drawing.XFont("Verdana", 6, PdfSharp.Drawing.XFontStyleEx.Italic),
            verdanaBI6 As New PdfSharp.Drawing.XFont("Verdana", 6, PdfSharp.Drawing.XFontStyleEx.BoldItalic),
            verdana7 As New PdfSharp.Drawing.XFont("Verdana", 7, PdfSharp.Drawing.XFontStyleEx.Regular),
            verdanaB7 As New PdfSharp.Drawing.XFont("Verdana", 7, PdfSharp.Drawing.XFontStyleEx.Bold),
            verdanaI7 As New PdfSharp.Drawing.XFont("Verdana", 7, PdfSharp.Drawing.XFontStyleEx.Italic),
            verdanaBI7 As New PdfSharp.Drawing.XFont("Verdana", 7, PdfSharp.Drawing.XFontStyleEx.BoldItalic),
            verdana8 As New PdfSharp.Drawing.XFont("Verdana", 8, PdfSharp.Drawing.XFontStyleEx.Regular),
            verdanaB8 As New PdfSharp.Drawing.XFont("Verdana", 8, PdfSharp.Drawing.XFontStyleEx.Bold),
            verdanaI8 As New PdfSharp.Drawing.XFont("Verdana", 8, PdfSharp.Drawing.XFontStyleEx.Italic),
            verdanaBI8 As New PdfSharp.Drawing.XFont("Verdana", 8, PdfSharp.Drawing.XFontStyleEx.BoldItalic),
            verdana9 As New PdfSharp.Drawing.XFont("Verdana", 9, PdfSharp.Drawing.XFontStyleEx.Regular),
            verdanaB9 As New PdfSharp.Drawing.XFont("Verdana", 9, PdfSharp.Drawing.XFontStyleEx.Bold),
            verdanaI9 As New PdfSharp.Drawing.XFont("Verdana", 9, PdfSharp.Drawing.XFontStyleEx.Italic),
            verdanaBI9 As New PdfSharp.Drawing.XFont("Verdana", 9, PdfSharp.Drawing.XFontStyleEx.BoldItalic),
            verdana10 As New PdfSharp.Drawing.XFont("Verdana", 10, PdfSharp.Drawing.XFontStyleEx.Regular),
            verdanaB10 As New PdfSharp.Drawing.XFont("Verdana", 10, PdfSharp.Drawing.XFontStyleEx.Bold),
            verdanaI10 As New PdfSharp.Drawing.XFont("Verdana", 10, PdfSharp.Drawing.XFontStyleEx.Italic),
            verdanaBI10 As New PdfSharp.Drawing.XFont("Verdana", 10, PdfSharp.Drawing.XFontStyleEx.BoldItalic),
            verdana11 As New PdfSharp.Drawing.XFont("Verdana", 11, PdfSharp.Drawing.XFontStyleEx.Regular),
            verdanaB11 As New PdfSharp.Drawing.XFont("Verdana", 11, PdfSharp.Drawing.XFontStyleEx.Bold),
            verdanaI11 As New PdfSharp.Drawing.XFont("Verdana", 11, PdfSharp.Drawing.XFontStyleEx.Italic),
            verdanaBI11 As New PdfSharp.Drawing.XFont("Verdana", 11, PdfSharp.Drawing.XFontStyleEx.BoldItalic),
            verdana12 As New PdfSharp.Drawing.XFont("Verdana", 12, PdfSharp.Drawing.XFontStyleEx.Regular),
            verdanaB12 As New PdfSharp.Drawing.XFont("Verdana", 12, PdfSharp.Drawing.XFontStyleEx.Bold),
            verdanaI12 As New PdfSharp.Drawing.XFont("Verdana", 12, PdfSharp.Drawing.XFontStyleEx.Italic),
            verdanaBI12 As New PdfSharp.Drawing.XFont("Verdana", 12, PdfSharp.Drawing.XFontStyleEx.BoldItalic)

    ''' <summary>
    ''' WinAnsi encoding with the font always embedded in the PDF; only the five Arial fonts below
    ''' take these options, while the Times and Verdana fonts above use the defaults.
    ''' </summary>
    Dim foptions As New PdfSharp.Drawing.XPdfFontOptions(PdfSharp.Pdf.PdfFontEncoding.WinAnsi, PdfSharp.Pdf.PdfFontEmbedding.Always)
    Dim fonteNormal As New PdfSharp.Drawing.XFont("Arial", 8, PdfSharp.Drawing.XFontStyleEx.Regular, foptions)
    Dim fonteTitulo As New PdfSharp.Drawing.XFont("Arial", 12, PdfSharp.Drawing.XFontStyleEx.Bold, foptions)
    Dim fonteNormalP As New PdfSharp.Drawing.XFont("Arial", 7, PdfSharp.Drawing.XFontStyleEx.Regular, foptions)
    Dim fonteNormalG As New PdfSharp.Drawing.XFont("Arial", 10, PdfSharp.Drawing.XFontStyleEx.Bold, foptions)
    Dim fonteNormalB As New PdfSharp.Drawing.XFont("Arial", 8, PdfSharp.Drawing.XFontStyleEx.Bold, foptions)
    ''' <summary>
    ''' Widths are in points: a hairline 0.1 pen and a 1-point pen for heavier rules.
    ''' </summary>
    Dim varPen As New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColors.Black, 0.1)
    Dim varPenLine As New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColors.Black, 1)
    Public vcEmpresaDados As NFeEmitente

    ''' <summary>
    ''' Runs once, before the first instance is built. That guarantees the resolver is in place
    ''' before any instance field initializer constructs an XFont.
    ''' </summary>
    Shared Sub New()
        cFontResolver.Registra()
    End Sub

    Public Sub New()
        CrieNovaEstruturaClasses()
    End Sub

    ''' <summary>
    ''' Replaces every part with a new empty object, so calling it on a filled instance would
    ''' discard its data. The key starts from an empty string, and listaCanetas is created here
    ''' rather than at its declaration.
    ''' </summary>
    Private Sub CrieNovaEstruturaClasses()
        Me.NFeChave = New NFe_Chave("")
        Me.Conector = New Conector
        Me.NFeIDE = New NFeIDE
        Me.NFeConfig = New NFeConfig
        Me.NFeEmitente = New NFeEmitente
        Me.NFeDestinatario = New NFeDestinatario
        Me.NFeTransportador = New NFeTransportador
        Me.NFeVolumes = New List(Of NFeVolume)
        Me.NFeProdutos = New List(Of NFeProduto)
        Me.NFeServicos = New List(Of NFeServico)
        Me.NFePagamentos = New List(Of NFePagamento)
        Me.NFeDuplicatas = New List(Of NFeDuplicata)
        Me.NFeEventos = New List(Of NFeEventos)
        Me.NFeTotalizador = New NFeTotalizador

        Me.listaCanetas = New List(Of PdfSharp.Drawing.Layout.XTextFormatter)()
    End Sub

    ''' <summary>
    ''' Public parts created by the constructor; Empresa_DadosFill later swaps NFeEmitente for the
    ''' loaded emitter.
    ''' </summary>
    Public NFeChave As NFe_Chave
    Public Conector As Conector
    Public NFeConfig As NFeConfig
    Public NFeIDE As NFeIDE
    Public NFeDestinatario As NFeDestinatario
    Public NFeEmitente As NFeEmitente
    Public NFeTransportador As NFeTransportador
    Public NFeVolumes As List(Of NFeVolume)
    Public NFeProdutos As List(Of NFeProduto)
    Public NFeServicos As List(Of NFeServico)
    Public NFePagamentos As List(Of NFePagamento)
    Public NFeDuplicatas As List(Of NFeDuplicata)
    Public NFeEventos As List(Of NFeEventos)
    Public NFeTotalizador As NFeTotalizador


    ''' <summary>
    ''' Ensures a row exists in dfec for this store, document type, number and series. TipoDFe is
    ''' ByRef, so the model codes "55" and "65" become "NFe" and "NFCe" in the caller's variable
    ''' too. Other codes pass through unchanged. The result is always True, whether a row was
    ''' inserted or one already existed.
    ''' </summary>
    Public Function SetProximoNumero(ByRef vADOComDFe As cBancoDados, ByVal varCNPJ As String, ByRef TipoDFe As String, ByVal varNumeroSet As String, ByVal varSerie As String) As Boolean
        If TipoDFe = "55" Then TipoDFe = "NFe"
        If TipoDFe = "65" Then TipoDFe = "NFCe"

        Dim varRowDfe As DataRow = vADOComDFe.FindRow("dfec", "CodigoLoja = '" & TextoSql(varCNPJ) & "' and TipoDFe = '" & TextoSql(TipoDFe) & "' and NumeroDFe = '" & TextoSql(varNumeroSet) & "' and SerieDFe = '" & TextoSql(varSerie) & "' ")
        ' Only a newly created row is filled and saved; an existing match is left untouched. The
        ' "Config-PN" reference tags rows made this way.
        If vADOComDFe.vRowNew = vRowRet.Novo Then
            varRowDfe("Id_Referencia") = "Config-PN"
            varRowDfe("CodigoLoja") = varCNPJ
            varRowDfe("TipoDFe") = TipoDFe
            varRowDfe("NumeroDFe") = varNumeroSet
            varRowDfe("SerieDFe") = varSerie
            vADOComDFe.UpdateRow(Nothing)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds a filter in three steps, where a later step overrides an earlier one: Id '1' by
    ''' default, then Codigo when a code is given, then the CPF column when the code passes the
    ''' CPF/CNPJ check. In the last case the code is first reformatted with Format_CPFCNPJ(…,
    ''' False). The municipality code comes from a left join that matches the concatenation of state
    ''' and city name. If no row is found it returns Nothing and NFeEmitente keeps its previous
    ''' value.
    ''' </summary>
    Public Function Empresa_DadosFill(ByRef vADOComDFe As cBancoDados, Optional ByVal varCodigo As String = "") As NFeEmitente
        Dim varEmpresa As New NFeEmitente
        Dim varsql As String = "Select empresas.*, nfe_municipios.codigo as CodigoMunicipio from empresas Left join nfe_municipios on concat(nfe_municipios.siglauf, nfe_municipios.nome) = concat(empresas.uf, empresas.municipio)  Where "
        Dim varWhere As String = "empresas.Id = '1'"
        If Not varCodigo = "" Then varWhere = "empresas.Codigo = '" & TextoSql(varCodigo) & "'"
        If cFormat.Confere_CPF_CNPJ(varCodigo) Then
            varCodigo = cFormat.Format_CPFCNPJ(varCodigo, False)
            varWhere = "empresas.CPF = '" & TextoSql(varCodigo) & "'"
        End If
        varsql += varWhere
        vADOComDFe.FindRow(varsql)
        If vADOComDFe.vRowNew = vRowRet.Existe Then
            With vADOComDFe.vRow
                varEmpresa.CNPJ = .Item("CPF").ToString
                varEmpresa.Nome = .Item("Nome").ToString
                varEmpresa.NomeFantasia = .Item("NomeFantasia").ToString
                varEmpresa.CEP = .Item("CEP").ToString
                varEmpresa.CRT = .Item("CRT").ToString
                varEmpresa.End_Bairro = .Item("Bairro").ToString
                varEmpresa.End_Complemento = .Item("Complemento").ToString
                varEmpresa.End_Numero = .Item("Numero").ToString
                varEmpresa.End_Rua = .Item("Endereco").ToString
                varEmpresa.E_mail = .Item("E_mail").ToString
                varEmpresa.InscricaoEstadual = .Item("InscricaoEstadual").ToString
                varEmpresa.InscricaoMunicipal = .Item("InscricaoMunicipal").ToString
                ' Set only when the join found a municipality. The 7 characters starting at index
                ' 4 go to DesCripto, so a non-empty column shorter than 11 characters makes
                ' Substring throw.
                If .Item("CodigoMunicipio").ToString <> "" Then varEmpresa.CodigoMunicipio = cFuncoes.DesCripto(.Item("CodigoMunicipio").ToString.Substring(4, 7))
                varEmpresa.Municipio = .Item("Municipio").ToString
                ' Country and RegimeICMSST are fixed here rather than read from the row.
                varEmpresa.Pais = "Brasil"
                varEmpresa.RegimeApuracao = .Item("RegimeApuracao").ToString
                varEmpresa.Site = .Item("HTTP").ToString
                varEmpresa.Telefone = .Item("Telefone").ToString
                varEmpresa.UF = .Item("UF").ToString
                varEmpresa._Apelido = .Item("ApelidoPasta").ToString
                varEmpresa.RegimeICMSST = "1"

                varEmpresa._ChaveMigrateRet = .Item("ChaveAcesso").ToString
                ' Copies the access key into the Conector as well, so later communication through
                ' it uses this emitter's key.
                Conector.ChaveMigrateComunicacao = varEmpresa._ChaveMigrateRet

                Me.NFeEmitente = varEmpresa
                Return varEmpresa
            End With
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Upserts one dfepdupli row per installment, keyed by "DFE-" plus varReferencia and the
    ''' installment number. Item is the 1-based list position, so three installments get Items 1, 2
    ''' and 3. Rows for installments no longer in the list are not deleted. An empty list writes
    ''' nothing, and the result is always True.
    ''' </summary>
    Public Function Grava_DFe_Duplicatas(ByRef vADOComDFe As cBancoDados, ByVal varReferencia As String) As Boolean
        Dim varItem As Integer
        Dim varRow As DataRow

        For varItem = 0 To Me.NFeDuplicatas.Count - 1
            varRow = vADOComDFe.FindRow("dfepdupli", "Id_Referencia = 'DFE-" & TextoSql(varReferencia) & "' and Numero = '" & TextoSql(Me.NFeDuplicatas.Item(varItem).NumeroDupli) & "'")

            ' Written even when the row already existed, because a freshly created row has no key
            ' columns yet.
            varRow("Id_Referencia") = "DFE-" & varReferencia
            varRow("Item") = varItem + 1

            varRow("Numero") = Me.NFeDuplicatas.Item(varItem).NumeroDupli
            varRow("Vencimento") = Me.NFeDuplicatas.Item(varItem).DataVenc
            varRow("Valor") = Me.NFeDuplicatas.Item(varItem).ValorDupli

            vADOComDFe.UpdateRow(Nothing)
        Next

        Return True
    End Function

    Public PathLogoCliente As String = ""
    Public Path_ACBr As String = "D:\ACBrMonitorPLUS"

    Private PathImagemBarras As String = ""
    Dim posX As Double = 0
    Dim posY As Double = 0
    Public vcMensagem As String
    Private numeroTotalPaginas As Integer = 0

    Dim numeroProdutosPaginaUm As Int16 = 27
    Dim numeroProdutosPaginas As Int16 = 54

    Public MargemEsquerda As Integer = 0

    Private formatString As New PdfSharp.Drawing.XStringFormat

    Private disposedValue As Boolean

    ''' <summary>
    ''' Records the tax authority's reply on the dfec row matched by document number and CodigoNF.
    ''' It first normalizes NumeroNFe to six digits and SerieNFe to three, writing the padded values
    ''' back onto NFeIDE. Nothing is saved when no existing row matches, and the result is always
    ''' True.
    ''' </summary>
    Public Function Grava_AtualizacaoSefaz(ByRef vADOComDFe As cBancoDados) As Object
        Dim varTipo As String = ""
        If NFeIDE.TipoDoc = "55" Then varTipo = "NFe"
        If NFeIDE.TipoDoc = "65" Then varTipo = "NFCe"

        ' Multiplying by 1 forces a numeric conversion so Format can pad: "123" becomes 123 and
        ' then "000123", and series "1" becomes "001". A non-numeric value throws here.
        Me.NFeIDE.NumeroNFe = Format((Me.NFeIDE.NumeroNFe * 1), "000000")
        Me.NFeIDE.SerieNFe = Format((Me.NFeIDE.SerieNFe * 1), "000")

        Dim vDato As DataRow = vADOComDFe.FindRow("Select * from dfec Where NumeroDFe = '" & TextoSql(Me.NFeIDE.NumeroNFe) &
                                                  "' and CodigoNF = '" & TextoSql(Me.NFeIDE.CodigoNF) & "'")

        ' Only an existing row is updated; a newly created one is neither filled nor saved.
        If vADOComDFe.vIDNew = False Then
            vDato("ChaveDFe") = Me.NFeIDE.ChaveDocumento
            If Not Me.Conector.Retorno_Situacao_Codigo = "" Then vDato("CodigoRetornoSEFAZ") = Me.Conector.Retorno_Situacao_Codigo
            If Not Me.Conector.Retorno_Situacao_Mensagem = "" Then vDato("DescricaoRetornoSEFAZ") = Me.Conector.Retorno_Situacao_Mensagem

            ' Runs after the status message, so a non-empty web-service message overwrites it in
            ' the same column.
            If Not Me.Conector.Retorno_WS_Mensagem = "" Then vDato("DescricaoRetornoSEFAZ") = Me.Conector.Retorno_WS_Mensagem

            vDato("DataRetornoSEFAZ") = Date.Now
            ' Code "100" maps to situation "00"; any other code, including none, maps to "NT".
            If Me.Conector.Retorno_Situacao_Codigo = "100" Then
                vDato("Situacao") = "00"
            Else
                vDato("Situacao") = "NT"
            End If

            vADOComDFe.UpdateRow(Nothing)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Converts the value to text and escapes it with MySqlHelper.EscapeString. Every
    ''' caller-supplied value placed inside the SQL text in this class passes through here, always
    ''' inside single quotes.
    ''' </summary>
    Private Shared Function TextoSql(ByVal valor As Object) As String
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(Convert.ToString(valor))
    End Function

End Class
