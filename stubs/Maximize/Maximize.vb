' Stands in for the Windows desktop maximizing a window, for an X display with no window manager (the start's Xvfb).
' Mono's Windows Forms asks the window manager to maximize a form (a _NET_WM_STATE message to the root window, EWMH);
' with none there the form keeps its designed size and never gets the resize Windows gives it. This program does that
' one job: it sizes a window asked to be maximized to the screen, whatever its border (as Windows does; a window manager
' keeps the fixed size Mono gives a form with a fixed border), marks it maximized in _NET_WM_STATE (which Mono reads
' back as the form's WindowState), and gives it back its size when the mark is taken off. Started by ./start
' on the display the part runs on; it leaves at once where a window manager runs, and ends with the X server.
Module Maximize
    Declare Function XOpenDisplay Lib "libX11" (name As IntPtr) As IntPtr
    Declare Function XDefaultRootWindow Lib "libX11" (dpy As IntPtr) As IntPtr
    Declare Function XDefaultScreen Lib "libX11" (dpy As IntPtr) As Integer
    Declare Function XDisplayWidth Lib "libX11" (dpy As IntPtr, screen As Integer) As Integer
    Declare Function XDisplayHeight Lib "libX11" (dpy As IntPtr, screen As Integer) As Integer
    Declare Ansi Function XInternAtom Lib "libX11" (dpy As IntPtr, name As String, onlyIfExists As Boolean) As IntPtr
    Declare Function XGetSelectionOwner Lib "libX11" (dpy As IntPtr, selection As IntPtr) As IntPtr
    Declare Function XSelectInput Lib "libX11" (dpy As IntPtr, w As IntPtr, mask As IntPtr) As Integer
    Declare Function XNextEvent Lib "libX11" (dpy As IntPtr, ev As IntPtr) As Integer
    Declare Function XGetGeometry Lib "libX11" (dpy As IntPtr, d As IntPtr, ByRef root As IntPtr, ByRef x As Integer, ByRef y As Integer, ByRef w As Integer, ByRef h As Integer, ByRef border As Integer, ByRef depth As Integer) As Integer
    Declare Function XMoveResizeWindow Lib "libX11" (dpy As IntPtr, w As IntPtr, x As Integer, y As Integer, width As Integer, height As Integer) As Integer
    Declare Function XChangeProperty Lib "libX11" (dpy As IntPtr, w As IntPtr, prop As IntPtr, type As IntPtr, format As Integer, mode As Integer, data As IntPtr(), n As Integer) As Integer
    Declare Function XGetWindowProperty Lib "libX11" (dpy As IntPtr, w As IntPtr, prop As IntPtr, offset As IntPtr, length As IntPtr, delete As Boolean, reqType As IntPtr, ByRef actualType As IntPtr, ByRef actualFormat As Integer, ByRef n As IntPtr, ByRef after As IntPtr, ByRef data As IntPtr) As Integer
    Declare Function XFree Lib "libX11" (data As IntPtr) As Integer
    Declare Function XFlush Lib "libX11" (dpy As IntPtr) As Integer
    Delegate Function XErrorHandler(dpy As IntPtr, ev As IntPtr) As Integer
    Declare Function XSetErrorHandler Lib "libX11" (handler As XErrorHandler) As IntPtr

    ' a window gone before its message is read gives an X error, which would end the program
    Private ReadOnly Ignore As XErrorHandler = Function(d, e) 0
    Const DestroyNotify = 17, ClientMessage = 33, XA_ATOM = 4, PropModeReplace = 0, SubstructureNotifyMask = 1 << 19

    Sub Main()
        Dim dpy = XOpenDisplay(IntPtr.Zero)
        If dpy = IntPtr.Zero OrElse XGetSelectionOwner(dpy, XInternAtom(dpy, "WM_S0", False)) <> IntPtr.Zero Then Return
        Dim root = XDefaultRootWindow(dpy), scr = XDefaultScreen(dpy)
        Dim state = XInternAtom(dpy, "_NET_WM_STATE", False)
        Dim horz = XInternAtom(dpy, "_NET_WM_STATE_MAXIMIZED_HORZ", False), vert = XInternAtom(dpy, "_NET_WM_STATE_MAXIMIZED_VERT", False)
        Dim normal As New Dictionary(Of IntPtr, Integer()) ' the size of each maximized window before
        XSetErrorHandler(Ignore)
        XSelectInput(dpy, root, New IntPtr(SubstructureNotifyMask))
        Dim ev = Marshal.AllocHGlobal(24 * IntPtr.Size), p = IntPtr.Size
        Do
            XNextEvent(dpy, ev)
            If Marshal.ReadInt32(ev) = DestroyNotify Then normal.Remove(Marshal.ReadIntPtr(ev, 5 * p))
            ' a client message to the root: type, serial, send_event, display, window, message_type, format, data.l(5)
            If Marshal.ReadInt32(ev) <> ClientMessage OrElse Marshal.ReadIntPtr(ev, 5 * p) <> state Then Continue Do
            Dim w = Marshal.ReadIntPtr(ev, 4 * p), action = Marshal.ReadIntPtr(ev, 7 * p).ToInt32()
            Dim a1 = Marshal.ReadIntPtr(ev, 8 * p), a2 = Marshal.ReadIntPtr(ev, 9 * p)
            If Not ((a1 = horz And a2 = vert) Or (a1 = vert And a2 = horz)) Then Continue Do
            Dim maximized = normal.ContainsKey(w)
            If action = 1 Or (action = 2 And Not maximized) Then
                If Not maximized Then
                    Dim r As IntPtr, x, y, width, height, b, d As Integer
                    If XGetGeometry(dpy, w, r, x, y, width, height, b, d) = 0 Then Continue Do
                    normal(w) = {x, y, width, height}
                End If
                XMoveResizeWindow(dpy, w, 0, 0, XDisplayWidth(dpy, scr), XDisplayHeight(dpy, scr))
                SetState(dpy, w, state, horz, vert, True)
            ElseIf maximized Then
                Dim g = normal(w)
                normal.Remove(w)
                XMoveResizeWindow(dpy, w, g(0), g(1), g(2), g(3))
                SetState(dpy, w, state, horz, vert, False)
            End If
            XFlush(dpy)
        Loop
    End Sub

    ' Puts the two maximized atoms into the window's _NET_WM_STATE, or takes them out; the others stay.
    Private Sub SetState(dpy As IntPtr, w As IntPtr, state As IntPtr, horz As IntPtr, vert As IntPtr, add As Boolean)
        Dim t As IntPtr, f As Integer, n, after, data As IntPtr
        Dim atoms As New List(Of IntPtr)
        If XGetWindowProperty(dpy, w, state, IntPtr.Zero, New IntPtr(64), False, New IntPtr(XA_ATOM), t, f, n, after, data) = 0 AndAlso data <> IntPtr.Zero Then
            For i = 0 To n.ToInt32() - 1
                Dim a = Marshal.ReadIntPtr(data, i * IntPtr.Size)
                If a <> horz And a <> vert Then atoms.Add(a)
            Next
            XFree(data)
        End If
        If add Then atoms.Add(horz) : atoms.Add(vert)
        XChangeProperty(dpy, w, state, New IntPtr(XA_ATOM), 32, PropModeReplace, atoms.ToArray(), atoms.Count)
    End Sub
End Module
