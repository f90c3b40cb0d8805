/* Stand-in for the Windows library shell32.dll: ShellExecuteA, which the program calls to
 * open a file with the program its type goes with (help PDFs, Utilitaires.ExecFichier).
 * Built beside the program under the name Mono looks for. Here the file is handed to
 * xdg-open where it is installed; else, as Windows does when nothing can open it, the
 * "file not found" code 2 is returned. Above 32 means started, as on Windows. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/types.h>
#include <sys/wait.h>
#include <unistd.h>

#define SE_ERR_FNF 2
#define STARTED 33

/* Full path of xdg-open on PATH into out, or 0 when it is not installed. */
static int find_xdg_open(char *out, size_t n)
{
    const char *env = getenv("PATH");
    char paths[8192], *dir, *save;

    snprintf(paths, sizeof paths, "%s", env ? env : "/usr/bin:/bin");
    for (dir = strtok_r(paths, ":", &save); dir; dir = strtok_r(NULL, ":", &save)) {
        snprintf(out, n, "%s/xdg-open", dir);
        if (access(out, X_OK) == 0) return 1;
    }
    return 0;
}

int ShellExecuteA(int hwnd, const char *lpOperation, const char *lpFile,
                  const char *lpParameters, const char *lpDirectory, int nShowCmd)
{
    char file[4096], opener[4096], *p;
    pid_t pid;
    int status;

    (void)hwnd; (void)lpOperation; (void)lpParameters; (void)lpDirectory; (void)nShowCmd;
    if (!lpFile) return SE_ERR_FNF;
    snprintf(file, sizeof file, "%s", lpFile);
    for (p = file; *p; p++) if (*p == '\\') *p = '/';
    if (access(file, F_OK) != 0 || !find_xdg_open(opener, sizeof opener)) return SE_ERR_FNF;
    /* Started in a grandchild so that the caller does not wait for the viewer. */
    pid = fork();
    if (pid < 0) return SE_ERR_FNF;
    if (pid == 0) {
        if (fork() == 0) {
            execl(opener, "xdg-open", file, (char *)NULL);
            _exit(127);
        }
        _exit(0);
    }
    waitpid(pid, &status, 0);
    return STARTED;
}
