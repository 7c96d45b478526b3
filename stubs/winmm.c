/* Stand-in for winmm.dll off Windows: timeGetTime, the only function the program calls
   (Melmeren: polling period and log times). Milliseconds from CLOCK_MONOTONIC as an unsigned
   32-bit count, like Windows' own, which wraps after about 49.7 days.
   The build compiles it to libwinmm.so beside the exe, where Mono finds it. */
#include <stdint.h>
#include <time.h>

uint32_t timeGetTime(void)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return (uint32_t)((uint64_t)ts.tv_sec * 1000 + ts.tv_nsec / 1000000);
}
