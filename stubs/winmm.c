/* Stand-in for Windows' winmm.dll (MCI): a small library that writes each MCI command it gets to
   standard error and answers success. Built as libwinmm.so and found on LD_LIBRARY_PATH. */
#include <stdio.h>

int mciSendStringA(const char *command, char *ret, unsigned int retLength, void *callback)
{
    fprintf(stderr, "MCI: %s\n", command);
    fflush(stderr);
    return 0;
}
