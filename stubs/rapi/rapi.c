/* Stand-in for the Windows RAPI library (rapi.dll) that reaches a handheld terminal.
 * The terminal is a device not to be had here: its storage is the folder named by the
 * environment variable RAPI_TERMINAL_DIR. No such folder, no terminal: CeRapiInit fails at once.
 * A terminal path "\a\b.sdf" is the file "a/b.sdf" in that folder; folders are not made for a file.
 * Exports only the functions that the program's rapi class declares.
 * Build: gcc -shared -fPIC -o librapi.so rapi.c */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <stdint.h>
#include <sys/stat.h>

#define S_OK 0
#define E_FAIL ((int32_t)0x80004005)
#define INVALID_HANDLE_VALUE ((void *)(intptr_t)-1)

static int connected = 0;

static const char *terminal_dir(void)
{
    const char *dir = getenv("RAPI_TERMINAL_DIR");
    struct stat st;
    if (dir == NULL || stat(dir, &st) != 0 || !S_ISDIR(st.st_mode))
        return NULL;
    return dir;
}

int32_t CeRapiInit(void)
{
    connected = terminal_dir() != NULL;
    return connected ? S_OK : E_FAIL;
}

int32_t CeRapiUninit(void)
{
    int was = connected;
    connected = 0;
    return was ? S_OK : E_FAIL;
}

/* UTF-16 terminal path to a UTF-8 path in the terminal folder, "\" becoming "/". */
static char *host_path(const uint16_t *name)
{
    const char *dir = terminal_dir();
    size_t n = 0, i = 0, o;
    char *out;
    if (dir == NULL)
        return NULL;
    while (name[n])
        n++;
    out = malloc(strlen(dir) + 4 * n + 2);
    o = (size_t)sprintf(out, "%s", dir);
    while (name[i] == '\\')
        i++;
    out[o++] = '/';
    for (; i < n; i++) {
        uint32_t c = name[i];
        if (c >= 0xD800 && c < 0xDC00 && i + 1 < n) {
            c = 0x10000 + ((c - 0xD800) << 10) + (name[i + 1] - 0xDC00);
            i++;
        }
        if (c == '\\')
            out[o++] = '/';
        else if (c < 0x80)
            out[o++] = (char)c;
        else if (c < 0x800) {
            out[o++] = (char)(0xC0 | (c >> 6));
            out[o++] = (char)(0x80 | (c & 0x3F));
        } else if (c < 0x10000) {
            out[o++] = (char)(0xE0 | (c >> 12));
            out[o++] = (char)(0x80 | ((c >> 6) & 0x3F));
            out[o++] = (char)(0x80 | (c & 0x3F));
        } else {
            out[o++] = (char)(0xF0 | (c >> 18));
            out[o++] = (char)(0x80 | ((c >> 12) & 0x3F));
            out[o++] = (char)(0x80 | ((c >> 6) & 0x3F));
            out[o++] = (char)(0x80 | (c & 0x3F));
        }
    }
    out[o] = '\0';
    return out;
}

/* Opens the file for writing (every creation mode the program uses replaces the file). */
void *CeCreateFile(const uint16_t *name, uint32_t access, uint32_t share, void *security,
                   uint32_t creation, uint32_t flags, void *template_file)
{
    char *path;
    FILE *f;
    (void)access; (void)share; (void)security; (void)creation; (void)flags; (void)template_file;
    if (!connected || (path = host_path(name)) == NULL)
        return INVALID_HANDLE_VALUE;
    f = fopen(path, "wb");
    free(path);
    return f ? (void *)f : INVALID_HANDLE_VALUE;
}

int32_t CeWriteFile(void *file, const void *buffer, uint32_t count, uint32_t *written, void *overlapped)
{
    (void)overlapped;
    if (!connected || file == INVALID_HANDLE_VALUE || file == NULL)
        return 0;
    *written = (uint32_t)fwrite(buffer, 1, count, (FILE *)file);
    return *written == count;
}

int32_t CeCloseHandle(void *file)
{
    if (file == INVALID_HANDLE_VALUE || file == NULL)
        return 0;
    return fclose((FILE *)file) == 0;
}
