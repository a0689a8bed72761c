/*
 * Stand-in for winmm.dll (Windows' MCI audio), which does not exist off Windows.
 * It holds mciSendStringA alone, as src/AKB48memory.vb declares it: each command
 * string is written to standard error, a line each, nothing is written back, and
 * 0 (success) is returned. It plays nothing.
 * Build: gcc -shared -fPIC -o stubs/libwinmm.so stubs/winmm.c
 */
#include <stdio.h>

int mciSendStringA(const char *command, char *returnString, int returnLength, int callback)
{
    (void)returnString;
    (void)returnLength;
    (void)callback;
    fprintf(stderr, "%s\n", command);
    fflush(stderr);
    return 0;
}
