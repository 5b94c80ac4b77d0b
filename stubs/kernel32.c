/* Stand-in for kernel32's Sleep, built as libkernel32.so beside the exe: it waits the
   milliseconds given (a 32-bit count, as kernel32 takes it). */
#include <stdint.h>
#include <time.h>

void Sleep(uint32_t milliseconds)
{
    struct timespec wait = { milliseconds / 1000, (milliseconds % 1000) * 1000000L };
    nanosleep(&wait, NULL);
}
