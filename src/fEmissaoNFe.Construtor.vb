Partial Public Class fEmissaoNFe
  Inherits System.Windows.Forms.Form

  'Exigido pelo Windows Form Designer

#Region "Declaracao"

  Dim vLoad As Boolean = False
  ''' <summary>
  ''' The bound 30 gives 31 flags, indexes 0 through 30.
  ''' </summary>
  Dim varColunasRead(30) As Boolean
  Dim varSerieDFe As String = CStr(Config_VeltaTia2("NFe.Serie", "001", False, False))

#End Region

  Public Sub New()
    InitializeComponent()
  End Sub

  'Descartar substituições de formulário para limpar a lista de componentes.
  <System.Diagnostics.DebuggerNonUserCode()>
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      ' Kept in Finally so the base form is still disposed if components.Dispose throws.
      MyBase.Dispose(disposing)
    End Try
  End Sub

End Class
