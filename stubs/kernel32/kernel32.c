/* Stand-in for Windows' kernel32.dll, which can't be had here. It holds only the one call the
   form declares, Sleep(dwMilliseconds), which sleeps that many milliseconds. Built with gcc as
   libkernel32.so, where Mono looks for a Declare of Lib "kernel32". */
#include <errno.h>
#include <time.h>

void Sleep(int dwMilliseconds)
{
    struct timespec left = { dwMilliseconds / 1000, (dwMilliseconds % 1000) * 1000000L };
    /* Mono's own signals cut nanosleep short; Windows' Sleep sleeps the whole time. */
    while (nanosleep(&left, &left) == -1 && errno == EINTR)
        ;
}
