' Reads parsed NF-e XML nodes into the NFe_VeltaTia fields that print routines consume: issuer,
' recipient, carrier with its volumes, invoice instalments and tax totals. It also provides
' formatting helpers for the access key, state registration and CEP, a barcode image written
' beside the XML, and a product DataTable. Each reader takes a node that may be Nothing and
' returns at once in that case. Each optional element is copied only when found, so an absent
' element keeps whatever the target already held. Dispose releases the owned objects and resets
' the layout counters and image paths.
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports System.Xml
Imports BarcodeLib
Imports System
Imports System.CodeDom
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Text
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography

Partial Public Class NFe_VeltaTia
    Implements IDisposable

#Region "Public Declarations"

    ''' <summary>
    ''' Header layouts for the NFC-e print: logo on the left, logo centred, or no logo, with fixed
    ''' numeric values 0 to 2.
    ''' </summary>
    Public Enum TipoCabechalhoNFCe
        LogoEsquerdo = 0
        LogoCenter = 1
        SemLogo = 2
    End Enum

#End Region

#Region "Private Declarations"

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

#End Region

#Region "Private procedures and functions"

    ''' <summary>
    ''' Copies the issuer node into emitente. The first two children are read by position, then
    ''' named lookups overwrite CNPJ and Nome whenever those elements exist. Every other field is
    ''' set only when its element is found.
    ''' </summary>
    Private Sub PegueDadosEmitente(ByRef node As XmlNode, emitente As NFeEmitente)
        If node Is Nothing Then
            Exit Sub
        End If

        Dim nEndereco As XmlNode = XML_SelectNode(node, "enderEmit", 1)


        Dim nTmp As XmlNode
        nTmp = XML_SelectNode(node, "xLgr", 1)
        If Not IsNothing(nTmp) Then
            emitente.End_Rua = nTmp.InnerText
        End If

        ' This positional read has no Try around it. A node with fewer than two children makes
        ' ChildNodes(1) return Nothing, so the next line throws out of the method.
        emitente.CNPJ = cFormat.Format_CPFCNPJ(node.ChildNodes(0).InnerText, False)
        emitente.Nome = node.ChildNodes(1).InnerText

        'Pegando o emitente por completo
        nTmp = XML_SelectNode(node, "CNPJ", 1)
        If Not IsNothing(nTmp) Then
            emitente.CNPJ = cFormat.Format_CPFCNPJ(nTmp.InnerText, False)
        End If
        nTmp = XML_SelectNode(node, "xNome", 1)
        If Not IsNothing(nTmp) Then
            emitente.Nome = nTmp.InnerText
        End If
        nTmp = XML_SelectNode(node, "xFant", 1)
        If Not IsNothing(nTmp) Then
            emitente.NomeFantasia = nTmp.InnerText
        End If

        nTmp = XML_SelectNode(node, "nro", 1)
        If Not IsNothing(nTmp) Then
            emitente.End_Numero = nTmp.InnerText
        End If
        nTmp = XML_SelectNode(node, "xCpl", 1)
        If Not IsNothing(nTmp) Then
            emitente.End_Complemento = nTmp.InnerText
        End If
        nTmp = XML_SelectNode(node, "xBairro", 1)
        If Not IsNothing(nTmp) Then
            emitente.End_Bairro = nTmp.InnerText
        End If
        nTmp = XML_SelectNode(node, "cMun", 1)
        If Not IsNothing(nTmp) Then
            emitente.CodigoMunicipio = nTmp.InnerText
        End If
        nTmp = XML_SelectNode(node, "xMun", 1)
        If Not IsNothing(nTmp) Then
            emitente.Municipio = nTmp.InnerText
        End If
        nTmp = XML_SelectNode(node, "UF", 1)
        If Not IsNothing(nTmp) Then
            emitente.UF = nTmp.InnerText
        End If
        nTmp = XML_SelectNode(node, "CEP", 1)
        If Not IsNothing(nTmp) Then
            emitente.CEP = nTmp.InnerText
        End If
        nTmp = XML_SelectNode(node, "IE", 1)
        If Not IsNothing(nTmp) Then
            ' Splits the state registration after its third character with a slash. For example,
            ' "123456789" becomes "123/456789"; Mid takes up to 99 characters from position 4.
            emitente.InscricaoEstadual = Mid(nTmp.InnerText, 1, 3) + "/" + Mid(nTmp.InnerText, 4, 99)
        End If
        nTmp = XML_SelectNode(node, "IEST", 1)
        ' The IEST lookup result is replaced here by the fone lookup before it is used.
        nTmp = XML_SelectNode(node, "fone", 1)
        If Not IsNothing(nTmp) Then
            emitente.Telefone = nTmp.InnerText
        End If
    End Sub

    ''' <summary>
    ''' Copies the recipient node into Destinatario. The first child is taken as the CPF/CNPJ and
    ''' formatted. Address parts are read only when present, and the country is always forced to
    ''' Brazil.
    ''' </summary>
    Private Sub PegueDadosDestinatario(ByRef node As XmlNode, Destinatario As NFeDestinatario)
        If node Is Nothing Then
            Exit Sub
        End If
        Dim nTmp As XmlNode

        Destinatario.CPF = cFormat.Format_CPFCNPJ(node.ChildNodes(0).InnerText, False)

        ' A missing xNome makes the lookup give Nothing, and .InnerText then throws. The empty
        ' Catch keeps the previous Nome and lets the rest of the recipient load.
        Try
            Destinatario.Nome = XML_SelectNode(node, "xNome", 1).InnerText
        Catch ex As Exception

        End Try

        Dim nEndereco As XmlNode = XML_SelectNode(node, "enderDest", 1)
        nTmp = XML_SelectNode(node, "xLgr", 1)
        If Not IsNothing(nTmp) Then
            Destinatario.Logradouro = nTmp.InnerText
        End If


        nTmp = XML_SelectNode(node, "nro", 1)
        If Not IsNothing(nTmp) Then
            Destinatario.Numero = nTmp.InnerText
        End If

        nTmp = XML_SelectNode(node, "xCpl", 1)
        If Not IsNothing(nTmp) Then
            Destinatario.LogradouroComplemento = nTmp.InnerText
        End If

        nTmp = XML_SelectNode(node, "xBairro", 1)
        If Not IsNothing(nTmp) Then
            Destinatario.Bairro = nTmp.InnerText
        End If

        nTmp = XML_SelectNode(node, "cMun", 1)
        If Not IsNothing(nTmp) Then
            Destinatario.CodigoMunicipio = nTmp.InnerText
        End If

        nTmp = XML_SelectNode(node, "xMun", 1)
        If Not IsNothing(nTmp) Then
            Destinatario.Municipio = nTmp.InnerText
        End If

        nTmp = XML_SelectNode(node, "UF", 1)
        If Not IsNothing(nTmp) Then
            Destinatario.UF = nTmp.InnerText
        End If

        nTmp = XML_SelectNode(node, "CEP", 1)
        If Not IsNothing(nTmp) Then
            Destinatario.CEP = nTmp.InnerText
        End If

        ' The country code and name are set unconditionally, whatever the XML says, so a foreign
        ' address still prints as 1058 / BRASIL.
        Destinatario.CodigoPais = "1058"

        Destinatario.Pais = "BRASIL"

        nTmp = XML_SelectNode(node, "fone", 1)
        If Not IsNothing(nTmp) Then
            Destinatario.Telefone = nTmp.InnerText
        End If


        ' IE and email use xmlSelectSingleNode instead of XML_SelectNode. Each is still copied
        ' only when a node comes back.
        Dim n As XmlNode = xmlSelectSingleNode(node, "IE")
        If Not IsNothing(n) Then
            Destinatario.InscricaoEstadual = n.InnerText
        End If


        Dim nTmpEmail As XmlNode = xmlSelectSingleNode(node, "email")
        If Not IsNothing(nTmpEmail) Then 'Pega o email do XML
            Destinatario.E_mail = nTmpEmail.InnerText
        End If

    End Sub

    ''' <summary>
    ''' Fills the carrier from the transport node and rebuilds NFeVolumes from its vol elements.
    ''' oXML, varNfeProc and nameSpaceNF are accepted but not read here.
    ''' </summary>
    Private Sub PegueDadosTransportador(ByRef node As XmlNode, ByRef transportador As NFeTransportador, oXML As Xml.XmlDocument, varNfeProc As String, nameSpaceNF As Xml.XmlNamespaceManager)
        If node Is Nothing Then
            Exit Sub
        End If
        ' ModoFrete is a Char, so VB converts the first child's text to its first character. For
        ' example, "9" gives '9'.
        transportador.ModoFrete = node.ChildNodes(0).InnerText

        Dim nTmp As XmlNode
        ' The second child is treated as the carrier block. XmlNodeList's indexer returns Nothing
        ' for an index past the end, so a node with a single child skips the whole block.
        Dim nChild As XmlNode = node.ChildNodes(1)
        If nChild IsNot Nothing Then
            nTmp = XML_SelectNode(nChild, "CNPJ", 1)
            If Not IsNothing(nTmp) Then
                transportador.CNPJ = nTmp.InnerText
            End If

            nTmp = XML_SelectNode(nChild, "xNome", 1)
            If Not IsNothing(nTmp) Then
                transportador.Nome = nTmp.InnerText
            End If

            Try
                transportador.Endereco = XML_SelectNode(nChild, "xEnder", 1).InnerText
            Catch ex As Exception

            End Try


            ' xMun and UF each have their own Try, so a missing xMun does not leave UFTransportador unset.
            Try
                transportador.Municipio = XML_SelectNode(nChild, "xMun", 1).InnerText
            Catch ex As Exception

            End Try
            Try
                transportador.UFTransportador = XML_SelectNode(nChild, "UF", 1).InnerText
            Catch ex As Exception

            End Try
        End If

        ' The vehicle children are read by position: plate, then vehicle UF, then RNTC. A missing
        ' second or third child yields Nothing, and the Try around it swallows the resulting
        ' exception.
        nChild = XML_SelectNode(node, "veicTransp", 1)
        If nChild IsNot Nothing Then
            transportador.Placa = nChild.ChildNodes(0).InnerText

            Try
                transportador.UFVeiculo = nChild.ChildNodes(1).InnerText
            Catch ex As Exception

            End Try

            Try
                transportador.RNTC = nChild.ChildNodes(2).InnerText
            Catch ex As Exception

            End Try

        End If

        ' The vol index is 1-based and rises until a lookup returns Nothing. With two vol
        ' elements, indexes 1 and 2 are added and index 3 ends the loop.
        Dim Counter As Integer = 1
        Dim nVolume As XmlNode
        ' NFeVolumes is cleared first so that calling this again does not stack volumes from an
        ' earlier load.
        NFeVolumes.Clear()
        Do
            nVolume = XML_SelectNode(node, "vol", Counter)
            If Not IsNothing(nVolume) Then
                Dim nVolumes As New NFeVolume
                nTmp = XML_SelectNode(nVolume, "qVol", 1)
                If Not IsNothing(nTmp) Then
                    nVolumes.qVol = nTmp.InnerText
                End If
                nTmp = XML_SelectNode(nVolume, "esp", 1)
                If Not IsNothing(nTmp) Then
                    nVolumes.Especie = nTmp.InnerText
                End If
                Try
                    ' Each weight has its own Try, so a missing pesol does not skip pesob.
                    nVolumes.PesoL = XML_SelectNode(nVolume, "pesol", 1).InnerText
                Catch ex As Exception

                End Try
                Try
                    nVolumes.PesoB = XML_SelectNode(nVolume, "pesob", 1).InnerText
                Catch ex As Exception

                End Try

                NFeVolumes.Add(nVolumes)
                Counter = Counter + 1
            Else
                Exit Do
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Loads the fat summary into NFeIDE and NFeTotalizador, then appends one NFeDuplicata per dup
    ''' element. The list passed in is not cleared, so repeated calls append further entries.
    ''' </summary>
    Private Sub PegueDadosDuplicatas(ByRef node As Xml.XmlNode, ByRef duplicatas As List(Of NFeDuplicata))
        If node Is Nothing Then
            Exit Sub
        End If
        Dim nTmp As Xml.XmlNode
        Dim nDup As Xml.XmlNode
        Dim nFatura As Xml.XmlNode

        nFatura = XML_SelectNode(node, "fat", 1)

        ' Each fat field has its own Try, so a missing fat node or child leaves only that field
        ' unchanged.
        Try
            Me.NFeIDE.NumeroFatura = XML_SelectNode(nFatura, "nFat", 1).InnerText
        Catch ex As Exception

        End Try
        Try
            ' The XML writes decimals with a dot, and the dot is replaced by a comma before
            ' cFormat.Moeda. For example, "1500.50" is passed as "1500,50".
            Me.NFeTotalizador.ValorOriginalFatura = cFormat.Moeda(XML_SelectNode(nFatura, "vOrig", 1).InnerText.Replace(".", ","), "", -1)
        Catch ex As Exception

        End Try
        Try
            Me.NFeTotalizador.ValorLiquidoFatura = cFormat.Moeda(XML_SelectNode(nFatura, "vLiq", 1).InnerText.Replace(".", ","), "", -1)
        Catch ex As Exception

        End Try

        Dim Counter As Integer = 1
        Dim nParcela As XmlNode
        Do
            ' Walks dup occurrences by 1-based index until none is found, the same way the vol
            ' loop does.
            nParcela = XML_SelectNode(node, "dup", Counter)
            If Not IsNothing(nParcela) Then
                Dim n As New NFeDuplicata
                nTmp = XML_SelectNode(nParcela, "nDup", 1)
                ' nDup is optional. An instalment without it keeps NumeroDupli at its default.
                If Not IsNothing(nTmp) Then
                    n.NumeroDupli = nTmp.InnerText
                End If

                Try
                    ' The due date and the amount are each wrapped separately. A bad dVenc leaves
                    ' DataVenc at its default but still lets vDup be read and the instalment be
                    ' added.
                    n.DataVenc = cFormat.Data(XML_SelectNode(nParcela, "dVenc", 1).InnerText)
                Catch ex As Exception

                End Try
                Try
                    n.ValorDupli = cFormat.Moeda(XML_SelectNode(nParcela, "vDup", 1).InnerText.Replace(".", ","), "", -1)
                Catch ex As Exception

                End Try

                duplicatas.Add(n)
                Counter = Counter + 1
            Else
                Exit Do
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Copies the total fields into NFeTotalizador. Every value is optional and gets the same
    ''' dot-to-comma change before cFormat.Moeda. Totals absent from the node keep their earlier
    ''' values.
    ''' </summary>
    Private Sub PegueDadosImpostos(ByRef node As XmlNode)
        If node Is Nothing Then
            Exit Sub
        End If

        Dim nTmp As XmlNode

        nTmp = XML_SelectNode(node, "vIPI", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorIPI = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vBCST", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.BaseICMSSubs = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vST", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorICMSSubs = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vNF", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorTotalNota = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vDesc", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorDesconto = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vProd", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorTotalProd = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vBC", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.BaseICMS = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vICMS", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorICMS = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If


        nTmp = XML_SelectNode(node, "vFrete", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorFrete = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vSeg", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorSeguro = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vOutro", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorOutrasDespesas = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vFCPST", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorFCPST = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

        nTmp = XML_SelectNode(node, "vTotTrib", 1)
        If Not IsNothing(nTmp) Then
            Me.NFeTotalizador.ValorTributoAproximado = cFormat.Moeda(nTmp.InnerText.Replace(".", ","), "", -1)
        End If

    End Sub

    ''' <summary>
    ''' Returns the folder of the assembly that holds this code, not of the running executable. The
    ''' file name is computed but not returned.
    ''' </summary>
    Public Function App_Path() As String
        Dim AppPath As String = Assembly.GetExecutingAssembly().Location
        Dim appDirectory = Path.GetDirectoryName(AppPath)
        Dim appName = Path.GetFileName(AppPath)

        Return appDirectory
    End Function

    ''' <summary>
    ''' A shared copy of App_Path, for use where no instance is available.
    ''' </summary>
    Private Shared Function AppS_Path() As String
        Dim AppPath As String = Assembly.GetExecutingAssembly().Location
        Dim appDirectory = Path.GetDirectoryName(AppPath)
        Dim appName = Path.GetFileName(AppPath)

        Return appDirectory
    End Function

    ''' <summary>
    ''' Inserts a space after every fourth character of NFeIDE.ChaveDocumento. The counter starts at
    ''' 1 and is reset to 0 after a group, then incremented, so each group has four characters. For
    ''' example, "12345678" gives "1234 5678 ", including the trailing space.
    ''' </summary>
    Private Function FormateChave_NFe() As String
        Dim vChaveNFe As String = ""
        Dim i As Short = 1

        For Each c In NFeIDE.ChaveDocumento
            If i = 4 Then
                vChaveNFe = vChaveNFe & c & " "
                i = 0
            Else
                vChaveNFe = vChaveNFe & c
            End If
            i = i + 1
        Next
        Return vChaveNFe
    End Function

    Private Function FormataInscEstadual(varInscEstadual As String) As String
        Dim Resultado As String = varInscEstadual
        ' Only the digit count decides whether formatting happens, but the substrings come from
        ' the raw text. For example, "123456789" gives "123/456789", and any characters past the
        ' tenth are dropped by the Math.Min(7, …) length.
        If cFormat.Somente_Numero(varInscEstadual, "").ToString.Length > 5 Then
            Resultado = varInscEstadual.Substring(0, 3) & "/" & varInscEstadual.Substring(3, Math.Min(7, varInscEstadual.Length - 3))
        End If
        Return Resultado
    End Function

    Private Function FormataCEP(varCEP As String) As String
        Dim Resultado As String = varCEP
        ' Applies only when the text holds exactly eight digits. For example, "12345678" becomes
        ' "12.345-678", with the positions taken from the raw string.
        If cFormat.Somente_Numero(varCEP, "").ToString.Length = 8 Then
            Resultado = varCEP.Substring(0, 2) & "." &
                varCEP.Substring(2, 3) & "-" &
                varCEP.Substring(5, 3)
        End If
        Return Resultado
    End Function

    ''' <summary>
    ''' Encodes the given key as a 300×50 black-on-white barcode without a text label. The image is
    ''' saved as a PNG next to the XML, and its path is recorded in PathImagemBarras for later
    ''' drawing.
    ''' </summary>
    Private Sub GereCodigoBarras_NFe(chaveNFE As String)

        Dim vBarcode As New Barcode With {
                .IncludeLabel = False,
                .Alignment = AlignmentPositions.CENTER,
                .Width = 300,
                .Height = 50,
                .BackColor = Color.White,
                .ForeColor = Color.Black
            }
        ' With an empty key, no image is made and PathImagemBarras keeps its previous value.
        If chaveNFE <> "" Then
            'Código de Barras
            Dim vImagemCodBarras As Image = vBarcode.Encode(CType(30, BarcodeLib.TYPE), chaveNFE)
            ' The image is saved beside the XML, with the extension changed to ".png".
            PathImagemBarras = Path.ChangeExtension(Me.Conector.Path_DocumentoXML, ".png")
            cFile.SalvaImagem(vImagemCodBarras, PathImagemBarras)
            ' The Image is released once saved; only the file on disk is used afterwards.
            vImagemCodBarras.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds a table with every column typed as string, one row per NFeProdutos entry in list
    ''' order. Unit and total prices go through cFormat.Moeda; the other fields are copied as they
    ''' are. The function name serves as the return variable.
    ''' </summary>
    Public Function Get_ProdutosDataTable() As DataTable
        Get_ProdutosDataTable = New DataTable

        cDatatable.AddCol(Get_ProdutosDataTable, "CodigoProduto", cDatatable.colType.vString)
        cDatatable.AddCol(Get_ProdutosDataTable, "CodigoBarras", cDatatable.colType.vString)
        cDatatable.AddCol(Get_ProdutosDataTable, "NCM", cDatatable.colType.vString)
        cDatatable.AddCol(Get_ProdutosDataTable, "Descricao", cDatatable.colType.vString)
        cDatatable.AddCol(Get_ProdutosDataTable, "Quantidade", cDatatable.colType.vString)
        cDatatable.AddCol(Get_ProdutosDataTable, "ValorUnitario", cDatatable.colType.vString)
        cDatatable.AddCol(Get_ProdutosDataTable, "ValorTotal", cDatatable.colType.vString)


        For i = 0 To NFeProdutos.Count - 1
            Dim n = NFeProdutos(i)
            Dim vRowIDX As Long
            ' AddRow with -1 appends a row and returns its index, which the following lines use to
            ' fill that row.
            vRowIDX = cDatatable.AddRow(Get_ProdutosDataTable, -1)
            Get_ProdutosDataTable.Rows(vRowIDX)("CodigoProduto") = n.CodigoProduto
            Get_ProdutosDataTable.Rows(vRowIDX)("CodigoBarras") = n.CodigoBarras
            Get_ProdutosDataTable.Rows(vRowIDX)("NCM") = n.NCM
            Get_ProdutosDataTable.Rows(vRowIDX)("Descricao") = n.Descricao
            Get_ProdutosDataTable.Rows(vRowIDX)("Quantidade") = n.Quantidade
            Get_ProdutosDataTable.Rows(vRowIDX)("ValorUnitario") = cFormat.Moeda(n.ValorUnitario, "", -1)
            Get_ProdutosDataTable.Rows(vRowIDX)("ValorTotal") = cFormat.Moeda(n.ValorTotal, "", -1)
        Next

    End Function

#End Region

#Region "IDisposable Support"

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' disposedValue makes repeated Dispose calls do nothing after the first one.
        If Not Me.disposedValue Then
            If disposing Then
                ' Only owned objects are disposed inside this branch: the PDF document, the header
                ' parts, and every product and instalment.
                vPDFDocNFCe.Dispose()
                Me.NFeIDE.Dispose()
                Me.NFeDestinatario.Dispose()
                Me.NFeEmitente.Dispose()
                Me.NFeTransportador.Dispose()
                Me.NFeTotalizador.Dispose()

                For Each Produto As NFeProduto In NFeProdutos
                    Produto.Dispose()
                Next

                For Each Duplicata As NFeDuplicata In NFeDuplicatas
                    Duplicata.Dispose()
                Next

            End If

            ' The page counters, drawing position and image paths are reset whether or not
            ' disposing is True.
            posX = 0
            posY = 0

            numeroTotalPaginas = 0
            numeroProdutosPaginaUm = 0
            numeroProdutosPaginas = 0

            PathLogoCliente = ""
            PathImagemBarras = ""
        End If
        Me.disposedValue = True
    End Sub

    ' Esse código foi adicionado para implementar corretamente o padrão descartável.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código.  Coloque o código de limpeza em Dispose (bDisposing As Boolean).
        Dispose(True)
        ' Finalization is suppressed because cleanup has already run through Dispose(True).
        GC.SuppressFinalize(Me)
    End Sub

#End Region

End Class
