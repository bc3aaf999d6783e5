Imports System.IO

''' <summary>
''' Relatório de uma tela: o modelo HTML (Relatorios\...\PDF2-*.html) é preenchido com os campos
''' da tela (cForms.Form2JSon) e com as grades (uma tabela por DataGridView, pelo nome da grade) e
''' gravado em PDF ao lado do modelo (.html -> .PDF). Abre e imprime PDFs prontos, como o DANFE.
''' </summary>
Public Class Veltatia_PDF_Form
    Public _ModoDesign As Boolean = False
    Public Mensagem As String = ""

    Private Shared Function CaminhoPDF(varArquivo As String) As String
        If cFormat.Rigth(varArquivo.ToLower, 5) = ".html" Then Return varArquivo.Substring(0, varArquivo.Length - 5) & ".PDF"
        Return varArquivo
    End Function

    Public Function GeraPDF(varForm As Form, varArquivo As String) As Boolean
        Dim vPDF As New cPDF
        vPDF._ModoDesign = _ModoDesign
        vPDF.JSonObj = mForms.cForms.Form2JSon(varForm)
        For Each vGrade As DataGridView In Grades(varForm)
            vPDF.DatatableObj.Add(mForms.cForms.GridviewToDataTable(vGrade, -1))
        Next
        vPDF.HTMLMascara = varArquivo
        vPDF.Imprime_HTML()
        If vPDF.PDFSave(CaminhoPDF(varArquivo)) = False Then
            Mensagem = "Erro ao gravar PDF."
            Return False
        End If
        Return True
    End Function

    Private Shared Function Grades(varControle As Control) As List(Of DataGridView)
        Dim vLista As New List(Of DataGridView)
        For Each vC As Control In varControle.Controls
            If TypeOf vC Is DataGridView Then vLista.Add(vC) Else vLista.AddRange(Grades(vC))
        Next
        Return vLista
    End Function

    ''' <summary>
    ''' Abre o PDF com o programa que o sistema associa ao arquivo; sem ele, False e o motivo em
    ''' Mensagem.
    ''' </summary>
    Public Function PDF_Open(varArquivo As String) As Boolean
        Dim vPDFPatch As String = CaminhoPDF(varArquivo)
        If File.Exists(vPDFPatch) = False Then
            Mensagem = "PDF não localizado " & vbCrLf & vPDFPatch
            Return False
        End If
        Try
            System.Diagnostics.Process.Start(vPDFPatch)
        Catch ex As Exception
            Mensagem = ex.Message
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Imprime pelo impressor de PDF do sistema (cPDF.PDFPrint); devolve a mensagem dele.
    ''' </summary>
    Public Function PDF_Print(varArquivo As String, Optional varImpressora As String = "") As String
        Dim vPDF As New cPDF
        Mensagem = vPDF.PDFPrint(CaminhoPDF(varArquivo), False, varImpressora)
        Return Mensagem
    End Function
End Class
