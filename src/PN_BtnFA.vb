' Draws a FontAwesome icon button with an optional square or rounded border, and adds check
' (toggle) behaviour, icon hover colouring and a grey disabled state on top of IconButton. The
' Paint handler passes the border settings to DesenhaBorda, which strokes a rectangle and then
' repaints each corner outside a quarter arc with PN_BorderBackColor. Checking swaps the
' background and hover colours and unchecks every sibling PN_BtnFA with a different Name in the
' same parent. Unchecking restores the saved colours. The background kept in vBackColorOrigem is
' shared by the check logic and the EnabledChanged handler, so a colour saved by one can be
' restored by the other.
Imports FontAwesome.Sharp
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Runtime.InteropServices

Public Class PN_BtnFA
    Inherits IconButton

#Region "Variaveis"

    'Variaveis
    Private vStyle As String
    ''' <summary>
    ''' Corner size in pixels passed to DesenhaBorda; each corner is cut from an r by r square, and
    ''' 0 leaves square corners.
    ''' </summary>
    Private vBorderRadius As Integer '0 a 15
    ''' <summary>
    ''' Stroke width in pixels; at 0, the Integer default, DesenhaBorda returns before drawing
    ''' anything, so no border appears until this is set.
    ''' </summary>
    Private vBorderSize As Integer
    ''' <summary>
    ''' Colour filled into each corner area outside its arc; the constructor starts it at the
    ''' button's own green.
    ''' </summary>
    Private vBackColorParent As Color
    ''' <summary>
    ''' Background saved before checking or disabling, and restored on uncheck or enable; once set
    ''' it is never cleared, so an unset (default) Color means nothing has been saved yet.
    ''' </summary>
    Private vBackColorOrigem As Color
    '
    Private vChkColorChecked As Color
    ''' <summary>
    ''' MouseOverBackColor saved when the button is checked and put back when it is unchecked.
    ''' </summary>
    Private vChkColorOrigem As Color
    ''' <summary>
    ''' Hover background used while checked; if left unset, the normal hover colour stays in effect.
    ''' </summary>
    Private vChkColorHover As Color
    '
    Private vIconColorOrigem As Color
    ''' <summary>
    ''' Icon colour applied while the pointer is over the button; if left unset, the mouse handlers
    ''' change no icon colour.
    ''' </summary>
    Private vIconColorHover As Color
    '
    Private vIsCheck As Boolean
    Private vChecked As Boolean

