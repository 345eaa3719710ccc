/* Stand-in for Windows' user32.dll LockWorkStation, which this machine does not have.
   Mono resolves Lib "user32" to libuser32.so beside WindowsLock.exe; no workstation is locked,
   the call is only reported on standard error. */
#include <stdio.h>

int LockWorkStation(void)
{
    fprintf(stderr, "user32 stand-in: the workstation was locked\n");
    return 1;
}
