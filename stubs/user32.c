/* Stand-in for Windows' user32 on this machine: only CallWindowProcA, which Module1.WndProc calls. */
#include <stdint.h>

typedef int64_t (*window_procedure)(int64_t hwnd, int64_t msg, int64_t wParam, int64_t lParam);

/* Hands the message to the window procedure at lpPrevWndFunc and returns its answer. */
int64_t CallWindowProcA(int64_t lpPrevWndFunc, int64_t hwnd, int64_t msg, int64_t wParam, int64_t lParam)
{
    return ((window_procedure)(intptr_t)lpPrevWndFunc)(hwnd, msg, wParam, lParam);
}
