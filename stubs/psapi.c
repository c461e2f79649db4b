/*
 * Stand-in for psapi.dll's EmptyWorkingSet, built to libpsapi.so, which Mono loads for
 * Declare ... Lib "psapi.dll" from the folder of the assembly that declares it. It gives this
 * process's free heap back to the system with malloc_trim, and returns nonzero on success.
 */
#include <malloc.h>

int EmptyWorkingSet(void *process)
{
    (void)process;
    malloc_trim(0);
    return 1;
}
