/* Stand-in for Windows' winmm library: only timeGetTime, which src/MR_Test.vb declares
   and Form1 times its test loop with. Milliseconds of a monotonic clock, 32-bit and
   unsigned as Windows' DWORD and the Declare's UInteger. Built as libwinmm.so beside
   MrPrimerVB.exe, where Mono finds it. */
#include <time.h>

unsigned int timeGetTime(void)
{
    struct timespec T;
    clock_gettime(CLOCK_MONOTONIC, &T);
    return (unsigned int)T.tv_sec * 1000 + T.tv_nsec / 1000000;
}
