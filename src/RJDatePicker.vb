Imports System.Drawing.Drawing2D

Namespace CustomControls.RJControls

    ''' <summary>
    ''' Flat date picker: the box is painted in SkinColor with the date in TextColor, an optional
    ''' frame of BorderSize pixels in BorderColor, and a calendar mark on the right, which opens
    ''' the drop-down calendar as the usual DateTimePicker does.
    ''' </summary>
    Public Class RJDatePicker
        Inherits DateTimePicker

        ''' <summary>
        ''' Each appearance field has a property whose setter calls Invalidate, so the next OnPaint
        ''' uses the new value. A vBorderSize of 0 draws no frame, because OnPaint draws it only
        ''' from 1 up.
        ''' </summary>
        Private vSkinColor As Color = Color.MediumSlateBlue
        Private vTextColor As Color = Color.White
        Private vBorderColor As Color = Color.PaleVioletRed
        Private vBorderSize As Integer = 0

        ''' <summary>
        ''' OnDropDown sets this to True and OnCloseUp sets it back to False. While it is True,
        ''' OnPaint shades the calendar strip.
        ''' </summary>
        Private vDroppedDown As Boolean = False
        ''' <summary>
        ''' Width in pixels of the strip kept on the right for the calendar mark. The text rectangle
        ''' is Width minus this value, so the date never runs under the mark.
        ''' </summary>
        Private Const vLarguraIcone As Integer = 34

        Public Sub New()
            ' UserPaint makes the control call OnPaint below instead of leaving the whole face to
            ' the native DateTimePicker drawing.
            Me.SetStyle(ControlStyles.UserPaint, True)
            ' A height of 35 leaves room for the 12-pixel mark and its rings, which start 2 pixels
            ' above it.
            Me.MinimumSize = New Size(0, 35)
            ' Keeps the current font family and only changes the size to 9.5 points.
            Me.Font = New Font(Me.Font.Name, 9.5!)
        End Sub

        Public Property SkinColor() As Color
            Get
                Return vSkinColor
            End Get
            Set(value As Color)
                vSkinColor = value
                Me.Invalidate()
            End Set
        End Property

        Public Property TextColor() As Color
            Get
                Return vTextColor
            End Get
            Set(value As Color)
                vTextColor = value
                Me.Invalidate()
            End Set
        End Property

        Public Property BorderColor() As Color
            Get
                Return vBorderColor
            End Get
            Set(value As Color)
                vBorderColor = value
                Me.Invalidate()
            End Set
        End Property

        Public Property BorderSize() As Integer
            Get
                Return vBorderSize
            End Get
            Set(value As Integer)
                vBorderSize = value
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnDropDown(eventargs As EventArgs)
            MyBase.OnDropDown(eventargs)
            vDroppedDown = True
        End Sub

        Protected Overrides Sub OnCloseUp(eventargs As EventArgs)
            MyBase.OnCloseUp(eventargs)
            vDroppedDown = False
        End Sub

        ''' <summary>
        ''' Text holds the formatted value, so repainting here keeps the drawn date in step with
        ''' Value.
        ''' </summary>
        Protected Overrides Sub OnValueChanged(eventargs As EventArgs)
            MyBase.OnValueChanged(eventargs)
            Me.Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim vGraphics As Graphics = e.Graphics
            vGraphics.SmoothingMode = SmoothingMode.AntiAlias

            Dim vArea As New Rectangle(0, 0, Me.Width, Me.Height)
            ' With Width 200 the strip spans x 166 to 199.
            Dim vIcone As New Rectangle(Me.Width - vLarguraIcone, 0, vLarguraIcone, Me.Height)

            Using vFundo As New SolidBrush(vSkinColor),
                  vFundoIcone As New SolidBrush(Color.FromArgb(50, 64, 64, 64)),
                  vTexto As New SolidBrush(vTextColor),
                  vFormato As New StringFormat()

                ' Centers the date vertically inside the text rectangle.
                vFormato.LineAlignment = StringAlignment.Center

                vGraphics.FillRectangle(vFundo, vArea)
                ' A translucent dark overlay with alpha 50, drawn only while the calendar is open.
                If vDroppedDown Then vGraphics.FillRectangle(vFundoIcone, vIcone)

                ' The three leading spaces act as left padding.
                Dim vTextoData As String = "   " & Me.Text
                vGraphics.DrawString(vTextoData, Me.Font, vTexto, New RectangleF(0, 0, Me.Width - vLarguraIcone, Me.Height), vFormato)

                'Calendário simples (moldura e argolas) no lugar do botão
                Using vPenIcone As New Pen(vTextColor, 1.5!)
                    ' With Width 200 and Height 35, vCx = 166 + (34 - 14) \ 2 = 176 and vCy = (35
                    ' - 12) \ 2 = 11. That draws a 14x12 box with a divider at y 15 and rings at x
                    ' 180 and 186 running from y 9 to 13.
                    Dim vCx As Integer = vIcone.X + (vIcone.Width - 14) \ 2
                    Dim vCy As Integer = (Me.Height - 12) \ 2
                    vGraphics.DrawRectangle(vPenIcone, vCx, vCy, 14, 12)
                    vGraphics.DrawLine(vPenIcone, vCx, vCy + 4, vCx + 14, vCy + 4)
                    vGraphics.DrawLine(vPenIcone, vCx + 4, vCy - 2, vCx + 4, vCy + 2)
                    vGraphics.DrawLine(vPenIcone, vCx + 10, vCy - 2, vCx + 10, vCy + 2)
                End Using

                If vBorderSize >= 1 Then
                    Using vBorda As New Pen(vBorderColor, vBorderSize)
                        ' Inset keeps the whole pen width inside the control. Width - 1 and Height
                        ' - 1 keep the right and bottom edges within the client area.
                        vBorda.Alignment = PenAlignment.Inset
                        vGraphics.DrawRectangle(vBorda, 0, 0, Me.Width - 1, Me.Height - 1)
                    End Using
                End If
            End Using
        End Sub

    End Class

End Namespace
