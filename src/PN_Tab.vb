' Extends TabControl so its tab headers can be shrunk almost away, and enlarges or shrinks the
' rectangle passed with TCM_ADJUSTRECT before Windows processes it.
Imports System.Runtime.InteropServices


Public Class PN_Tab
    Inherits TabControl

    Const TCM_ADJUSTRECT As Int32 = &H1328
    Private vMostraAbas As Boolean = True


#Region "Metodos"

    '#Esconde o Abas
    Public Property PN_MostraAbas As Boolean
        Set(value As Boolean)
            vMostraAbas = value
            If value = False Then
                ' When shown again, the headers use a fixed 20x20 size, not any ItemSize set
                ' before hiding.
                Me.ItemSize = New Size(1, 1)
            Else
                Me.ItemSize = New Size(20, 20)
            End If
        End Set
        Get
            Return vMostraAbas
        End Get
    End Property


    'Novo DesginerUI 19/05/2022
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = TCM_ADJUSTRECT Then
            Dim vRCM As Object = m.GetLParam(GetType(RECT))
            Dim vRc As RECT
            If vRCM Is Nothing Then vRc = New RECT() Else vRc = CType(vRCM, RECT)
            Dim r As RECT

            r = vRc
            ' Each side of the passed rectangle is widened by the margins when the display rectangle
            ' is requested, and narrowed back when the window rectangle is requested.
            Dim vSinal As Integer = If(m.WParam = IntPtr.Zero, 1, -1)
            r.Left = vRc.Left - vSinal * (Me.Margin.Left + 1)
            r.Right = vRc.Right + vSinal * (Me.Margin.Right + 1)
            r.Top = vRc.Top - vSinal * (Me.Margin.Top + 5)
            r.Bottom = vRc.Bottom + vSinal * (Me.Margin.Bottom + 2)
            ' Written back before MyBase.WndProc, so the native adjustment applies to the moved
            ' sides; with Margin 3 on every side and a zero WParam, the sides move out by 4, 4, 8
            ' and 5 pixels.
            Marshal.StructureToPtr(r, m.LParam, True)
        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Field order matches the native RECT (left, top, right, bottom), because the structure is
    ''' marshalled to and from LParam.
    ''' </summary>
    Private Structure RECT
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure


#End Region

End Class
