/* Stand-in for ShellExecuteA of Windows' shell32.dll, which runCmd.JumpWeb calls to open a URL.
 * There is no Windows shell here: it prints the verb and the file (the URL), then the parameters
 * and the directory when given and the show flag, on standard output, and returns a value over
 * 32, which means success. Built into libshell32.so, which Mono loads for "shell32.dll". */
#include <stdio.h>

void *ShellExecuteA(void *hwnd, const char *operation, const char *file, const char *parameters,
                    const char *directory, int show)
{
    printf("%s %s", operation, file);
    if (parameters && *parameters)
        printf(" parameters %s", parameters);
    if (directory && *directory)
        printf(" directory %s", directory);
    printf(" show %d\n", show);
    fflush(stdout);
    return (void *)42;
}
