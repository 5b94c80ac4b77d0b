/* Stand-in for kernel32's Sleep, built as libkernel32.so beside the exe: it waits the
   milliseconds given (the program declares the argument as a 64-bit Long). */
#include <stdint.h>
#include <time.h>

void Sleep(int64_t milliseconds)
{
    struct timespec wait = { milliseconds / 1000, (milliseconds % 1000) * 1000000L };
    nanosleep(&wait, NULL);
}
