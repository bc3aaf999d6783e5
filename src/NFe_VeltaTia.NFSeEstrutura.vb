' Draws the whole fixed layout of one NFS-e page: the logo, the horizontal rules that split the
' sections, the municipal header, issue data, provider and taker blocks, the service lists,
' federal withholdings, totals and footer. All data comes from NFeIDE, NFeEmitente,
' NFeDestinatario, NFeServicos and NFeTotalizador. The shared fields posX and posY act as a
' cursor. Each section resets them to absolute coordinates in points, and fixed steps move them
' inside the section. Labels are drawn left-aligned through caneta. Money values go through
' esquadro with formatString switched to right alignment, so they line up on their right edges.
Imports PdfSharp
Imports PdfSharp.Pdf
Imports System.IO
Imports System.Runtime.InteropServices
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout


Partial Public Class NFe_VeltaTia
    Implements IDisposable

    ''' <summary>
    ''' Draws in a fixed order: the logo, then every rule, then the text from top to bottom. Text
    ''' y-positions are tuned so each heading sits just below its rule. Moving a rule means moving
    ''' the matching section start as well.
    ''' </summary>
    Private Sub DesenheEstruturaNFSe()

        ' Resetting the cursor first makes every coordinate below absolute, whatever posX and posY
        ' held from an earlier drawing call.
        posY = 0
        posX = 0

        ' The logo box spans x 35 to 78 and y 27 to 74. This keeps it left of the header text at x
        ' 94 and above the first rule at y 85.
        Dim retRetangulo As New XRect(posX + 35, posY + 27, 43, 47)
        Dim Imagem_Logo As XImage

        ' With no file at PathLogoCliente the logo is skipped and nothing else on the page
        ' changes.
        If File.Exists(PathLogoCliente) Then
            Imagem_Logo = XImage.FromFile(PathLogoCliente)
            esquadro.DrawImage(Imagem_Logo, retRetangulo)
            ' The image is disposed as soon as it is drawn, so it is not held for the rest of the
            ' method.
            Imagem_Logo.Dispose()
        End If

        posY = 85
        posX = 26
        ' The first two rules are 413 points long and end at x 439. The rules from y 291 down run
        ' the full 543 points, from x 26 to 569.
        esquadro.DrawLine(XPens.DimGray, posX, posY, posX + 413, posY)

        posY = 181
        posX = 26
        esquadro.DrawLine(XPens.DimGray, posX, posY, posX + 413, posY)


        posY = 291
        posX = 26
        esquadro.DrawLine(XPens.DimGray, posX, posY, posX + 543, posY)
        '========================================================================================
        '          Serviço Prestado
        '========================================================================================
        posY = 380
        posX = 26
        esquadro.DrawLine(XPens.DimGray, posX, posY, posX + 543, posY)
        '========================================================================================
        '          Descrição dos Serviços
        '========================================================================================
        posY = 430
        posX = 26
        esquadro.DrawLine(XPens.DimGray, posX, posY, posX + 543, posY)
        '========================================================================================
        '          Retenções Federais
        '========================================================================================
        posY = 622
        posX = 26
        esquadro.DrawLine(XPens.DimGray, posX, posY, posX + 543, posY)
        '========================================================================================
        '          Valores
        '========================================================================================
        posY = 663
        posX = 26
        esquadro.DrawLine(XPens.DimGray, posX, posY, posX + 543, posY)
        '========================================================================================
        '          Outras informações 
        '========================================================================================
        posY = 732
        posX = 26
        esquadro.DrawLine(XPens.DimGray, posX, posY, posX + 543, posY)
        ' The last rule at y 774 separates the footer lines, which the OUTRAS INFORMAÇÕES section
        ' later places just below it.
        posY = 774
        posX = 26
        esquadro.DrawLine(XPens.DimGray, posX, posY, posX + 543, posY)
        '========================================================================================
        '          MUNICÍPIO DE BAGÉ
        '========================================================================================
        posY = 26
        posX = 94
        ' The header block starts at x 94, clear of the logo's right edge at 78, and moves down in
        ' fixed steps from y 26.
        caneta.DrawString("MUNICÍPIO DE BAGÉ", verdanaB11, XBrushes.DimGray, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 20
        caneta.DrawString("Secretaria de Economia, Finanças e Recursos Humanos", verdana10, XBrushes.DimGray, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 15
        caneta.DrawString("Setor de Fiscalização Tributária Rua Caetano Gonçalves, n° 1151 - Centro - ", verdana8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 10
        caneta.DrawString("CEP: 96.400-040 - Bagé - RS", verdana8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 18
        caneta.DrawString("NOTA FISCAL DE SERVIÇOS ELETRÔNICA - NFS-e", verdanaB10, XBrushes.DimGray, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 15
        ' The RPS line is indented a further 28 points, to x 122.
        posX += 28
        ' The issue date is rebuilt from a value shaped yyyy-MM-ddTHH:mm:ss. Substring(8, 2) is
        ' the day, Substring(4, 4) is "-MM-", and Substring(0, 4) is the year. That gives
        ' dd-MM-yyyy, and the Replace turns it into dd/MM/yyyy. The string needs at least 10
        ' characters, or Substring throws.
        caneta.DrawString("RPS número " + Me.NFeIDE.RPSNumero + " Série " + Me.NFeIDE.RPSSerie + " emitido em " + (Me.NFeIDE.DataHoraEmissao.Substring(8, 2) + Me.NFeIDE.DataHoraEmissao.Substring(4, 4) + Me.NFeIDE.DataHoraEmissao.Substring(0, 4)).Replace("-", "/"), verdana8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 24
        '========================================================================================
        '          DADOS NFSE
        '========================================================================================
        posX = 26
        ' The three labels sit at x 26, 173 and 287. The value row below uses the same offsets so
        ' each value falls under its label.
        caneta.DrawString("Emissão (Horário de Brasília)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 147
        caneta.DrawString("Período de Competência", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 114
        caneta.DrawString("Município de Prestação do Serviço", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 11
        posX = 26
        ' Same day/month/year rebuild as the RPS line, plus Substring(11, 8) for HH:mm:ss. This
        ' needs at least 19 characters in DataHoraEmissao.
        caneta.DrawString((Me.NFeIDE.DataHoraEmissao.Substring(8, 2) + Me.NFeIDE.DataHoraEmissao.Substring(4, 4) + Me.NFeIDE.DataHoraEmissao.Substring(0, 4)).Replace("-", "/") + " " + Me.NFeIDE.DataHoraEmissao.Substring(11, 8), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 147
        ' Substring(5, 3) is "MM-" and Substring(0, 4) is the year. The Replace gives MM/yyyy as
        ' the competence period.
        caneta.DrawString((Me.NFeIDE.DataHoraEmissao.Substring(5, 3) + Me.NFeIDE.DataHoraEmissao.Substring(0, 4)).Replace("-", "/"), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 114
        ' The place of service is taken from the issuer's municipality and state, not from the
        ' service data.
        caneta.DrawString(Me.NFeEmitente.Municipio + " - " + Me.NFeEmitente.UF + " (BRASIL)", verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 15
        posX = 26
        caneta.DrawString("Reg. Especial Tributação", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 147
        caneta.DrawString("Exigibilidade do ISS", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 10
        posX = 26
        ' Both values in this row are fixed text and do not depend on the invoice data.
        caneta.DrawString("Nenhum", verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 147
        caneta.DrawString("Exigível em Bagé", verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 20

        '========================================================================================
        '          PRESTADOR DE SERVIÇOS
        '========================================================================================
        posX = 26
        caneta.DrawString("PRESTADOR DE SERVIÇOS", verdana8, XBrushes.DimGray, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 12
        caneta.DrawString("Razão Social", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 10
        '---------------------------------------------------------------------------------------------
        caneta.DrawString(Me.NFeEmitente.Nome, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 14
        caneta.DrawString("Nome Fantasia", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        ' The Email label and value both sit 350 points right of the margin, at x 376.
        posX += 350
        caneta.DrawString("Email", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 10
        posX = 26
        caneta.DrawString(Me.NFeEmitente.NomeFantasia, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 350
        caneta.DrawString(Me.NFeEmitente.E_mail, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 14

        posX = 26
        ' The label offsets here (26, 155, 232, 307, 376, 463) must match the value row below,
        ' which repeats the same increments.
        caneta.DrawString("CPF/CNPJ ", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 129
        caneta.DrawString("Inscrição Municipal", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 77
        caneta.DrawString("Inscrição Estadual", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 75
        caneta.DrawString("Simples Nacional", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 69
        caneta.DrawString("Incentivador Cultural", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 87
        caneta.DrawString("Fone/Fax", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 11
        posX = 26
        '---------------------------------------------------------------------------------------------
        caneta.DrawString(Me.NFeEmitente.CNPJ, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 129
        caneta.DrawString(Me.NFeEmitente.InscricaoMunicipal, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 77
        caneta.DrawString(Me.NFeEmitente.InscricaoEstadual, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 75
        caneta.DrawString(Me.NFeEmitente.SimplesNacionalPerc & "Falta", verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 69
        caneta.DrawString("Falta Inc. cultural", verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 87
        caneta.DrawString(Me.NFeEmitente.Telefone, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 14
        posX = 26
        caneta.DrawString("Endereço", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 10
        ' The address is one concatenated line in bold italic, joined with fixed separators in
        ' street, number, district, CEP, city, state order.
        caneta.DrawString(Me.NFeEmitente.End_Rua + ", " + Me.NFeEmitente.End_Numero + " , " + Me.NFeEmitente.End_Bairro + " - CEP: " + Me.NFeEmitente.CEP + " - " + Me.NFeEmitente.Municipio + " - " + Me.NFeEmitente.UF, verdanaBI8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 14

        posX = 26
        ' The taker heading sits at y 293, just below the rule at 291, when the blocks above keep
        ' their fixed steps.
        caneta.DrawString("TOMADOR DE SERVIÇOS", verdana8, XBrushes.DimGray, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 16
        caneta.DrawString("Nome/Razão Social", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 11
        caneta.DrawString(Me.NFeDestinatario.Nome, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 14
        posX = 26
        ' The taker reuses the provider's first three column offsets. From there Fone/Fax moves to
        ' x 307 and Email to x 376.
        caneta.DrawString("CPF/CNPJ ", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 129
        caneta.DrawString("Inscrição Municipal", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 77
        caneta.DrawString("Inscrição Estadual", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 75
        caneta.DrawString("Fone/Fax", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 69
        caneta.DrawString("Email", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 11
        posX = 26
        ' The CPF property fills the CPF/CNPJ column for the taker.
        caneta.DrawString(Me.NFeDestinatario.CPF, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 129

        caneta.DrawString(Me.NFeDestinatario.InscricaoMunicipal, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 77
        caneta.DrawString(Me.NFeDestinatario.InscricaoEstadual, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 75
        caneta.DrawString(Me.NFeDestinatario.Telefone, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 69
        caneta.DrawString(Me.NFeDestinatario.E_mail, verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 14
        posX = 26
        caneta.DrawString("Endereço", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 10
        caneta.DrawString(Me.NFeDestinatario.Logradouro + ", " + Me.NFeDestinatario.Numero + " , " + Me.NFeDestinatario.Bairro + " - CEP: " + Me.NFeDestinatario.CEP + " - " + Me.NFeDestinatario.Municipio + " - " + Me.NFeDestinatario.UF, verdanaBI8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 13

        posX = 26
        caneta.DrawString("SERVIÇO PRESTADO", verdana8, XBrushes.DimGray, New XRect(posX, posY, pagina.Width, pagina.Height))


        ' The first service sits 13 points under the heading and the others follow 13 points
        ' apart, closer when more than three would pass the rule at 430 that ends the section.
        For Each Titulo As NFeServico In NFeServicos
            ' Worked number: with five services each later step is 26 / 4 = 6.5, so four steps
            ' still add up to 26, like two full steps. With one service only the first branch
            ' runs, so nothing divides by zero. The test compares references, so a repeat of the
            ' first object later in the list also takes the full 13.
            posY += If(Titulo Is NFeServicos(0), 13, Math.Min(13, 26 / (NFeServicos.Count - 1)))
            ' Each service prints as a single line: municipal code, description and CNAE, in
            ' 6-point bold.
            caneta.DrawString(Titulo.CodigoServicoMun + " - " + Titulo.Descricao + " CNAE: " + Titulo.CNAE, verdanaB6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        Next
        '========================================================================================

        posY = 433
        posX = 26
        caneta.DrawString("DESCRIÇÃO DOS SERVIÇOS", verdana8, XBrushes.DimGray, New XRect(posX, posY, pagina.Width, pagina.Height))
        ' The same here with 12 points, closer when more than fifteen would pass the rule at 622,
        ' before the next section at 624.
        For Each Titulo As NFeServico In NFeServicos
            ' Worked number: with 21 entries each later step is 168 / 20 = 8.4, so the block still
            ' spans 168 points, like fifteen lines at 12.
            posY += If(Titulo Is NFeServicos(0), 12, Math.Min(12, 168 / (NFeServicos.Count - 1)))
            ' Format with "0.00" always prints two decimals. The decimal separator comes from the
            ' current culture.
            caneta.DrawString(Titulo.DescricaoComplemento + "  VALOR PIS (R$) = " + Format(Titulo.PisValor, "0.00") + "  VALOR COFINS (R$) = " + Format(Titulo.CofinsValor, "0.00"), verdana7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        Next
        '========================================================================================

        posY = 624
        posX = 26
        caneta.DrawString("RETENÇÕES FEDERAIS", verdana8, XBrushes.DimGray, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 15
        ' Withholding labels start at x 63 and step right by fixed amounts. The right-aligned
        ' values below are placed by their right edges, not by these offsets.
        posX += 37
        caneta.DrawString("PIS (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 85
        caneta.DrawString("COFINS (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 85
        caneta.DrawString("INSS (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 65
        caneta.DrawString("IR (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 68
        caneta.DrawString("CSLL (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 133
        caneta.DrawString("Outras Retenções (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        ' formatString keeps Far alignment after this method returns, for every later draw that
        ' passes the same object.
        formatString.Alignment = XStringAlignment.Far
        posY += 11
        ' With Far alignment the text ends at the rectangle's right edge, posX + pagina.Width. A
        ' negative posX pulls that edge in: -506 puts the end of the PIS value 506 points left of
        ' the page's right edge.
        posX = -506
        ' Replacing "." with "," shows the decimal part with a comma whatever the current
        ' culture's ToString produced.
        esquadro.DrawString(Me.NFeTotalizador.ValorTotalPIS.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -408
        esquadro.DrawString(Me.NFeTotalizador.ValorTotalCOFINS.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -331
        esquadro.DrawString(Me.NFeTotalizador.ValorTotalINSS.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -274
        esquadro.DrawString(Me.NFeTotalizador.ValorTotalIR.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -198
        esquadro.DrawString(Me.NFeTotalizador.ValorTotalCSLL.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -27
        ' The Outras Retenções column prints the literal 0,00 and does not read NFeTotalizador.
        esquadro.DrawString("0,00", verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        '========================================================================================
        posY += 15
        posX = 26
        ' The VALORES heading lands at y 665, just below the rule at 663, through the fixed steps
        ' after 624.
        caneta.DrawString("VALORES", verdana8, XBrushes.DimGray, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 16
        posX += 35
        caneta.DrawString("Valor dos Serviços (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 99
        caneta.DrawString("Deduções (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 92
        caneta.DrawString("Desconto Incondicionado (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 125
        caneta.DrawString("Base de Cálculo (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 152
        caneta.DrawString("Alíquota (%)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

        '---------------------------------------------------------------------------------------------
        posY += 11
        ' Both value rows in VALORES share the right edges -462, -390, -252, -154 and -27, so
        ' their figures line up in columns.
        posX = -462
        esquadro.DrawString(Me.NFeTotalizador.ValorTotalServicos.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -390
        esquadro.DrawString(Me.NFeTotalizador.ValorTotalDeducoes.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -252
        esquadro.DrawString(Me.NFeTotalizador.ValorDescIncond.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -154
        esquadro.DrawString(Me.NFeTotalizador.ValorBaseCalculo.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -27
        esquadro.DrawString(Me.NFeTotalizador.ValorAliquotaISSQN.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        '---------------------------------------------------------------------------------------------
        posY += 14
        ' The second label row starts at x 106 and uses its own offsets, so these labels do not
        ' sit above the same x as the first row's labels.
        posX = 106
        caneta.DrawString("ISS (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 52
        caneta.DrawString("ISS Retido (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 99
        caneta.DrawString("Desconto Condicionado (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 128
        caneta.DrawString("Valor Líquido (R$)", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 100
        caneta.DrawString("Valor Total da Nota (R$)", verdanaB6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 11
        '---------------------------------------------------------------------------------------------
        posX = -462
        esquadro.DrawString(Me.NFeTotalizador.ValorTotalISSQN.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -390
        esquadro.DrawString(Me.NFeTotalizador.ISSQNValorRetido.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -252
        esquadro.DrawString(Me.NFeTotalizador.ValorDescCond.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -154
        esquadro.DrawString(Me.NFeTotalizador.ValorTotalLiquido.ToString.Replace(".", ","), verdanaB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        posX = -27
        ' The note total uses the larger 10-point bold font. Its right edge is the same -27 as the
        ' rate above.
        esquadro.DrawString(Me.NFeTotalizador.ValorTotalNota.ToString.Replace(".", ","), verdanaB10, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height), formatString)
        '========================================================================================
        '          Outras informações 
        '========================================================================================
        posY += 17
        posX = 26
        caneta.DrawString("OUTRAS INFORMAÇÕES", verdana8, XBrushes.DimGray, New XRect(posX, posY, pagina.Width, pagina.Height))
        ' The 42-point jump from y 734 puts the footer lines at 776, 784 and 792, just under the
        ' rule at 774.
        posY += 42
        ' DateTime.Now prints the local time of each rendering in the culture's default format, so
        ' two renderings of the same note differ here.
        caneta.DrawString("Visualizado em: " + DateTime.Now.ToString(), verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 8
        caneta.DrawString("Para validação desta NFSe acesse: https://bagers.webiss.com.br/externo/nfse/validar", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 8
        caneta.DrawString("Esta NFS-e foi emitida com respaldo no Decreto nº 098 de 14 de Abril de 2011.", verdana6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))


    End Sub

End Class
