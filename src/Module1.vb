''' <summary>
''' Provides a replacement window procedure that swallows focus-gain and focus-loss messages and
''' passes every other message to the earlier procedure held in pOldWindProc. SetWindowLong with
''' GWL_WNDPROC is declared for installing such a procedure, and pOldWindProc must hold the old one
''' before WndProc receives messages.
''' </summary>
Module Module1

    Public pOldWindProc As Long
    Public Const WM_SETFOCUS As Integer = 7
    Public Const WM_KILLFOCUS As Integer = 8
    Public Const GWL_WNDPROC = -4&

    Public Declare Function CallWindowProc Lib "user32" Alias _
        "CallWindowProcA" (ByVal lpPrevWndFunc As IntPtr, ByVal hwnd As IntPtr, _
        ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr


    Public Declare Function SetWindowLong Lib "user32" Alias _
        "SetWindowLongA" (ByVal hwnd&, ByVal nIndex&, _
        ByVal dwNewLong&) As Long
    Function WndProc(ByVal hwnd As Long, _
        ByVal uMsg As Long, ByVal wParam As Long, _
        ByVal lParam As Long) As Long

        ' Returning 0 without forwarding means the previous procedure never sees focus changes.
        Select Case uMsg
            Case WM_SETFOCUS
                WndProc = 0
            Case WM_KILLFOCUS
                WndProc = 0
            Case Else
                WndProc = CallWindowProc(pOldWindProc, _
                    hwnd, uMsg, wParam, lParam)
        End Select

    End Function


End Module
