/* Stand-in for winmm.dll off Windows: timeGetTime, the only function the program calls
   (Melmeren: polling period and log times). Milliseconds from CLOCK_MONOTONIC, returned
   64-bit like the program's `Declare Function timeGetTime Lib "winmm.dll" () As Long`.
   The build compiles it to libwinmm.so beside the exe, where Mono finds it. */
#include <time.h>

long long timeGetTime(void)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return (long long)ts.tv_sec * 1000 + ts.tv_nsec / 1000000;
}
