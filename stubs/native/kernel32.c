/* Stand-in for the Windows library kernel32.dll: the calls the program makes through
 * Declare ... Lib "kernel32" on its paths (LoadLibraryA, GetProcAddress, FreeLibrary,
 * GetTempPathA). Built as libkernel32.so beside the program, where Mono looks for it.
 * Windows handles are 32-bit Integer values in the program, so a library or procedure is
 * handed back as its place (from 1) in a table here, 0 meaning failure. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

#define MAX_HANDLES 64

static void *modules[MAX_HANDLES];
static void *procs[MAX_HANDLES * 4];

/* "dir\name.dll" or "name.dll" -> "<dir>/lib<name>.so"; with no folder, this library's own
 * folder (the program's). */
static void so_path(const char *name, char *out, size_t n)
{
    char buf[4096], dir[4096], *base, *p;
    size_t len;
    Dl_info self;

    snprintf(buf, sizeof buf, "%s", name);
    for (p = buf; *p; p++)
        if (*p == '\\') *p = '/';
    base = strrchr(buf, '/');
    if (base) {
        *base++ = '\0';
        snprintf(dir, sizeof dir, "%s", buf[0] ? buf : "/");
    } else {
        base = buf;
        dir[0] = '\0';
        if (dladdr((void *)so_path, &self) && self.dli_fname) {
            snprintf(dir, sizeof dir, "%s", self.dli_fname);
            p = strrchr(dir, '/');
            if (p) *p = '\0'; else dir[0] = '\0';
        }
    }
    len = strlen(base);
    if (len > 4 && strcasecmp(base + len - 4, ".dll") == 0)
        base[len - 4] = '\0';
    snprintf(out, n, "%s%slib%s.so", dir, dir[0] ? "/" : "", base);
}

int LoadLibraryA(const char *lpLibFileName)
{
    char path[4096];
    void *lib;
    int i;

    if (!lpLibFileName || !*lpLibFileName) return 0;
    so_path(lpLibFileName, path, sizeof path);
    lib = dlopen(path, RTLD_NOW);
    if (!lib) return 0;
    for (i = 0; i < MAX_HANDLES; i++)
        if (!modules[i]) {
            modules[i] = lib;
            return i + 1;
        }
    dlclose(lib);
    return 0;
}

int GetProcAddress(int hModule, const char *lpProcName)
{
    void *proc;
    int i;

    if (hModule < 1 || hModule > MAX_HANDLES || !modules[hModule - 1] || !lpProcName) return 0;
    proc = dlsym(modules[hModule - 1], lpProcName);
    if (!proc) return 0;
    for (i = 0; i < MAX_HANDLES * 4; i++)
        if (!procs[i] || procs[i] == proc) {
            procs[i] = proc;
            return i + 1;
        }
    return 0;
}

int FreeLibrary(int hLibModule)
{
    if (hLibModule < 1 || hLibModule > MAX_HANDLES || !modules[hLibModule - 1]) return 0;
    dlclose(modules[hLibModule - 1]);
    modules[hLibModule - 1] = NULL;
    return 1;
}

/* The temp folder (TMP, else TEMP as on Windows, else TMPDIR, else /tmp) ending with its
 * separator. Like Windows: when the buffer is too small nothing is written and the size
 * needed (with the final null) is returned, else the length written (without it). */
int GetTempPathA(int nBufferLength, char *lpBuffer)
{
    const char *tmp = getenv("TMP");
    char path[4096];
    int len;

    if (!tmp || !*tmp) tmp = getenv("TEMP");
    if (!tmp || !*tmp) tmp = getenv("TMPDIR");
    if (!tmp || !*tmp) tmp = "/tmp";
    len = snprintf(path, sizeof path, "%s%s", tmp, tmp[strlen(tmp) - 1] == '/' ? "" : "/");
    if (nBufferLength < len + 1 || !lpBuffer) return len + 1;
    memcpy(lpBuffer, path, len + 1);
    return len;
}
