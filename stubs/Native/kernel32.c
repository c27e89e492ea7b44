/* Stand-in for kernel32's GetWindowsDirectoryA (005 frmCompiler, 009 frmCompile.Open_Errors, 006
 * cmdView_Click), which the programs use to start notepad.exe from the Windows folder. It gives the
 * folder this library was loaded from, which also holds the notepad.exe stand-in: the path, a NUL,
 * and the length without the NUL, as Windows does. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <limits.h>
#include <stdlib.h>
#include <string.h>

unsigned int GetWindowsDirectoryA(char *buffer, unsigned int size)
{
    Dl_info info;
    char full[PATH_MAX];
    char *slash;
    size_t length;

    if (!dladdr((void *)GetWindowsDirectoryA, &info) || realpath(info.dli_fname, full) == NULL) return 0;
    slash = strrchr(full, '/');
    length = slash == full ? 1 : (size_t)(slash - full);
    if (length + 1 > size) return (unsigned int)(length + 1);
    memcpy(buffer, full, length);
    buffer[length] = 0;
    return (unsigned int)length;
}
