Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class cEmpresas
    ''' <summary>
    ''' Base address used by both the Get_EmpresaVeltatia lookup and the Enviar_Empresa upload.
    ''' </summary>
    Dim vcServerAPI As String = "http://www.mailhost.example"
    ''' <summary>
    ''' Result holders. The Get_ methods replace them with new objects, and Enviar_Empresa
    ''' serializes them.
    ''' </summary>
    Public vcEmpresa As New Empresa
    Public vcAtividades As New List(Of cAtividade)
    Public vcInscricoes As New List(Of cInscricaoEstadual)
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Runs the ReceitaWS lookup at construction and drops its Boolean. If the CNPJ fails
    ''' validation, vcEmpresa stays the empty instance from the field initializer.
    ''' </summary>
    Public Sub New(varCNPJ As String)
        Get_EmpresaReceitaWS(varCNPJ)
    End Sub


    ''' <summary>
    ''' The dates are nullable so a missing date can stay Nothing. These public fields are what
    ''' JObject.FromObject writes in Enviar_Empresa.
    ''' </summary>
    Public Class Empresa
        Public DataAtualizacao As Date?
        Public CNPJ As String
        Public RazaoSocial As String
        Public NomeFantasia As String
        Public Email As String
        Public DataAbertura As Date?
        Public Porte As String
        Public Situacao As String
        Public DataSituacao As Date?
        Public EndCEP As String
        Public EndLogradouro As String
        Public EndNumero As String
        Public EndComplemento As String
        Public EndBairro As String
        Public EndMunicipio As String
        Public EndUF As String

        Public CNAECodPrincipal As String
        Public CNAETextPrincipal As String

    End Class
    Public Class cAtividade
        Public CNAECod As String
        Public CNAEText As String
    End Class

    Public Class cInscricaoEstadual
        Public UF As String
        Public InscricaoEstadual As String
    End Class


    ''' <summary>
    ''' Derives a code from a CPF or CNPJ and the current day, month and year, so the result changes
    ''' daily. Digit strings are multiplied as numbers through Visual Basic's implicit conversions.
    ''' </summary>
    Public Shared Function Get_SenhaDia(varCNPJ As String) As String
        varCNPJ = cFormat.Somente_Numero(varCNPJ, "")
        ' After non-digits are stripped, only 11 digits (CPF) or 14 digits (CNPJ) continue; any
        ' other length returns "".
        If varCNPJ.Length <> 14 And varCNPJ.Length <> 11 Then Return ""
        Dim w01 As String = cFormat.Left(varCNPJ, 4) * Date.Now.Day
        Dim w02 As String = Mid(varCNPJ, 5, 4) * Date.Now.Month
        Dim w03 As String = cFormat.Rigth(varCNPJ, 4) * Date.Now.Year
        Dim w04 As String = Format(((w01 * 4) + (w02 * 3) + (w03 * 2) + (varCNPJ * 1)) * 1, "00000000")

        ' This block sets the returned value. Digits 1-4, 5-8 and the last four are each
        ' multiplied by day*month*year, weighted 4, 3 and 2, and added to the whole number. For 11
        ' digits, the middle and last groups share digit 8.
        w01 = cFormat.Left(varCNPJ, 4) * Date.Now.Day * Date.Now.Month * Date.Now.Year
        w02 = Mid(varCNPJ, 5, 4) * Date.Now.Day * Date.Now.Month * Date.Now.Year
        w03 = cFormat.Rigth(varCNPJ, 4) * Date.Now.Day * Date.Now.Month * Date.Now.Year
        w04 = Format(((w01 * 4) + (w02 * 3) + (w03 * 2) + (varCNPJ * 1)) * 1, "00000000")
        ' Format pads to at least eight digits and Rigth keeps the last eight. A sum of 1234 gives
        ' "00001234", and a longer sum keeps only its final eight digits.
        w04 = cFormat.Rigth(w04, 8)
        Return w04
    End Function
    ''' <summary>
    ''' Works only if cFormat.Confere_CPF_CNPJ accepts the input. A responseCode of 400 returns
    ''' False and leaves the previous data untouched. Otherwise all three holders are replaced and
    ''' filled from "fields", where each entry is an object whose "value" holds the data.
    ''' CNAECodPrincipal and CNAETextPrincipal are not set by this lookup.
    ''' </summary>
    Public Function Get_EmpresaVeltatia(varCNPJ As String) As Boolean
        If cFormat.Confere_CPF_CNPJ(varCNPJ) = False Then Return False
        Dim vApi As New cConsomeWSAPI
        vApi.URLWSDL = vcServerAPI & "/Empresa/Pesquisar/" & cFormat.Somente_Numero(varCNPJ, "")
        Dim vJson As JObject

        ' The GET has a 10000 ms timeout. The reply must be a JSON object carrying responseCode
        ' for the next line to work.
        vJson = Newtonsoft.Json.JsonConvert.DeserializeObject(vApi.SendRequestGET(10000))
        If CInt(vJson("responseCode").ToString) = 400 Then Return False

        vcEmpresa = New Empresa
        vcAtividades = New List(Of cAtividade)
        vcInscricoes = New List(Of cInscricaoEstadual)

        Dim vJsonCat As JToken = vJson("fields")
        vcEmpresa.CNPJ = vJsonCat("CNPJ")("value")
        vcEmpresa.RazaoSocial = vJsonCat("RazaoSocial")("value")
        vcEmpresa.NomeFantasia = vJsonCat("NomeFantasia")("value")
        vcEmpresa.Email = vJsonCat("Email")("value")
        vcEmpresa.DataAbertura = vJsonCat("DataAbertura")("value")
        vcEmpresa.Porte = vJsonCat("Porte")("value")
        vcEmpresa.Situacao = vJsonCat("Situacao")("value")
        vcEmpresa.DataSituacao = vJsonCat("DataSituacao")("value")
        vcEmpresa.EndLogradouro = vJsonCat("EndLogradouro")("value")
        vcEmpresa.EndNumero = vJsonCat("EndNumero")("value")
        vcEmpresa.EndComplemento = vJsonCat("EndComplemento")("value")
        vcEmpresa.EndBairro = vJsonCat("EndBairro")("value")
        vcEmpresa.EndMunicipio = vJsonCat("EndMunicipio")("value")
        vcEmpresa.EndUF = vJsonCat("EndUF")("value")
        vcEmpresa.EndCEP = vJsonCat("EndCEP")("value")
        vcEmpresa.DataAtualizacao = vJsonCat("DataAtualizacao")("value")

        ' Atividades and Inscricoes hold JSON text inside their field, so each is deserialized a
        ' second time into an array.
        Dim vJsonAtividades As JArray = JsonConvert.DeserializeObject(vJsonCat("Atividades"))
        For Each cat In vJsonAtividades
            vcAtividades.Add(New cAtividade() With {
                .CNAECod = cat("CNAECod"),
                           .CNAEText = cat("CNAEText")
            })
        Next

        Dim vJsonInscricoes As JArray = JsonConvert.DeserializeObject(vJsonCat("Inscricoes"))
        For Each isc In vJsonInscricoes
            vcInscricoes.Add(New cInscricaoEstadual() With {
                .UF = isc("UF"),
                .InscricaoEstadual = isc("InscricaoEstadual")
            })
        Next
        Return True
    End Function

    ''' <summary>
    ''' Only a 14-digit CNPJ reaches the ReceitaWS request, and no exception is caught here. The
    ''' holders are cleared first, so a reply containing "CNPJ inválido" returns False with them
    ''' empty. This source never fills vcInscricoes.
    ''' </summary>
    Public Function Get_EmpresaReceitaWS(varCNPJ As String) As Boolean
        If cFormat.Confere_CPF_CNPJ(varCNPJ) = False Then Return False
        If cFormat.Somente_Numero(varCNPJ, "").Length <> 14 Then Return False
        vcEmpresa = New Empresa
        vcAtividades = New List(Of cAtividade)
        vcInscricoes = New List(Of cInscricaoEstadual)
        Dim vApi As New cConsomeWSAPI
        vApi.URLWSDL = "https://www.receitaws.com.br/v1/cnpj/" & cFormat.Somente_Numero(varCNPJ, "")
        Dim vRet As String = vApi.SendRequestGET(10000)
        If vRet.Contains("CNPJ inválido") Then Return False
        Dim vJSon As New cJSon
        vJSon.AddJSon(vRet)
        ' ReceitaWS keys such as ultima_atualizacao, nome and fantasia are mapped one by one onto
        ' the Empresa fields.
        vcEmpresa.DataAtualizacao = vJSon.GetJSonValue("ultima_atualizacao")
        vcEmpresa.CNPJ = vJSon.GetJSonValue("cnpj")
        vcEmpresa.RazaoSocial = vJSon.GetJSonValue("nome")
        vcEmpresa.NomeFantasia = vJSon.GetJSonValue("fantasia")
        vcEmpresa.Email = vJSon.GetJSonValue("email")
        vcEmpresa.DataAbertura = vJSon.GetJSonValue("abertura")
        vcEmpresa.Porte = vJSon.GetJSonValue("porte")
        vcEmpresa.Situacao = vJSon.GetJSonValue("situacao")
        vcEmpresa.DataSituacao = vJSon.GetJSonValue("data_situacao")
        vcEmpresa.EndCEP = vJSon.GetJSonValue("cep")
        vcEmpresa.EndLogradouro = vJSon.GetJSonValue("logradouro")
        vcEmpresa.EndNumero = vJSon.GetJSonValue("numero")
        vcEmpresa.EndComplemento = vJSon.GetJSonValue("complemento")
        vcEmpresa.EndBairro = vJSon.GetJSonValue("bairro")
        vcEmpresa.EndMunicipio = vJSon.GetJSonValue("municipio")
        vcEmpresa.EndUF = vJSon.GetJSonValue("uf")

        ' atividade_principal is read as an array, and each pass overwrites both principal fields,
        ' so the last entry wins.
        Dim vJsonCatPrinc As String = vJSon.GetJSonValue("atividade_principal")
        Dim cat As New cJSon(vJsonCatPrinc)
        Dim vAt As cJSon


        For a = 0 To cat.vJArray.Count - 1
            vAt = New cJSon(cat.vJArray(a))
            vcEmpresa.CNAECodPrincipal = vAt.GetJSonValue("code")
            vcEmpresa.CNAETextPrincipal = vAt.GetJSonValue("text")
        Next
        ' Each entry of atividades_secundarias becomes one cAtividade appended to vcAtividades.
        Dim vJsonAtividades As String = vJSon.GetJSonValue("atividades_secundarias")
        Dim lst As New cJSon(vJsonAtividades)
        For c = 0 To lst.vJArray.Count - 1
            Dim vLa As New cJSon(lst.vJArray(c))
            Dim vAtividade As New cAtividade()
            vAtividade.CNAECod = vLa.GetJSonValue("code")
            vAtividade.CNAEText = vLa.GetJSonValue("text")
            vcAtividades.Add(vAtividade)
        Next
        Return True
    End Function


    ''' <summary>
    ''' Posts the current holders under the keys Empresa, Atividades and InscricaoEstaduais, so
    ''' after a failed lookup it sends empty or earlier data. The timeout is 500 ms, and the reply
    ''' is stored but not checked, so the caller gets no success signal.
    ''' </summary>
    Public Sub Enviar_Empresa()
        Dim vApi As New cConsomeWSAPI
        vApi.URLWSDL = vcServerAPI & "/Empresa/Incluir"
        Dim vJson = New JObject()
        vJson.Add("Empresa", JObject.FromObject(vcEmpresa))
        vJson.Add("Atividades", JArray.FromObject(vcAtividades))
        vJson.Add("InscricaoEstaduais", JArray.FromObject(vcInscricoes))
        vApi.ConteudoBody = vJson.ToString()
        Dim vRet As String = vApi.SendRequestPOST("application/json", 500)


    End Sub

End Class
