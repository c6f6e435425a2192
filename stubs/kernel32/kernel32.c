/* Stand-in for Windows' kernel32, which is not on Linux: only GetShortPathName, the one export
   that the program calls (Module1.GetShortPath). Built as libkernel32.so beside the program,
   where Mono looks for "kernel32". This file system keeps no 8.3 names, so the short form of a
   path is the path itself. */
#include <string.h>

unsigned int GetShortPathName(const char *longPath, char *shortPath, unsigned int bufferSize)
{
    size_t length = strlen(longPath);

    /* No buffer, or one too small: the size needed, counting the terminating null. */
    if (shortPath == NULL || bufferSize <= length)
        return (unsigned int)(length + 1);
    memcpy(shortPath, longPath, length + 1);
    return (unsigned int)length;
}
