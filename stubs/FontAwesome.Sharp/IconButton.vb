' Stand-in for the FontAwesome.Sharp library, written for this project (SolviVo).
' IconButton with the members the program sets (IconChar, IconColor, IconSize, Flip, Rotation).
' No icon font is used: the button shows its text beside a plain drawn mark in IconColor (an X,
' a plus, a check, a magnifier, lines, arrows or a dot, after the icon's name), given to the
' Button as its Image so TextImageRelation and ImageAlign place it as usual.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace FontAwesome.Sharp

    Public Class IconButton
        Inherits Button

        Private vIconChar As IconChar = IconChar.None
        Private vIconColor As Color = Color.Black
        Private vIconSize As Integer = 48
        Private vFlip As FlipOrientation = FlipOrientation.Normal
        Private vRotation As Double = 0
        Private vImagemIcone As Image

        <DefaultValue(GetType(IconChar), "None")>
        Public Property IconChar As IconChar
            Get
                Return vIconChar
            End Get
            Set(value As IconChar)
                If vIconChar = value Then Exit Property
                vIconChar = value
                AtualizaImagem()
            End Set
        End Property

        Public Property IconColor As Color
            Get
                Return vIconColor
            End Get
            Set(value As Color)
                If vIconColor = value Then Exit Property
                vIconColor = value
                AtualizaImagem()
            End Set
        End Property

        <DefaultValue(48)>
        Public Property IconSize As Integer
            Get
                Return vIconSize
            End Get
            Set(value As Integer)
                If vIconSize = value Then Exit Property
                vIconSize = value
                AtualizaImagem()
            End Set
        End Property

        <DefaultValue(GetType(FlipOrientation), "Normal")>
        Public Property Flip As FlipOrientation
            Get
                Return vFlip
            End Get
            Set(value As FlipOrientation)
                If vFlip = value Then Exit Property
                vFlip = value
                AtualizaImagem()
            End Set
        End Property

        <DefaultValue(0R)>
        Public Property Rotation As Double
            Get
                Return vRotation
            End Get
            Set(value As Double)
                If vRotation = value Then Exit Property
                vRotation = value
                AtualizaImagem()
            End Set
        End Property

        ''' <summary>
        ''' Redraws the mark; an Image the button was given by other code stays while there is
        ''' no icon to draw.
        ''' </summary>
        Private Sub AtualizaImagem()
            Dim vAnterior As Image = vImagemIcone
            If vIconChar = IconChar.None OrElse vIconSize <= 0 Then
                vImagemIcone = Nothing
                If Me.Image Is vAnterior Then Me.Image = Nothing
            Else
                vImagemIcone = DesenhaMarca(vIconChar, vIconColor, vIconSize, vFlip, vRotation)
                Me.Image = vImagemIcone
            End If
            If vAnterior IsNot Nothing Then vAnterior.Dispose()
        End Sub

        ''' <summary>
        ''' A square bitmap of the icon's size with a plain mark in its middle half.
        ''' </summary>
        Private Shared Function DesenhaMarca(vIcone As IconChar, vCor As Color, vTamanho As Integer, vFlip As FlipOrientation, vRotacao As Double) As Bitmap
            Dim vImagem As New Bitmap(vTamanho, vTamanho)
            Dim t As Single = vTamanho
            Dim a As Single = t / 4, b As Single = t * 3 / 4, m As Single = t / 2
            Using g As Graphics = Graphics.FromImage(vImagem),
                  vPen As New Pen(vCor, Math.Max(1.5F, t / 12)),
                  vPincel As New SolidBrush(vCor)
                g.SmoothingMode = SmoothingMode.AntiAlias
                g.TranslateTransform(m, m)
                If vRotacao <> 0 Then g.RotateTransform(CSng(vRotacao))
                If vFlip = FlipOrientation.Horizontal Then g.ScaleTransform(-1, 1)
                If vFlip = FlipOrientation.Vertical Then g.ScaleTransform(1, -1)
                g.TranslateTransform(-m, -m)

                ' The mark is chosen by the enum's name. Names not listed here, and numbers cast
                ' to IconChar that have no name, all get the centred dot. FontAwesome.Sharp
                ' instead draws each icon's own glyph from its font.
                Select Case [Enum].GetName(GetType(IconChar), vIcone)
                    Case "Times", "Xmark", "TimesCircle", "CircleXmark", "Ban"
                        g.DrawLine(vPen, a, a, b, b)
                        g.DrawLine(vPen, a, b, b, a)
                    Case "Minus", "MinusCircle", "CircleMinus"
                        g.DrawLine(vPen, a, m, b, m)
                    Case "Plus", "PlusCircle", "CirclePlus"
                        g.DrawLine(vPen, a, m, b, m)
                        g.DrawLine(vPen, m, a, m, b)
                    Case "Check", "CheckCircle", "CircleCheck", "CheckSquare", "SquareCheck", "UserCheck"
                        g.DrawLines(vPen, {New PointF(a, m), New PointF(t * 0.45F, t * 0.68F), New PointF(b, t * 0.32F)})
                    Case "Search", "MagnifyingGlass", "SearchDollar"
                        g.DrawEllipse(vPen, a, a, t * 0.34F, t * 0.34F)
                        g.DrawLine(vPen, t * 0.54F, t * 0.54F, b, b)
                    Case "Bars", "List", "ListAlt"
                        g.DrawLine(vPen, a, t * 0.32F, b, t * 0.32F)
                        g.DrawLine(vPen, a, m, b, m)
                        g.DrawLine(vPen, a, t * 0.68F, b, t * 0.68F)
                    Case "WindowMaximize"
                        g.DrawRectangle(vPen, a, a, m, m)
                    Case "WindowRestore"
                        g.DrawRectangle(vPen, a, t * 0.35F, t * 0.4F, t * 0.4F)
                        g.DrawLines(vPen, {New PointF(t * 0.35F, a), New PointF(b, a), New PointF(b, t * 0.65F)})
                    Case "EllipsisV", "EllipsisVertical"
                        For Each y In {t * 0.3F, m, t * 0.7F}
                            g.FillEllipse(vPincel, m - t / 16, y - t / 16, t / 8, t / 8)
                        Next
                    Case "EllipsisH"
                        For Each x In {t * 0.3F, m, t * 0.7F}
                            g.FillEllipse(vPincel, x - t / 16, m - t / 16, t / 8, t / 8)
                        Next
                    Case "ArrowLeft", "ArrowCircleLeft", "Backward", "StepBackward", "Undo", "ArrowRotateLeft"
                        g.FillPolygon(vPincel, {New PointF(a, m), New PointF(b, a), New PointF(b, b)})
                    Case "ArrowCircleRight", "CircleArrowRight", "RightToBracket", "ExternalLinkAlt", "UpRightFromSquare", "Share", "SignOutAlt"
                        g.FillPolygon(vPincel, {New PointF(b, m), New PointF(a, a), New PointF(a, b)})
                    Case "CaretDown", "SortDown"
                        g.FillPolygon(vPincel, {New PointF(a, t * 0.35F), New PointF(b, t * 0.35F), New PointF(m, t * 0.7F)})
                    Case "SortUp", "LevelUpAlt", "Upload"
                        g.FillPolygon(vPincel, {New PointF(a, t * 0.65F), New PointF(b, t * 0.65F), New PointF(m, t * 0.3F)})
                    Case Else
                        g.FillEllipse(vPincel, t * 0.3F, t * 0.3F, t * 0.4F, t * 0.4F)
                End Select
            End Using
            Return vImagem
        End Function

    End Class

End Namespace
