/* Stand-in for the Windows CE device's CoreDll.dll: only its PlaySound, which PlayWav calls.
   Mono loads this as libCoreDll.so beside the program. It plays nothing: it prints the file
   that it was asked to play and the flags to standard error, and returns 1 when that file
   exists, else 0. */
#include <stdio.h>
#include <string.h>
#include <unistd.h>

int PlaySound(const char *sound, void *module, int flags)
{
    char path[4096];
    char *c;

    (void)module;
    if (sound == NULL)
        return 0;
    strncpy(path, sound, sizeof path - 1);
    path[sizeof path - 1] = '\0';
    for (c = path; *c; c++)
        if (*c == '\\')
            *c = '/';
    fprintf(stderr, "PlaySound: %s (flags 0x%x)\n", path, (unsigned)flags);
    return access(path, F_OK) == 0;
}
