Imports MySql.Data.MySqlClient
Imports SolviVo.mForms

''' <summary>
''' Abertura do sistema: variáveis globais, banco de dados, atualizações, empresa, terminal,
''' licença e logon do usuário. Depois mostra o fPrincipal e fica aberto, oculto, pois o
''' Application.Run do app.vb vive enquanto este form viver.
''' </summary>
Public Class fSplash

    Private Sub fSplash_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Application.DoEvents()

        'VARIAVEIS GLOBAIS
        vgVersaoNome = "SolviVo"
        vgVersaoBuild = My.Application.Info.Version.ToString
        vgSistemaSubVersao = "PI2"
        varServidorWebBool = False
        lblVersao.Text = "Ver. " & vgVersaoBuild

        'BANCO DE DADOS (Veltatia.ini)
        lblStatus.Text = "Conectando ao banco de dados ..."
        Application.DoEvents()
        vgADOComLoc = New cBancoDados(CType(Nothing, MySqlConnection))
        If Not vgADOComLoc.OpenBD("") Then
            MsgBox("Não foi possível conectar ao banco de dados." & vbNewLine & vgADOComLoc.vMessage, MsgBoxStyle.Critical, "Aviso")
            Me.Close()
            Exit Sub
        End If
        vgADOComLoc2 = New cBancoDados(vgADOComLoc)

        'ATUALIZACOES
        lblStatus.Text = "Verificando atualizações ..."
        Application.DoEvents()
        Verifica_AtualizaoEXE(lblStatus)

        lblStatus.Text = "Verificando tabelas ..."
        Application.DoEvents()
        Verifica_AtualizaoTabelas(lblStatus)

        'EMPRESA E TERMINAL
        lblStatus.Text = "Carregando dados da empresa ..."
        Application.DoEvents()
        Empresa_Dados2()

        lblStatus.Text = "Identificando terminal ..."
        Application.DoEvents()
        PNNumeroTerminal(False)

        Autoexec(lblStatus)

        'LICENCA
        lblStatus.Text = "Verificando licença ..."
        Application.DoEvents()
        vgPNAuth.GetCliente(vgEmpresaDados.CNPJ, "PI2")
        vgPNAuth.GetCobrancas()

        'USUARIO
        lblStatus.Text = "Aguardando usuário ..."
        Application.DoEvents()
        fUsuarioLogon.varAcessoCod = ""
        OpenModal(fUsuarioLogon)
        fUsuarioLogon.Close()
        If IsNothing(vgUsuario) OrElse vgUsuario.Id = "" Then
            Me.Close()
            Exit Sub
        End If
        LoginVeltatia()

        'TELA PRINCIPAL
        fPrincipal.Show()
        Me.Hide()
    End Sub

End Class
