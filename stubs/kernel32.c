/* Stand-in for Windows' kernel32: the one call the programs declare, GetWindowsDirectoryA.
   The Windows directory is the folder that the setting WINDIR names. */
#include <stdlib.h>
#include <string.h>

unsigned int GetWindowsDirectoryA(char *buffer, unsigned int size)
{
    const char *dir = getenv("WINDIR");
    size_t length;

    if (dir == NULL)
        return 0;
    length = strlen(dir);
    /* As on Windows: too small a buffer gets nothing and the size that is needed. */
    if (length + 1 > size)
        return (unsigned int)(length + 1);
    memcpy(buffer, dir, length + 1);
    return (unsigned int)length;
}
