/* Stand-in for Windows' winmm library: only timeGetTime, which src/MR_Test.vb declares
   and Form1 times its test loop with. Milliseconds of a monotonic clock, 64-bit as the
   Declare's Long reads it. Built as libwinmm.so beside MrPrimerVB.exe, where Mono finds it. */
#include <time.h>

long long timeGetTime(void)
{
    struct timespec T;
    clock_gettime(CLOCK_MONOTONIC, &T);
    return (long long)T.tv_sec * 1000 + T.tv_nsec / 1000000;
}
