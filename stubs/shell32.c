/* Stand-in for ShellExecuteA of Windows' shell32.dll, which runCmd.JumpWeb calls to open a URL.
 * There is no Windows shell here: it prints the verb and the file (the URL) on standard output
 * and returns a value over 32, which means success. Built into libshell32.so, which Mono loads
 * for "shell32.dll". */
#include <stdio.h>

long ShellExecuteA(long hwnd, const char *operation, const char *file, const char *parameters,
                   const char *directory, long show)
{
    printf("%s %s\n", operation, file);
    fflush(stdout);
    return 42;
}
