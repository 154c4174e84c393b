/* Stand-in for ShellExecuteA of the Windows DLL shell32.dll, which is not to be had here.
   Mono loads it as libshell32.so beside Autorun.exe. It hands the file or address to xdg-open,
   with backslashes turned into slashes, and returns a value above 32 when xdg-open was started. */
#include <spawn.h>
#include <stdlib.h>
#include <string.h>
#include <sys/wait.h>
#include <unistd.h>

extern char **environ;

int ShellExecuteA(int hwnd, const char *lpOperation, const char *lpFile, const char *lpParameters,
                  const char *lpDirectory, int nShowCmd)
{
    pid_t child, opener;
    int status = 0;
    char *file, *p;

    if (lpFile == NULL)
        return 2; /* SE_ERR_FNF */
    file = strdup(lpFile);
    for (p = file; *p; p++)
        if (*p == '\\')
            *p = '/';
    /* An intermediate child starts xdg-open and reports whether it could, so that xdg-open is
       left to run on its own and no zombie stays behind. */
    child = fork();
    if (child == 0) {
        char *argv[] = { "xdg-open", file, NULL };
        _exit(posix_spawnp(&opener, "xdg-open", NULL, NULL, argv, environ) == 0 ? 0 : 1);
    }
    free(file);
    if (child < 0 || waitpid(child, &status, 0) != child || !WIFEXITED(status) || WEXITSTATUS(status) != 0)
        return 2;
    return 42;
}
