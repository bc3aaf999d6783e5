Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' Flat text box. A borderless TextBox sits inside a 1-pixel frame painted in BackColor, or in
''' PN_BorderColorOn while it has the focus. TextChangeComplete is raised when the user finishes
''' a change (Enter or leaving the field), never when code sets Text; TextAnterior keeps the text
''' as it was before that change, so the look-ups can skip a value that did not change.
''' </summary>
Public Class PN_Text

#Region "Variaveis"

    Public Enum TextFormato
        PString
        PInteiro
        PMoeda
        PDouble
    End Enum

    Private vFormato As TextFormato = TextFormato.PString
    Private vBorderColorOn As Color = Color.MediumTurquoise
    Private vBackColorText As Color = SystemColors.Window
    Private vMultiLineScroll As Boolean = False
    Private vReadOnly2 As Boolean = False

    Private vTextAnterior As String = ""
    Private vAlterado As Boolean = False     'Alterado pelo usuário desde a entrada
    Private vTextoCodigo As Boolean = False  'Text sendo gravado pelo código
    Private vFoco As Boolean = False

#End Region

    Public Event TextChangeComplete(sender As Object, e As EventArgs)
    Public Event KeyPressEnter(sender As Object, e As EventArgs)
    Public Event LostFocus2(sender As Object, e As EventArgs)
    Public Event KeyUp2(sender As Object, e As KeyEventArgs)

    Public Sub New()
        InitializeComponent()
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        Posiciona_Texto()
    End Sub

