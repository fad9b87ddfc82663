/* Stand-in for Windows' Shell32.dll (ShellExecuteA), built as libShell32.so for Mono.
   It opens nothing: it writes what it was asked to standard output and answers as a
   successful call does (a value above 32). */
#include <stdio.h>

int ShellExecuteA(int hwnd, const char *operation, const char *file, const char *parameters,
                  const char *directory, int show_command)
{
    printf("ShellExecute: operation \"%s\", file \"%s\", show command %d\n",
           operation ? operation : "", file ? file : "", show_command);
    fflush(stdout);
    return 42;
}
