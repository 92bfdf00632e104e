/* Stand-in for Windows' wininet.dll, built as libwininet.so beside EVMENO.exe: InternetSetOption
   succeeds and writes the call and its arguments to standard error. */
#include <stdio.h>
#include <stdint.h>

int InternetSetOption(intptr_t hInternet, int dwOption, intptr_t lpBuffer, int dwBufferLength)
{
    fprintf(stderr, "InternetSetOption(%ld, %d, %ld, %d)\n", (long)hInternet, dwOption, (long)lpBuffer, dwBufferLength);
    return 1;
}
