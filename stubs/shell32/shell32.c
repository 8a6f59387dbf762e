/* Stand-in for the three Windows shell32.dll calls the program makes, working on the
 * freedesktop trash ($XDG_DATA_HOME/Trash, else ~/.local/share/Trash): items in files/, their
 * records in info/. Built as libshell32.so beside the exe, where Mono's DllImport finds it. */
#define _XOPEN_SOURCE 700
#include <ftw.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <dirent.h>
#include <sys/stat.h>

#pragma pack(push, 4)
typedef struct {
    int32_t cbSize;
    int64_t i64Size;
    int64_t i64NumItems;
} SHQUERYRBINFO;
#pragma pack(pop)

static void trash_dir(char *out, size_t len, const char *sub)
{
    const char *data = getenv("XDG_DATA_HOME");
    if (data && *data)
        snprintf(out, len, "%s/Trash/%s", data, sub);
    else
        snprintf(out, len, "%s/.local/share/Trash/%s", getenv("HOME") ? getenv("HOME") : "", sub);
}

static int64_t total_bytes;

static int add_size(const char *path, const struct stat *st, int flag, struct FTW *ftw)
{
    (void)path; (void)ftw;
    if (flag == FTW_F)
        total_bytes += st->st_size;
    return 0;
}

static int remove_entry(const char *path, const struct stat *st, int flag, struct FTW *ftw)
{
    (void)st; (void)flag;
    if (ftw->level > 0)
        remove(path);
    return 0;
}

/* Fills the item count (entries in Trash/files) and their size in bytes, folders counted through. */
int SHQueryRecycleBin(const char *root, SHQUERYRBINFO *info)
{
    char files[4096];
    DIR *dir;
    struct dirent *entry;
    (void)root;
    trash_dir(files, sizeof files, "files");
    info->i64NumItems = 0;
    info->i64Size = 0;
    dir = opendir(files);
    if (!dir)
        return 0;
    while ((entry = readdir(dir)) != NULL)
        if (strcmp(entry->d_name, ".") && strcmp(entry->d_name, ".."))
            info->i64NumItems++;
    closedir(dir);
    total_bytes = 0;
    nftw(files, add_size, 16, FTW_PHYS);
    info->i64Size = total_bytes;
    return 0;
}

/* Removes everything in Trash/files and Trash/info. */
int SHEmptyRecycleBinA(int hwnd, const char *root, int flags)
{
    char path[4096];
    (void)hwnd; (void)root; (void)flags;
    trash_dir(path, sizeof path, "files");
    nftw(path, remove_entry, 16, FTW_DEPTH | FTW_PHYS);
    trash_dir(path, sizeof path, "info");
    nftw(path, remove_entry, 16, FTW_DEPTH | FTW_PHYS);
    return 0;
}

int SHUpdateRecycleBinIcon(void)
{
    return 0;
}
