/* Stand-in for Windows' shell32.dll, which this machine lacks: built as libshell32.so, Mono loads it
   for the program's Declare of "shell32.dll". It has only ShellExecuteA, and does the shell's part
   that can be checked here: it reports each call as "verb target" on one line, appended to the file
   that SHELL32_LOG names, else to standard output, and returns a value over 32 (success). */
#include <stdio.h>
#include <stdlib.h>

void *ShellExecuteA(void *hwnd, const char *verb, const char *file, const char *params, const char *dir, int show)
{
    const char *log = getenv("SHELL32_LOG");
    FILE *out = log ? fopen(log, "a") : stdout;
    if (!out)
        return (void *)2; /* ERROR_FILE_NOT_FOUND */
    fprintf(out, "%s %s\n", verb, file);
    if (out == stdout)
        fflush(out);
    else
        fclose(out);
    return (void *)42;
}
