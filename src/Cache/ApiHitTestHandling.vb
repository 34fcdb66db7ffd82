Option Explicit On 
Option Strict On

Imports System.Windows.Forms
Module ApiHitTestHandling
    Enum HitTestResult
        HTBORDER = 18
        HTBOTTOM = 15
        HTBOTTOMLEFT = 16
        HTBOTTOMRIGHT = 17
        HTCAPTION = 2
        HTCLIENT = 1
        HTERROR = -2
        HTGROWBOX = 4
        HTHSCROLL = 6
        HTLEFT = 10
        HTMAXBUTTON = 9
        HTMENU = 5
        HTMINBUTTON = 8
        HTNOWHERE = 0
        HTRIGHT = 11
        HTSYSMENU = 3
        HTTOP = 12
        HTTOPLEFT = 13
        HTTOPRIGHT = 14
        HTVSCROLL = 7
        HTTRANSPARENT = (-1)
        HTOBJECT = 19
        HTCLOSE = 20
        HTHELP = 21
    End Enum
    Public Const WM_NCHITTEST As Integer = &H84

    ''' <summary>
    ''' Meant to run inside the form's WndProc; m is ByRef so the hit-test result reaches Windows.
    ''' </summary>
    Public Sub FakeCaptionForCaptionlessWindow(ByVal fParent As Form, ByRef m As System.Windows.Forms.Message, ByVal CaptionRectangle As Rectangle)

        'Message related Function 
        If m.Msg = WM_NCHITTEST Then

            ' LParam packs screen coordinates, x in the low word and y in the high word. Only its
            ' low 32 bits count; a 64-bit process may get them zero-extended, so they are taken
            ' with a shift rather than a checked conversion.
            Dim p As New System.Drawing.Point(CInt((m.LParam.ToInt64 << 32) >> 32))
            p = fParent.PointToClient(p)
            ' CaptionRectangle is in client coordinates.
            If CaptionRectangle.Contains(p) Then
                ' HTCAPTION makes Windows treat a press here as on a title bar, so dragging moves
                ' the window.
                m.Result = New IntPtr(HitTestResult.HTCAPTION)
            Else
                m.Result = New IntPtr(HitTestResult.HTCLIENT)

            End If
        End If
    End Sub

End Module