#End Region

    ''' <summary>
    ''' Sets a fixed default look (flat green button, white check icon, Segoe UI) and also fixed
    ''' Location, Size and TabIndex, so every new instance starts with these values until they are
    ''' changed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        Me.BackColor = Color.FromArgb(40, 172, 100)
        Me.FlatAppearance.BorderColor = Color.FromArgb(36, 155, 89)
        Me.FlatAppearance.BorderSize = 0
        Me.FlatAppearance.MouseDownBackColor = Color.FromArgb(36, 155, 89)
        Me.FlatAppearance.MouseOverBackColor = Color.FromArgb(86, 186, 131)
        Me.FlatStyle = FlatStyle.Flat
        Me.Flip = FlipOrientation.Normal
        Me.Font = New Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = Color.White
        Me.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.IconColor = Color.White
        Me.Location = New Point(132, 556)
        Me.Margin = New Padding(0)
        Me.Rotation = 0R
        Me.Size = New Size(160, 42)
        Me.TabIndex = 141
        Me.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.UseVisualStyleBackColor = False

        ' Captured after BackColor is assigned, so rounded corners are filled with the same green
        ' by default; vBorderSize stays 0, so the 4-pixel radius shows nothing until PN_BorderSize
        ' is set.
        vBackColorParent = Me.BackColor
        vBorderRadius = 4
        vIsCheck = False
        vChecked = False
    End Sub

    'Help: <SolviVo.PN_BtnFA />
    'Propriedades Basico
    Public Property PN_Style() As String
        Get
            Return vStyle
        End Get
        Set(value As String)
            vStyle = value
        End Set
    End Property

    Public Property PN_BorderRadius() As Integer
        Get
            Return vBorderRadius
        End Get
        Set(value As Integer)
            vBorderRadius = value
        End Set
    End Property

    Public Property PN_BorderSize() As Integer
        Get
            Return vBorderSize
        End Get
        Set(value As Integer)
            vBorderSize = value
        End Set
    End Property

    ''' <summary>
    ''' This is the corner fill colour, not the stroke colour; the stroke comes from
    ''' FlatAppearance.BorderColor.
    ''' </summary>
    Public Property PN_BorderBackColor() As Color
        Get
            Return vBackColorParent
        End Get
        Set(value As Color)
            vBackColorParent = value
        End Set
    End Property

    Public Property PN_IconColorHover() As Color
        Get
            Return vIconColorHover
        End Get
        Set(value As Color)
            vIconColorHover = value
        End Set
    End Property

    '
    Public Property PN_IsCheck() As Boolean
        Get
            Return vIsCheck
        End Get
        Set(value As Boolean)
            vIsCheck = value
        End Set
    End Property

    'Checked, Somente pode estar com PN_IsCheck = True
    Public Property PN_Checked() As Boolean
        Get
            Return vChecked
        End Get
        Set(value As Boolean)
            vChecked = value
            If value Then
                ' A button already showing its checked colour (checked again by code after its
                ' own click) keeps the colours saved the first time.
                If vChkColorChecked <> Nothing AndAlso Me.BackColor <> vChkColorChecked Then
                    ' Saved on every check made from a non-checked look, so the next uncheck
                    ' restores whatever BackColor was current at that moment.
                    vBackColorOrigem = Me.BackColor
                    Me.BackColor = vChkColorChecked

                    vChkColorOrigem = Me.FlatAppearance.MouseOverBackColor
                    If vChkColorHover <> Nothing Then Me.FlatAppearance.MouseOverBackColor = vChkColorHover
                End If

                'Desmarca botoões em conjunto
                Dim vPN As Control = Me.Parent
                ' Radio-style grouping: every other PN_BtnFA in the same parent is set to
                ' unchecked, which restores its saved colours. Matching is by Name, so a sibling
                ' with the same Name is skipped. The False branch does not loop, so there is no
                ' recursion.
                If Not IsNothing(vPN) Then
                    For i As Integer = 0 To vPN.Controls.Count - 1
                        Dim vCtrBtn As Control = vPN.Controls(i)

                        If TypeOf vCtrBtn Is PN_BtnFA Then
                            Dim vBtn As PN_BtnFA = vCtrBtn
                            If vBtn.Name <> Me.Name Then
                                vBtn.PN_Checked = False
                            End If

                        End If

                    Next
                End If


            Else
                ' Also runs for siblings that were never checked; it changes colours only once
                ' something has been saved, and then reapplies the same saved values each time.
                If vBackColorOrigem <> Nothing Then Me.BackColor = vBackColorOrigem
                If vChkColorOrigem <> Nothing Then Me.FlatAppearance.MouseOverBackColor = vChkColorOrigem
            End If
        End Set
    End Property

    'Cor de Fundo no Click, Ativando IsCheck
    Public Property PN_ColorChecked() As Color
        Get
            Return vChkColorChecked
        End Get
        Set(value As Color)
            ' Storing the colour does not recolour a button that is already checked; it takes
            ' effect at the next check.
            vChkColorChecked = value
        End Set
    End Property

    Public Property PN_ColorCheckedHover() As Color
        Get
            Return vChkColorHover
        End Get
        Set(value As Color)
            vChkColorHover = value
        End Set
    End Property

#Region "Eventos dos Properties"

    '#Desenha Border
    Private Sub PN_BtnFA_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        ' The stroke colour defaults to the darker green the constructor gives
        ' FlatAppearance.BorderColor.
        Dim varCborda As Color = Me.FlatAppearance.BorderColor
        If Me.vBorderSize = 0 Then varCborda = Me.BackColor

        ' The setters do not call Invalidate, so changes to size, radius or corner colour appear
        ' only at the next repaint.
        DesenhaBorda(e, Me.vBackColorParent, varCborda, Me.vBorderSize, Me.vBorderRadius)

    End Sub

