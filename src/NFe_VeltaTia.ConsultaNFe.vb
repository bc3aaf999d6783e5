' Writes an XML query request for one NFe number into the connector's transmission folder, and
' renders an NFSe PDF. GeraNFSePDF creates the document in the shared vPDFDocNFCe field.
' CrieNovaPagina_NFSe then adds a page and binds the shared pagina, esquadro and caneta fields to
' it. Drawing must come after that step and before the file is saved and closed.
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Xml
Imports System.Xml.Serialization

Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports BarcodeLib.Barcode
Imports PdfSharp.Drawing.Layout

Partial Public Class NFe_VeltaTia
    Implements IDisposable

    Public Sub Gera_Consulta_NFeNum(varNumeroNFe As String)

        Dim varNomeArqXML As String
        ' This changes Path_Conector itself, so later paths built from it also get the trailing
        ' separator.
        If Right(Me.Conector.Path_Conector, 1) <> "\" And Right(Me.Conector.Path_Conector, 1) <> "/" Then Me.Conector.Path_Conector += "\"
        varNomeArqXML = Me.Conector.Path_Conector & "Entrada\PNXmls\Transmissao\"
        cFile.MKDirSub(varNomeArqXML, False)
        ' Multiplying by 1 converts the string to a number, so "42" becomes Cons_NFe-000042.xml;
        ' non-numeric text throws an InvalidCastException.
        varNomeArqXML &= "Cons_NFe-" & Format(varNumeroNFe * 1, "000000") & ".xml"

        ' NumeroInicial and NumeroFinal hold the same value, which limits the query range to a
        ' single number in series 1.
        Me.Conector.Doc_PNxml = New XDocument(
            New XDeclaration("1.0", "utf-8", Nothing),
            New XElement(XName.Get("Consultar", ""),
                New XElement(XName.Get("Consulta", ""),
                    New XElement(XName.Get("ModeloDocumento", ""), "NFe"),
                    New XElement(XName.Get("Versao", ""), "4.00"),
                    New XElement(XName.Get("tpAmb", ""), "1"),
                    New XElement(XName.Get("CnpjEmissor", ""), cFormat.Somente_Numero(Me.NFeEmitente.CNPJ, "")),
                    New XElement(XName.Get("NumeroInicial", ""), varNumeroNFe),
                    New XElement(XName.Get("NumeroFinal", ""), varNumeroNFe),
                    New XElement(XName.Get("Serie", ""), "1")
                ),
                New XElement(XName.Get("ParametrosConsulta", ""),
                    New XElement(XName.Get("Situacao", ""), "S"),
                    New XElement(XName.Get("XMLCompleto", ""), "S"),
                    New XElement(XName.Get("XMLLink", ""), "S"),
                    New XElement(XName.Get("PDFBase64", ""), "S"),
                    New XElement(XName.Get("PDFLink", ""), "S")
                )
            )
        )
        Me.Conector.Doc_PNxml.Save(varNomeArqXML)

    End Sub

    Private Sub Procura_NCM(ByRef vADOComDFe As cBancoDados, varRProd As Integer)

    End Sub

#Region "NFSe"
    Public Sub GeraNFSePDF()

        vPDFDocNFCe = New PdfDocument

        Call CrieNovaPagina_NFSe()
        Call DesenheEstruturaNFSe()

        vPDFDocNFCe.Save(Me.Conector.Path_DocumentoPDF)
        vPDFDocNFCe.Close()

    End Sub

    Private Sub CrieNovaPagina_NFSe()

        pagina = vPDFDocNFCe.AddPage()
        ' The graphics and formatter are tied to this page, so each new page needs this method
        ' again before anything is drawn on it.
        esquadro = XGraphics.FromPdfPage(pagina)
        caneta = New XTextFormatter(esquadro)

    End Sub

#End Region

End Class
