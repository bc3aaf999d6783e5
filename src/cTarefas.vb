''' <summary>
''' Saves task cards (Cartao) to the tarefa_cartao table through a cBancoDados connection. Both
''' methods find one row with FindRow and stamp DataInclusao when vIDNew is set. They copy only the
''' card fields that are not Nothing, then commit with UpdateRow and return its result, or False if
''' setting a column throws. Grava_Tarefa matches by Id, or by Id_Referencia when that is given.
''' Atualiza_Tarefa needs Id_Referencia and changes only rows still in phase 'Aberta'.
''' </summary>
Public Class cTarefas

    ''' <summary>
    ''' A field left Nothing leaves its column unchanged, while an empty string is still written.
    ''' Neither method writes PrevisaoTermino.
    ''' </summary>
    Public Class Cartao
        Public Id As String = ""
        Public Id_Referencia As String = ""
        Public LembrarEm As Date?
        Public PrevisaoTermino As Date?
        Public Titulo As String = Nothing
        Public Descricao As String = Nothing
        Public Fase As String = Nothing
    End Class

    Public Shared Function Grava_Tarefa(ByRef vTarefa As Cartao, ByRef vlADOCom As cBancoDados) As Boolean
        If vTarefa.Id = "" Then
            ' The caller's card itself gets Id "Add" before the lookup.
            vTarefa.Id = "Add"
        End If
        ' Single quotes are doubled for the filter literal, so a'b becomes 'a''b'.
        Dim vRowTarefa As DataRow = vlADOCom.FindRow("tarefa_cartao", "Id = '" & vTarefa.Id.Replace("'", "''") & "'")
        ' A non-empty Id_Referencia replaces the Id lookup above.
        If Not IsNothing(vTarefa.Id_Referencia) AndAlso vTarefa.Id_Referencia <> "" Then
            vRowTarefa = vlADOCom.FindRow("tarefa_cartao", "Id_Referencia = '" & vTarefa.Id_Referencia.Replace("'", "''") & "'")
        End If
        Try
            If vlADOCom.vIDNew Then : vRowTarefa("DataInclusao") = Date.Now : End If
            If Not IsNothing(vTarefa.Id_Referencia) Then : vRowTarefa("Id_Referencia") = vTarefa.Id_Referencia : End If
            If Not IsNothing(vTarefa.Fase) Then : vRowTarefa("Fase") = vTarefa.Fase : End If
            If Not IsNothing(vTarefa.LembrarEm) Then : vRowTarefa("LembrarEm") = vTarefa.LembrarEm : End If
            If Not IsNothing(vTarefa.Titulo) Then : vRowTarefa("Titulo") = vTarefa.Titulo : End If
            If Not IsNothing(vTarefa.Descricao) Then : vRowTarefa("Descricao") = vTarefa.Descricao : End If

        Catch ex As Exception
            Return False
        End Try
        Return vlADOCom.UpdateRow(Nothing)

    End Function
    Public Shared Function Atualiza_Tarefa(ByRef vTarefa As Cartao, ByRef vlADOCom As cBancoDados) As Boolean
        If IsNothing(vTarefa.Id_Referencia) OrElse vTarefa.Id_Referencia = "" Then
            Return False
        End If
        ' Looks first for an open row. If vIDNew is set afterwards, it searches by reference
        ' alone, so an existing closed row returns False below and a new row gets DataInclusao.
        Dim vRowTarefa As DataRow = vlADOCom.FindRow("tarefa_cartao", "Id_Referencia = '" & vTarefa.Id_Referencia.Replace("'", "''") & "' and Fase = 'Aberta'")
        If vlADOCom.vIDNew Then
            vRowTarefa = vlADOCom.FindRow("tarefa_cartao", "Id_Referencia = '" & vTarefa.Id_Referencia.Replace("'", "''") & "'")
        End If
        Try
            If vlADOCom.vIDNew Then
                vRowTarefa("DataInclusao") = Date.Now
            Else
                If vRowTarefa("Fase").ToString <> "Aberta" Then
                    Return False
                End If
            End If
            ' The card receives the row's Id, so the caller can see which row was written.
            vTarefa.Id = vRowTarefa("Id").ToString
            If Not IsNothing(vTarefa.Id_Referencia) Then : vRowTarefa("Id_Referencia") = vTarefa.Id_Referencia : End If
            If Not IsNothing(vTarefa.Fase) Then : vRowTarefa("Fase") = vTarefa.Fase : End If
            If Not IsNothing(vTarefa.LembrarEm) Then : vRowTarefa("LembrarEm") = vTarefa.LembrarEm : End If
            If Not IsNothing(vTarefa.Titulo) Then : vRowTarefa("Titulo") = vTarefa.Titulo : End If
            If Not IsNothing(vTarefa.Descricao) Then : vRowTarefa("Descricao") = vTarefa.Descricao : End If

        Catch ex As Exception
            Return False
        End Try
        Return vlADOCom.UpdateRow(Nothing)

    End Function

End Class
