/* Stand-in for Windows' user32 on this machine: only CallWindowProcA, which Module1.WndProc calls. */
#include <stdint.h>

typedef intptr_t (*window_procedure)(intptr_t hwnd, uint32_t msg, intptr_t wParam, intptr_t lParam);

/* Hands the message to the window procedure at lpPrevWndFunc and returns its answer. */
intptr_t CallWindowProcA(window_procedure lpPrevWndFunc, intptr_t hwnd, uint32_t msg, intptr_t wParam, intptr_t lParam)
{
    return lpPrevWndFunc(hwnd, msg, wParam, lParam);
}
