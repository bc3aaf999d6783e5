''' <summary>
''' Endpoint choice per system lives in WSPN.ini beside the app, in section varSistema, key WS.
''' </summary>
Public Class cWSPN
    ''' <summary>
    ''' VAI DIZER QUAL É O WS QUE ESTÁ SENDO USADO PELO SISTEMA
    ''' </summary>
    ''' <param name="varSistema"></param>
    ''' <returns></returns>
    Public Shared Function GetWS(ByVal varSistema As String) As String

        ' Missing entries default to "ACBr1". Known aliases map to URLs, any other stored text is
        ' returned unchanged.
        Dim vR As String = cConfig_Ini.ConfigGet(Funcoes.App_Path() & "\WSPN.ini", varSistema, "WS", "ACBr1")
        If vR = "ACBr1" Then
            vR = "http://bh2.servicos.example/wspnacbr.asmx?WSDL"
        End If
        If vR = "ACBr2" Then
            vR = "http://acbr2.servicos.example:81/wspnacbr.asmx?WSDL"
        End If
        If vR = "WS3" Then
            vR = "http://ws3.servicos.example/wspnacbr.asmx?WSDL"
        End If
        Return vR
    End Function

    ''' <summary>
    ''' Vai DEFINIR QUAL É O WS QUE ESTÁ SENDO USADO PELO SISTEMA
    ''' </summary>
    ''' <param name="varSistema"></param>
    ''' <param name="varDestinoWS"></param>
    Public Shared Sub SetWS(ByVal varSistema As String, ByVal varDestinoWS As String)
        cConfig_Ini.ConfigSet(Funcoes.App_Path() & "\WSPN.ini", varSistema, "WS", varDestinoWS)
    End Sub

    ''' <summary>
    ''' Rotation is ACBr1 to ACBr2 to WS3 and back; any other stored value yields "", which is both
    ''' saved and returned.
    ''' </summary>
    Public Shared Function GetSetProximoWS(ByVal varSistema As String) As String
        Dim vWS As String = cConfig_Ini.ConfigGet(Funcoes.App_Path() & "\WSPN.ini", varSistema, "WS", "ACBr1")
        Dim vNew As String = ""
        If vWS = "ACBr1" Then
            vNew = "ACBr2"
        ElseIf vWS = "ACBr2" Then
            vNew = "WS3"
        ElseIf vWS = "WS3" Then
            vNew = "ACBr1"
        End If
        cConfig_Ini.ConfigSet(Funcoes.App_Path() & "\WSPN.ini", varSistema, "WS", vNew)
        Return vNew
    End Function

End Class
