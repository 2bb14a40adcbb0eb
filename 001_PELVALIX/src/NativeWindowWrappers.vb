' Two NativeWindow subclasses that hook into an existing window's message loop once attached to
' its handle. The first watches vertical and horizontal scroll messages, raises a Scroll event
' describing each one, then lets default handling continue. The second pushes its window to the
' bottom of the z-order on every message it receives.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Public Class clsMdiClientWrapper : Inherits NativeWindow
    Public Event Scroll As ScrollEventHandler
    Private oldPos As Integer

    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = &H115 Then ' WM_VSCROLL
            Dim scrollType As ScrollEventType = CType(m.WParam.ToInt32 And &HFFFF, ScrollEventType)
            ' Only thumb drags carry a position, in the high word; e.g. WParam &H320005 gives type
            ' 5 (ThumbTrack) and position 50, while other types reuse oldPos.
            Dim newPos As Int32 = If(scrollType = ScrollEventType.ThumbTrack OrElse scrollType = ScrollEventType.ThumbPosition, m.WParam.ToInt32 >> 16, oldPos)
            RaiseEvent Scroll(Me, New ScrollEventArgs(scrollType, oldPos, newPos, ScrollOrientation.VerticalScroll))
            ' oldPos is shared by both orientations, so a horizontal message's old value may come
            ' from a vertical one.
            oldPos = newPos
        ElseIf m.Msg = &H114 Then ' WM_HSCROLL
            Dim scrollType As ScrollEventType = CType(m.WParam.ToInt32 And &HFFFF, ScrollEventType)
            Dim newPos As Int32 = If(scrollType = ScrollEventType.ThumbTrack OrElse scrollType = ScrollEventType.ThumbPosition, m.WParam.ToInt32 >> 16, oldPos)
            RaiseEvent Scroll(Me, New ScrollEventArgs(scrollType, oldPos, newPos))
            oldPos = newPos
        End If
        ' Passing the message on keeps the window's normal scrolling behaviour.
        MyBase.WndProc(m)
    End Sub
End Class

Public Class clsDashboardWrapper : Inherits NativeWindow
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As Integer) As Boolean
    End Function
    Private HWND_BOTTOM As New IntPtr(1)
    Const SWP_NOSIZE As Integer = &H1
    Const SWP_NOMOVE As Integer = &H2
    Const SWP_NOACTIVATE As Integer = &H10

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Runs on every message, with no move, resize or activation, so the window keeps sinking
        ' behind its siblings.
        SetWindowPos(Me.Handle, HWND_BOTTOM, 0, 0,
            0, 0, SWP_NOMOVE Or SWP_NOSIZE Or SWP_NOACTIVATE)
        MyBase.WndProc(m)
    End Sub
End Class
