Imports System.Runtime.InteropServices
Imports Xunit

Public Class Module1Tests

    ''' <summary>
    ''' The previous window procedure is called through this four-argument shape, so a managed
    ''' lambda can stand behind pOldWindProc.
    ''' </summary>
    Private Delegate Function WindowProcedure(ByVal hwnd As IntPtr, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    <Fact>
    Public Sub WndProcSwallowsFocusMessagesAndHandsOthersToThePreviousProcedure()
        Dim received As New List(Of Long())
        Dim previous As WindowProcedure = Function(hwnd, msg, wParam, lParam)
                                              received.Add({hwnd.ToInt64(), msg, wParam.ToInt64(), lParam.ToInt64()})
                                              ' The return value packs the four arguments as
                                              ' decimal digits: hwnd 4, msg 5, wParam 2, lParam 3
                                              ' give 4000+500+20+3 = 4523, proving they were
                                              ' forwarded in order.
                                              Return New IntPtr(hwnd.ToInt64() * 1000 + msg * 100 + wParam.ToInt64() * 10 + lParam.ToInt64())
                                          End Function
        Module1.pOldWindProc = Marshal.GetFunctionPointerForDelegate(previous).ToInt64()

        ' Focus messages must return 0 without reaching the previous procedure, which the empty
        ' received list confirms.
        Assert.Equal(0L, Module1.WndProc(4, Module1.WM_SETFOCUS, 2, 3))
        Assert.Equal(0L, Module1.WndProc(4, Module1.WM_KILLFOCUS, 2, 3))
        Assert.Empty(received)

        Assert.Equal(4523L, Module1.WndProc(4, 5, 2, 3))
        Assert.Equal({4L, 5L, 2L, 3L}, Assert.Single(received))
        ' The delegate has to stay reachable while native code may call through its function
        ' pointer.
        GC.KeepAlive(previous)
    End Sub

End Class
