/*
 * Stand-in for shell32.dll's SHGetKnownFolderPath (see README.md), built as libshell32.so beside
 * the program when it is not built on Windows. It knows one folder, FOLDERID_Downloads: the
 * user's downloads folder, $XDG_DOWNLOAD_DIR or else $HOME/Downloads, returned as a UTF-16
 * string in memory that Marshal.FreeCoTaskMem frees (malloc). Any other folder is an error.
 */
#include <iconv.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

typedef struct { uint32_t data1; uint16_t data2, data3; uint8_t data4[8]; } GUID;

static const GUID FOLDERID_Downloads =
    { 0x374DE290, 0x123F, 0x4565, { 0x91, 0x64, 0x39, 0xC4, 0x92, 0x5E, 0x46, 0x7B } };

#define E_FAIL ((int32_t)0x80004005)

int32_t SHGetKnownFolderPath(const GUID *rfid, uint32_t flags, void *token, uint16_t **path)
{
    char folder[4096];
    const char *dir = getenv("XDG_DOWNLOAD_DIR");
    const char *home = getenv("HOME");
    (void)flags; (void)token;
    *path = NULL;
    if (memcmp(rfid, &FOLDERID_Downloads, sizeof(GUID)) != 0)
        return E_FAIL;
    if (dir == NULL || *dir == '\0') {
        if (home == NULL)
            return E_FAIL;
        snprintf(folder, sizeof folder, "%s/Downloads", home);
        dir = folder;
    }

    size_t in_left = strlen(dir), out_left = (in_left + 1) * sizeof(uint16_t);
    char *in = (char *)dir, *out;
    uint16_t *text = calloc(in_left + 1, sizeof(uint16_t));
    iconv_t utf8_to_utf16 = iconv_open("UTF-16LE", "UTF-8");
    if (text == NULL || utf8_to_utf16 == (iconv_t)-1) {
        free(text);
        return E_FAIL;
    }
    out = (char *)text;
    size_t converted = iconv(utf8_to_utf16, &in, &in_left, &out, &out_left);
    iconv_close(utf8_to_utf16);
    if (converted == (size_t)-1) {
        free(text);
        return E_FAIL;
    }
    *path = text;
    return 0;
}
