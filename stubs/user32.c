/*
 * Stand-in for the one call the program makes into Windows' user32.dll: SystemParametersInfoA.
 * This machine has no Windows desktop, so this library stands in for it. Built with
 *   gcc -shared -fPIC -o libuser32.so stubs/user32.c
 * and found by Mono beside the exe or on LD_LIBRARY_PATH.
 *
 * For SPI_SETDESKWALLPAPER (20) it resolves the Windows path lpvParam: the drive letter maps to the
 * folder in USER32_DRIVE_ROOT ("/" by default), and each part of the path is matched without
 * regard to case, as Windows does; ".." never leaves that folder. When no such file is there it
 * returns 0 and changes nothing.
 * Otherwise that bitmap is the wallpaper: with SPIF_UPDATEINIFILE (1) the resolved path is written
 * to the file in USER32_PROFILE (default $HOME/.user32-profile), which stands for the user
 * profile, and it returns nonzero. Any other action returns 0.
 */
#include <dirent.h>
#include <limits.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>

#define SPI_SETDESKWALLPAPER 20
#define SPIF_UPDATEINIFILE 1

/* Appends the entry of folder dir whose name equals part, regardless of case, to dir. */
static int find_part(char *dir, const char *part)
{
    DIR *d = opendir(dir);
    struct dirent *entry;
    int found = 0;
    if (d == NULL)
        return 0;
    while (!found && (entry = readdir(d)) != NULL) {
        if (strcasecmp(entry->d_name, part) == 0) {
            size_t len = strlen(dir);
            if (len + strlen(entry->d_name) + 2 > PATH_MAX)
                break;
            snprintf(dir + len, PATH_MAX - len, "%s%s", dir[len - 1] == '/' ? "" : "/", entry->d_name);
            found = 1;
        }
    }
    closedir(d);
    return found;
}

int SystemParametersInfoA(unsigned int uiAction, unsigned int uiParam, const char *pvParam, unsigned int fWinIni)
{
    char resolved[PATH_MAX];
    char rest[PATH_MAX];
    const char *root = getenv("USER32_DRIVE_ROOT");
    char *part;
    size_t rootlen;
    struct stat st;
    (void)uiParam;

    if (uiAction != SPI_SETDESKWALLPAPER || pvParam == NULL)
        return 0;
    if (pvParam[0] != '\0' && pvParam[1] == ':')
        pvParam += 2;
    snprintf(resolved, sizeof resolved, "%s", root != NULL && root[0] != '\0' ? root : "/");
    snprintf(rest, sizeof rest, "%s", pvParam);
    rootlen = strlen(resolved);
    for (part = strtok(rest, "\\/"); part != NULL; part = strtok(NULL, "\\/")) {
        /* As on Windows, "." stays put and ".." goes up one folder but never above the drive. */
        if (strcmp(part, "..") == 0 && strlen(resolved) > rootlen) {
            char *slash = strrchr(resolved, '/');
            slash[slash == resolved] = '\0';
        } else if (strcmp(part, ".") != 0 && strcmp(part, "..") != 0 && !find_part(resolved, part))
            return 0;
    }
    if (stat(resolved, &st) != 0 || !S_ISREG(st.st_mode))
        return 0;

    if (fWinIni & SPIF_UPDATEINIFILE) {
        const char *profile = getenv("USER32_PROFILE");
        char fallback[PATH_MAX];
        FILE *f;
        if (profile == NULL || profile[0] == '\0') {
            snprintf(fallback, sizeof fallback, "%s/.user32-profile", getenv("HOME") ? getenv("HOME") : ".");
            profile = fallback;
        }
        f = fopen(profile, "w");
        if (f == NULL)
            return 0;
        fprintf(f, "%s\n", resolved);
        fclose(f);
    }
    return 1;
}
