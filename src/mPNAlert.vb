''' <summary>
''' Shows alerts. The first ShowAlert creates a new PN_Alert and passes it the message, type and
''' extra text; the second fills the labels of the PN_AlertTimer form and shows it modally.
''' </summary>
Module mPNAlert
    'FUNÇÃO COM A QUAL VOCÊ CHAMARÁ O ALERTA

    Public Enum PNAlertType
        Success
        Warning
        [Error]
        Info
    End Enum

    Public Sub ShowAlert(msg As String, type As PNAlertType, Optional varComplemento As String = "")
        Dim alert As New PN_Alert
        alert.showAlert(msg, type, varComplemento)
    End Sub

    Public Sub ShowAlert(varTempo As Int32, varTitulo As String, varMensagem As String, Optional type As PNAlertType = PNAlertType.Success)
        PN_AlertTimer.lblTempo.Text = varTempo
        PN_AlertTimer.lblTitulo.Text = varTitulo
        PN_AlertTimer.lblMensagem.Text = varMensagem
        PN_AlertTimer.ShowDialog()
    End Sub

End Module