#End Region

#Region "Metodos"

    'Desenha Border, Centralizando no Form
    '* Para o FormBorderStyle = FormBorderStyle.None
    Private Sub DesenhaBorda(ByRef e As System.Windows.Forms.PaintEventArgs, varCorFundo As Color, varCorBorda As Color, varSBorder As Double, varRadius As Double)
        'Proteção
        If varSBorder = 0 Then
            Exit Sub
        End If


        Dim varGraphics As Graphics
        Dim varFundo As Brush

        varGraphics = e.Graphics
        ' This brush with the corner colour is shared by all four FillRegion calls.
        varFundo = New SolidBrush(varCorFundo)

        'Define o suavilização como alta qualidade
        varGraphics.SmoothingMode = SmoothingMode.AntiAlias
        'Cria o Picel da Cor da Borda
        Dim referencia As New Pen(varCorBorda, CInt(varSBorder))
        Dim varSB As New Pen(varCorBorda, CInt(varSBorder))
        Dim varFocus As New Pen(Color.Green, CInt(varSBorder))

        ' Define o Retangulo de referencia Area
        Dim varRect0 As New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
        ' Inset by half the pen width so the centred stroke lies inside the control: for 160x42
        ' with size 2 this gives (1,1,158,40), and the pen covers x 0..2 and 158..160.
        Dim varRect As New Rectangle(CInt(varSBorder / 2), CInt(varSBorder / 2), Me.Width - varSBorder, Me.Height - varSBorder)

        '--------------------------------------------------
        '# Desenha a borda padrão
        ' 
        varGraphics.DrawRectangle(referencia, varRect)

        '--------------------------------------------------
        '# Desenha o arredondamento
        ' 
        If varRadius = 0 Then
            ' With radius 0 the square border is the whole result.
            Exit Sub
        End If


        Dim varRectOuter As Rectangle
        Dim varPath As GraphicsPath
        Dim varRegion As Region

        '#Deixa o canto Superior Esquerdo com angulo reto
        varRectOuter = New Rectangle(0, 0, varRadius, varRadius)
        ' Starts from the r by r corner square; cutting its right half and then its bottom half
        ' leaves the top-left quarter, 2x2 at the default radius 4, which is the only part filled.
        varRegion = New Region(varRectOuter)
        varPath = New GraphicsPath()

        Dim varRectInner2 As Rectangle = New Rectangle(CInt(varRectOuter.X + varRadius / 2), varRectOuter.Y, CInt(varRadius / 2), CInt(varRadius))
        varPath.AddRectangle(varRectInner2)
        varRegion.Exclude(varPath)

        Dim varRectInner3 As Rectangle = New Rectangle(varRectOuter.X, CInt(varRectOuter.Y + varRadius / 2), CInt(varRadius), CInt(varRadius / 2))
        varPath = New GraphicsPath()
        varPath.AddRectangle(varRectInner3)
        varRegion.Exclude(varPath)

        ' This corner moves its ellipse inward by half the border width before cutting; with size
        ' 2 and radius 4 the ellipse is (1,1,4,4).
        varRectOuter.X = varRectOuter.X + CInt(varSBorder / 2)
        varRectOuter.Y = varRectOuter.Y + CInt(varSBorder / 2)

        varPath = New GraphicsPath()
        varPath.AddEllipse(varRectOuter)
        varRegion.Exclude(varPath)
        ' Filling the rest of the quarter outside the ellipse paints over the square border's
        ' corner pixels, so only the arc drawn next remains as the outline.
        varGraphics.FillRegion(varFundo, varRegion)

        ' GDI+ angles run clockwise from the positive x axis, so 180 to 270 is the upper-left
        ' quarter of the ellipse.
        varGraphics.DrawArc(varSB, varRectOuter, 180, 90)


        'Canto Superior Direito
        varRectOuter = New Rectangle(varRect0.Width - CInt(varRadius), 0, CInt(varRadius), CInt(varRadius))
        ' varRect0.Width is Width - 1, so the region is widened by one pixel to reach the last
        ' column: for Width 160 and radius 4 the square starts at x 155, and after the two cuts
        ' the kept part is (157,0,3,2).
        varRegion = New Region(New Rectangle(varRectOuter.X, varRectOuter.Y, varRectOuter.Width + 1, varRectOuter.Height))

        varPath = New GraphicsPath()
        ' The bottom-half cut is one pixel wider than the square so that it matches the widened
        ' region.
        Dim varRectInner As Rectangle = New Rectangle(varRectOuter.X, varRectOuter.Y + CInt(varRadius / 2), CInt(varRadius) + 1, CInt(varRadius / 2))
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varPath = New GraphicsPath()
        varRectInner = New Rectangle(varRectOuter.X, varRectOuter.Y, CInt(varRadius / 2), CInt(varRadius))
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varPath = New GraphicsPath()
        ' Here the ellipse keeps the unshifted square, unlike the top-left corner.
        varPath.AddEllipse(varRectOuter)
        varRegion.Exclude(varPath)
        varGraphics.FillRegion(varFundo, varRegion)

        varGraphics.DrawArc(varSB, varRectOuter, 270, 90)


        'Canto Inferior Direito
        varRectOuter = New Rectangle(varRect0.X + varRect0.Width - CInt(varRadius), varRect0.X + varRect0.Height - CInt(varRadius), CInt(varRadius), CInt(varRadius))
        ' Both coordinates come from varRect0, so the square ends one pixel short of the right and
        ' bottom edges; the region is moved one pixel right and down to cover the last row and
        ' column.
        varRegion = New Region(New Rectangle(varRectOuter.X + 1, varRectOuter.Y + 1, varRectOuter.Width, varRectOuter.Height))

        varPath = New GraphicsPath()
        ' Cutting the top half and then the left half, each one pixel longer than the square,
        ' leaves the bottom-right part to fill.
        varRectInner = New Rectangle(varRectOuter.X, varRectOuter.Y, CInt(varRadius) + 1, CInt(varRadius / 2))
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varPath = New GraphicsPath()
        varRectInner = New Rectangle(varRectOuter.X, varRectOuter.Y, CInt(varRadius / 2), CInt(varRadius) + 1)
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varPath = New GraphicsPath()
        varPath.AddEllipse(varRectOuter)
        varRegion.Exclude(varPath)
        varGraphics.FillRegion(varFundo, varRegion)

        ' 0 to 90 is the lower-right quarter of the ellipse.
        varGraphics.DrawArc(varSB, varRectOuter, 0, 90)


        'Canto Inferior Esquerdo
        varRectOuter = New Rectangle(0, varRect0.Y + varRect0.Height - CInt(varRadius), CInt(varRadius), CInt(varRadius))
        ' The region is moved down one pixel to reach the last row; its left side already starts
        ' at column 0.
        varRegion = New Region(New Rectangle(varRectOuter.X, varRectOuter.Y + 1, varRectOuter.Width, varRectOuter.Height))

        varPath = New GraphicsPath()
        varRectInner = New Rectangle(varRectOuter.X, varRectOuter.Y, CInt(varRadius), CInt(varRadius / 2))
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varPath = New GraphicsPath()
        varRectInner = New Rectangle(varRectOuter.X + CInt(varRadius / 2), varRectOuter.Y, CInt(varRadius / 2), CInt(varRadius) + 1)
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varPath = New GraphicsPath()
        varPath.AddEllipse(varRectOuter)
        varRegion.Exclude(varPath)
        varGraphics.FillRegion(varFundo, varRegion)

        ' 90 to 180 draws the lower-left quarter, which closes the rounded outline.
        varGraphics.DrawArc(varSB, varRectOuter, 90, 90)


    End Sub

    ''' <summary>
    ''' Variant corner drawing with no early exit for zero size or radius; each corner square sits
    ''' one pixel further right or down without widened regions, and every corner's ellipse is moved
    ''' inward by half the border width.
    ''' </summary>
    Private Sub DesenhaBorda2(ByRef e As System.Windows.Forms.PaintEventArgs, varCorFundo As Color, varCorBorda As Color, varSBorder As Double, Optional varRadius As Double = 4)
        Dim varGraphics As Graphics
        Dim varFundo As Brush

        varGraphics = e.Graphics
        varFundo = New SolidBrush(varCorFundo)

        'Define o suavilização como alta qualidade
        varGraphics.SmoothingMode = SmoothingMode.AntiAlias
        'Cria o Picel da Cor da Borda
        Dim referencia As New Pen(Color.Black, 1)
        Dim varSB As New Pen(Color.Red, CInt(varSBorder))

        ' Define o Retangulo de referencia Area
        Dim varRect0 As New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
        Dim varRect As New Rectangle(CInt(varSBorder / 2), CInt(varSBorder / 2), Me.Width - varSBorder, Me.Height - varSBorder)

        '--------------------------------------------------
        '# Desenha a borda padrão
        ' 
        varGraphics.DrawRectangle(varSB, varRect)

        '--------------------------------------------------
        '# Desenha o arredondamento
        ' 
        Dim varRectOuter As Rectangle
        Dim varPath As GraphicsPath
        Dim varRegion As Region

        '#Deixa o canto Superior Esquerdo com angulo reto
        varRectOuter = New Rectangle(0, 0, varRadius, varRadius)
        varRegion = New Region(varRectOuter)
        varPath = New GraphicsPath()

        Dim varRectInner2 As Rectangle = New Rectangle(CInt(varRectOuter.X + varRadius / 2), varRectOuter.Y, CInt(varRadius / 2), CInt(varRadius))
        varPath.AddRectangle(varRectInner2)
        varRegion.Exclude(varPath)

        Dim varRectInner3 As Rectangle = New Rectangle(varRectOuter.X, CInt(varRectOuter.Y + varRadius / 2), CInt(varRadius), CInt(varRadius / 2))
        varPath = New GraphicsPath()
        varPath.AddRectangle(varRectInner3)
        varRegion.Exclude(varPath)

        varRectOuter.X = varRectOuter.X + CInt(varSBorder / 2)
        varRectOuter.Y = varRectOuter.Y + CInt(varSBorder / 2)

        varPath = New GraphicsPath()
        varPath.AddEllipse(varRectOuter)
        varRegion.Exclude(varPath)
        varGraphics.FillRegion(varFundo, varRegion)

        varGraphics.DrawArc(varSB, varRectOuter, 180, 90)


        'Canto Superior Direito
        varRectOuter = New Rectangle(varRect0.Width - CInt(varRadius) + 1, 0, CInt(varRadius), CInt(varRadius))
        varRegion = New Region(varRectOuter)

        varPath = New GraphicsPath()
        Dim varRectInner As Rectangle = New Rectangle(varRectOuter.X, varRectOuter.Y + CInt(varRadius / 2), CInt(varRadius), CInt(varRadius / 2))
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varPath = New GraphicsPath()
        varRectInner = New Rectangle(varRectOuter.X, varRectOuter.Y, CInt(varRadius / 2), CInt(varRadius))
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varRectOuter.X = varRectOuter.X - CInt(varSBorder / 2)
        varRectOuter.Y = varRectOuter.Y + CInt(varSBorder / 2)

        varPath = New GraphicsPath()
        varPath.AddEllipse(varRectOuter)
        varRegion.Exclude(varPath)
        varGraphics.FillRegion(varFundo, varRegion)

        varGraphics.DrawArc(varSB, varRectOuter, 270, 90)


        'Canto Inferior Direito
        varRectOuter = New Rectangle(varRect0.X + varRect0.Width - CInt(varRadius) + 1, varRect0.X + varRect0.Height - CInt(varRadius) + 1, CInt(varRadius), CInt(varRadius))
        varRegion = New Region(varRectOuter)

        varPath = New GraphicsPath()
        varRectInner = New Rectangle(varRectOuter.X, varRectOuter.Y, CInt(varRadius), CInt(varRadius / 2))
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varPath = New GraphicsPath()
        varRectInner = New Rectangle(varRectOuter.X, varRectOuter.Y, CInt(varRadius / 2), CInt(varRadius))
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varRectOuter.X = varRectOuter.X - CInt(varSBorder / 2)
        varRectOuter.Y = varRectOuter.Y - CInt(varSBorder / 2)

        varPath = New GraphicsPath()
        varPath.AddEllipse(varRectOuter)
        varRegion.Exclude(varPath)
        varGraphics.FillRegion(varFundo, varRegion)


        varGraphics.DrawArc(varSB, varRectOuter, 0, 90)


        'Canto Inferior Esquerdo
        varRectOuter = New Rectangle(0, varRect0.Y + varRect0.Height - CInt(varRadius) + 1, CInt(varRadius), CInt(varRadius))
        varRegion = New Region(varRectOuter)

        varPath = New GraphicsPath()
        varRectInner = New Rectangle(varRectOuter.X, varRectOuter.Y, CInt(varRadius), CInt(varRadius / 2))
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varPath = New GraphicsPath()
        varRectInner = New Rectangle(varRectOuter.X + CInt(varRadius / 2), varRectOuter.Y, CInt(varRadius / 2), CInt(varRadius))
        varPath.AddRectangle(varRectInner)
        varRegion.Exclude(varPath)

        varRectOuter.X = varRectOuter.X + CInt(varSBorder / 2)
        varRectOuter.Y = varRectOuter.Y - CInt(varSBorder / 2)

        varPath = New GraphicsPath()
        varPath.AddEllipse(varRectOuter)
        varRegion.Exclude(varPath)
        varGraphics.FillRegion(varFundo, varRegion)

        varGraphics.DrawArc(varSB, varRectOuter, 90, 90)

    End Sub

#End Region

#Region "Eventos"

    Private Sub PN_BtnFA_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If vIconColorHover = Nothing Then Exit Sub

        ' MouseMove fires repeatedly, so the original colour is saved only while the icon is not
        ' already in the hover colour; otherwise the second event would save the hover colour as
        ' the original.
        If Me.IconColor <> vIconColorHover Then vIconColorOrigem = Me.IconColor
        Me.IconColor = vIconColorHover
    End Sub

    Private Sub PN_BtnFA_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        ' Nothing is restored until a MouseMove has saved a colour; the saved value stays set
        ' after restoring.
        If vIconColorOrigem = Nothing Then Exit Sub

        Me.IconColor = vIconColorOrigem
    End Sub

    Private Sub PN_BtnFA_Click(sender As Object, e As EventArgs) Handles Me.Click
        If vIsCheck Then
            ' This toggles rather than only checking, so clicking a checked button unchecks it and
            ' leaves its group with no button checked.
            PN_Checked = Not PN_Checked
        End If
    End Sub

    'On Off Button Trocando a Cor de Fundo
    Private Sub PN_BtnFA_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            ' The saved colour is kept after enabling, so later disable and enable cycles restore
            ' the first saved colour, not a BackColor set in between. A checked button gets its
            ' checked colour back instead.
            If vBackColorOrigem <> Nothing Then
                Me.BackColor = If(vChecked AndAlso vChkColorChecked <> Nothing, vChkColorChecked, vBackColorOrigem)
            End If
        Else
            ' Saved only once: if a check already saved a background, that colour is kept, because
            ' BackColor may be the checked colour at this point.
            If vBackColorOrigem = Nothing Then
                vBackColorOrigem = Me.BackColor
            End If
            ' A Transparent background stays transparent instead of turning grey.
            If Me.BackColor <> Color.Transparent Then Me.BackColor = Color.Silver

        End If
    End Sub

#End Region

End Class
