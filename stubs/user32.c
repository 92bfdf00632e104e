/* Stand-in for Windows' user32.dll, built as libuser32.so beside EVMENO.exe: SendMessage succeeds
   and writes the call and its arguments to standard error. */
#include <stdio.h>
#include <stdint.h>

intptr_t SendMessage(intptr_t hWnd, uint32_t Msg, intptr_t wParam, intptr_t lParam)
{
    fprintf(stderr, "SendMessage(%ld, 0x%X, 0x%lX, 0x%lX)\n", (long)hWnd, Msg, (long)wParam, (long)lParam);
    return 0;
}