#Region "Propriedades"

    'Help: <SolviVo.PN_Text />
    Public Property PNFormato() As TextFormato
        Get
            Return vFormato
        End Get
        Set(value As TextFormato)
            vFormato = value
        End Set
    End Property

    Public Property TextAlign() As HorizontalAlignment
        Get
            Return txtTexto.TextAlign
        End Get
        Set(value As HorizontalAlignment)
            txtTexto.TextAlign = value
        End Set
    End Property

    Public Property Password() As Boolean
        Get
            Return txtTexto.UseSystemPasswordChar
        End Get
        Set(value As Boolean)
            txtTexto.UseSystemPasswordChar = value
        End Set
    End Property

    Public Property MaxLength() As Integer
        Get
            Return txtTexto.MaxLength
        End Get
        Set(value As Integer)
            txtTexto.MaxLength = value
        End Set
    End Property

    ''' <summary>
    ''' Several lines with a vertical scroll bar; Enter then breaks the line.
    ''' </summary>
    Public Property MultiLineScroll() As Boolean
        Get
            Return vMultiLineScroll
        End Get
        Set(value As Boolean)
            vMultiLineScroll = value
            txtTexto.Multiline = value
            txtTexto.AcceptsReturn = value
            txtTexto.WordWrap = value
            txtTexto.ScrollBars = If(value, ScrollBars.Vertical, ScrollBars.None)
            Posiciona_Texto()
        End Set
    End Property

    Public Property ReadOnly2() As Boolean
        Get
            Return vReadOnly2
        End Get
        Set(value As Boolean)
            vReadOnly2 = value
            txtTexto.ReadOnly = value
            txtTexto.BackColor = vBackColorText
        End Set
    End Property

    ''' <summary>
    ''' Frame colour while the field has the focus.
    ''' </summary>
    Public Property PN_BorderColorOn() As Color
        Get
            Return vBorderColorOn
        End Get
        Set(value As Color)
            vBorderColorOn = value
            Me.Invalidate()
        End Set
    End Property

    Public Property PN_BackColorText() As Color
        Get
            Return vBackColorText
        End Get
        Set(value As Color)
            vBackColorText = value
            txtTexto.BackColor = value
            Me.Invalidate()
        End Set
    End Property

    <Browsable(True), EditorBrowsable(EditorBrowsableState.Always), Bindable(True),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    Public Overrides Property Text() As String
        Get
            If IsNothing(txtTexto) Then Return MyBase.Text
            Return txtTexto.Text
        End Get
        Set(value As String)
            If IsNothing(txtTexto) Then
                MyBase.Text = value
                Exit Property
            End If
            vTextoCodigo = True
            Try
                txtTexto.Text = value
            Finally
                vTextoCodigo = False
            End Try
            ' Esvaziado pelo código (Clear): nada fica lembrado, e o próximo código posto é procurado.
            If value = "" Then vTextAnterior = ""
        End Set
    End Property

    ''' <summary>
    ''' Text as it was when the user entered the field, or when the last change was completed;
    ''' empty once the code empties the field.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property TextAnterior() As String
        Get
            Return vTextAnterior
        End Get
    End Property

#End Region

#Region "Metodos"

    Public Sub SetFocus()
        Me.Select()
        txtTexto.Focus()
        txtTexto.SelectionStart = txtTexto.TextLength
        txtTexto.SelectionLength = 0
    End Sub

    Public Sub SetFocusAll()
        Me.Select()
        txtTexto.Focus()
        txtTexto.SelectAll()
    End Sub

    Private Sub Posiciona_Texto()
        If IsNothing(txtTexto) Then Exit Sub
        If vMultiLineScroll Then
            txtTexto.Location = New Point(4, 3)
            txtTexto.Size = New Size(Math.Max(1, Me.Width - 8), Math.Max(1, Me.Height - 6))
        Else
            Dim vAltura As Integer = txtTexto.PreferredHeight
            txtTexto.Location = New Point(4, Math.Max(1, (Me.Height - vAltura) \ 2))
            txtTexto.Width = Math.Max(1, Me.Width - 8)
        End If
    End Sub

    'Formata o texto digitado conforme o PNFormato
    Private Sub Formata_Texto()
        Dim vTexto As String = txtTexto.Text.Trim
        Dim vNovo As String = txtTexto.Text

        Select Case vFormato
            Case TextFormato.PInteiro
                Dim vDigitos As New System.Text.StringBuilder
                For Each vC As Char In vTexto
                    If Char.IsDigit(vC) Then vDigitos.Append(vC)
                Next
                vNovo = vDigitos.ToString

            Case TextFormato.PMoeda, TextFormato.PDouble
                If vTexto = "" Then
                    vNovo = ""
                Else
                    Dim vCultura As CultureInfo = CultureInfo.CurrentCulture
                    Dim vDecimal As String = vCultura.NumberFormat.NumberDecimalSeparator
                    Dim vMilhar As String = vCultura.NumberFormat.NumberGroupSeparator
                    ' A lone point typed where the culture uses a comma is taken as the decimal
                    ' point ("12.5" is 12,5) unless three digits follow it ("1.234" is 1234).
                    If vMilhar = "." And Not vTexto.Contains(vDecimal) Then
                        Dim vPartes() As String = vTexto.Split("."c)
                        If vPartes.Length = 2 AndAlso vPartes(1).Length <> 3 Then vTexto = vTexto.Replace(".", vDecimal)
                    End If
                    Dim vValor As Decimal
                    If Decimal.TryParse(vTexto, NumberStyles.Number, vCultura, vValor) Then
                        If vFormato = TextFormato.PMoeda Then
                            vNovo = vValor.ToString("#,##0.00", vCultura)
                        Else
                            vNovo = vValor.ToString("0.######", vCultura)
                        End If
                    Else
                        vNovo = ""
                    End If
                End If
        End Select

        If vNovo <> txtTexto.Text Then
            Me.Text = vNovo
        End If
    End Sub

    'Fim da alteração feita pelo usuário (Enter ou saída do campo)
    Private Sub Conclui_Alteracao()
        If Not vAlterado Then Exit Sub
        vAlterado = False

        Formata_Texto()

        RaiseEvent TextChangeComplete(Me, EventArgs.Empty)

        vTextAnterior = txtTexto.Text
    End Sub

#End Region

#Region "Eventos"

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Using vFundo As New SolidBrush(vBackColorText)
            e.Graphics.FillRectangle(vFundo, Me.ClientRectangle)
        End Using
        Dim vCor As Color = Me.BackColor
        If vFoco And vBorderColorOn <> Nothing Then vCor = vBorderColorOn
        Using vBorda As New Pen(vCor, 1)
            e.Graphics.DrawRectangle(vBorda, 0, 0, Me.Width - 1, Me.Height - 1)
            If vFoco Then e.Graphics.DrawRectangle(vBorda, 1, 1, Me.Width - 3, Me.Height - 3)
        End Using
        MyBase.OnPaint(e)
    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        Posiciona_Texto()
    End Sub

    Protected Overrides Sub OnFontChanged(e As EventArgs)
        MyBase.OnFontChanged(e)
        Posiciona_Texto()
    End Sub

    Private Sub txtTexto_Enter(sender As Object, e As EventArgs) Handles txtTexto.Enter
        vFoco = True
        vTextAnterior = txtTexto.Text
        vAlterado = False
        Me.Invalidate()
    End Sub

    Private Sub txtTexto_Leave(sender As Object, e As EventArgs) Handles txtTexto.Leave
        vFoco = False
        Me.Invalidate()
        Conclui_Alteracao()
        RaiseEvent LostFocus2(Me, EventArgs.Empty)
    End Sub

    Private Sub txtTexto_TextChanged(sender As Object, e As EventArgs) Handles txtTexto.TextChanged
        If Not vTextoCodigo Then vAlterado = True
        Me.OnTextChanged(e)
    End Sub

    Private Sub txtTexto_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTexto.KeyDown
        If e.KeyCode <> Keys.Enter Or vMultiLineScroll Then Exit Sub

        Conclui_Alteracao()

        ' With a KeyPressEnter handler, the Enter is this field's own: the key press is dropped so
        ' that the form's Enter-as-Tab does not move the focus a second time.
        If Not IsNothing(KeyPressEnterEvent) Then
            e.SuppressKeyPress = True
            RaiseEvent KeyPressEnter(Me, EventArgs.Empty)
        End If
    End Sub

    Private Sub txtTexto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTexto.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) And Not vMultiLineScroll Then
            e.Handled = True
            Exit Sub
        End If
        If Char.IsControl(e.KeyChar) Then Exit Sub

        Select Case vFormato
            Case TextFormato.PInteiro
                If Not Char.IsDigit(e.KeyChar) Then e.Handled = True
            Case TextFormato.PMoeda, TextFormato.PDouble
                If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ","c Or e.KeyChar = "."c Or e.KeyChar = "-"c) Then e.Handled = True
        End Select
    End Sub

    Private Sub txtTexto_KeyUp(sender As Object, e As KeyEventArgs) Handles txtTexto.KeyUp
        RaiseEvent KeyUp2(Me, e)
    End Sub

#End Region

End Class
