/* Stand-in for kernel32's MoveFileA, a Windows DLL: under Mono the Declare in src/CTUpdate.vb
   loads this as libkernel32.so from beside AlmeRio.exe. The paths come with backslashes, which are
   turned into slashes, as MONO_IOMAP does for managed calls only. Non-zero on success, zero on failure. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

static char *slashed(const char *path)
{
    char *copy = strdup(path);
    for (char *c = copy; *c; c++)
        if (*c == '\\')
            *c = '/';
    return copy;
}

long MoveFileA(const char *existing_name, const char *new_name)
{
    char *from = slashed(existing_name), *to = slashed(new_name);
    long moved = rename(from, to) == 0;
    free(from);
    free(to);
    return moved;
}
