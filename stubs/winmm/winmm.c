/*
 * Stand-in for winmm.dll (Windows only), built as libwinmm.so beside Mjlitedt.exe, where Mono
 * finds it for MciSound's DllImport "winmm.dll". It plays nothing: it answers mciSendStringA
 * as MCI would and writes each command on standard error, so a run shows what was played.
 *   open "FILE" ... alias A   fails with MCIERR_FILE_NOT_FOUND when FILE does not exist
 *   status A mode             "playing", then "stopped" from the fourth ask on (count per alias)
 *   anything else (play, stop, close, setaudio)  succeeds
 */
#include <stdio.h>
#include <string.h>
#include <unistd.h>

#define MCIERR_FILE_NOT_FOUND 275
#define PLAYING_ASKS 3

static struct { char alias[32]; int asks; } modes[16];

/* The mode-ask counter of an alias, made (or reset on open) as needed. */
static int *asks_of(const char *alias, int reset)
{
    int i, free_slot = -1;
    for (i = 0; i < 16; i++) {
        if (strcmp(modes[i].alias, alias) == 0) break;
        if (free_slot < 0 && modes[i].alias[0] == '\0') free_slot = i;
    }
    if (i == 16) {
        i = free_slot < 0 ? 0 : free_slot;
        snprintf(modes[i].alias, sizeof modes[i].alias, "%s", alias);
        reset = 1;
    }
    if (reset) modes[i].asks = 0;
    return &modes[i].asks;
}

int mciSendStringA(const char *cmd, char *ret, unsigned int retlen, void *callback)
{
    char alias[32] = "", file[1024] = "";
    int result = 0;
    (void)callback;
    if (cmd == NULL) return 0;
    if (strncmp(cmd, "open ", 5) == 0) {
        const char *a = strstr(cmd, " alias ");
        if (a) sscanf(a + 7, "%31s", alias);
        if (sscanf(cmd + 5, "\"%1023[^\"]\"", file) != 1) sscanf(cmd + 5, "%1023s", file);
        if (access(file, F_OK) != 0) result = MCIERR_FILE_NOT_FOUND;
        else asks_of(alias, 1);
    } else if (sscanf(cmd, "status %31s mode", alias) == 1 && strstr(cmd, " mode")) {
        int *asks = asks_of(alias, 0);
        const char *mode = ++*asks > PLAYING_ASKS ? "stopped" : "playing";
        if (ret && retlen > 0) snprintf(ret, retlen, "%s", mode);
        fprintf(stderr, "winmm: %s -> %s\n", cmd, mode);
        return 0;
    }
    fprintf(stderr, "winmm: %s -> %d\n", cmd, result);
    return result;
}
