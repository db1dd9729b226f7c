/*
 * Stand-in for Windows' winmm.dll (MCI), a sound device: it plays nothing.
 * It serves the two functions that src/SoundPlayer.vb declares, mciSendStringA and
 * mciGetErrorStringA, and keeps for each alias its file, its mode (playing or stopped)
 * and its volume, so that "status ALIAS mode" answers from that state. Other MCI commands
 * are refused as unknown.
 * When WINMM_STANDIN_LOG names a file, each command line is appended to it.
 * Build: gcc -shared -fPIC -o libwinmm.so winmm.c (Mono finds it for "winmm.dll" on
 * LD_LIBRARY_PATH or beside the program).
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

#define MCIERR_INVALID_DEVICE_NAME 263
#define MCIERR_UNRECOGNIZED_COMMAND 261
#define MCIERR_FILE_NOT_FOUND 275
#define MCIERR_DUPLICATE_ALIAS 289
#define MAX_DEVICES 64

struct device {
    char alias[128];
    char file[1024];
    const char *mode;
    long volume;
};

static struct device devices[MAX_DEVICES];

static void log_command(const char *command)
{
    const char *path = getenv("WINMM_STANDIN_LOG");
    if (path == NULL || *path == '\0')
        return;
    FILE *log = fopen(path, "a");
    if (log != NULL) {
        fprintf(log, "%s\n", command);
        fclose(log);
    }
}

static struct device *find(const char *alias)
{
    for (int i = 0; i < MAX_DEVICES; i++)
        if (devices[i].alias[0] != '\0' && strcmp(devices[i].alias, alias) == 0)
            return &devices[i];
    return NULL;
}

static void answer(char *ret, unsigned length, const char *text)
{
    if (ret != NULL && length > 0) {
        strncpy(ret, text, length - 1);
        ret[length - 1] = '\0';
    }
}

/* Reads the next word, or a "quoted" file name, from *p into out. */
static int next_word(const char **p, char *out, size_t size)
{
    const char *s = *p;
    size_t n = 0;
    while (*s == ' ')
        s++;
    if (*s == '\0')
        return 0;
    if (*s == '"') {
        s++;
        while (*s != '\0' && *s != '"') {
            if (n + 1 < size)
                out[n++] = *s;
            s++;
        }
        if (*s == '"')
            s++;
    } else {
        while (*s != '\0' && *s != ' ') {
            if (n + 1 < size)
                out[n++] = *s;
            s++;
        }
    }
    out[n] = '\0';
    *p = s;
    return 1;
}

static int open_device(const char *args)
{
    char file[1024], word[128], alias[128] = "";
    if (!next_word(&args, file, sizeof file))
        return MCIERR_UNRECOGNIZED_COMMAND;
    while (next_word(&args, word, sizeof word))
        if (strcmp(word, "alias") == 0)
            next_word(&args, alias, sizeof alias);
    if (alias[0] == '\0')
        snprintf(alias, sizeof alias, "%s", file);
    if (find(alias) != NULL)
        return MCIERR_DUPLICATE_ALIAS;
    if (access(file, R_OK) != 0)
        return MCIERR_FILE_NOT_FOUND;
    for (int i = 0; i < MAX_DEVICES; i++) {
        if (devices[i].alias[0] == '\0') {
            snprintf(devices[i].alias, sizeof devices[i].alias, "%s", alias);
            snprintf(devices[i].file, sizeof devices[i].file, "%s", file);
            devices[i].mode = "stopped";
            devices[i].volume = 1000;
            return 0;
        }
    }
    return MCIERR_INVALID_DEVICE_NAME;
}

int mciSendStringA(const char *command, char *ret, unsigned length, int callback)
{
    char verb[32], alias[128], word[128];
    const char *p = command;
    struct device *d;
    (void)callback;

    log_command(command);
    answer(ret, length, "");
    if (!next_word(&p, verb, sizeof verb))
        return MCIERR_UNRECOGNIZED_COMMAND;
    if (strcmp(verb, "open") == 0)
        return open_device(p);
    if (!next_word(&p, alias, sizeof alias) || (d = find(alias)) == NULL)
        return MCIERR_INVALID_DEVICE_NAME;

    if (strcmp(verb, "close") == 0) {
        memset(d, 0, sizeof *d);
    } else if (strcmp(verb, "play") == 0) {
        d->mode = "playing"; /* "play ALIAS" or "play ALIAS repeat" */
    } else if (strcmp(verb, "stop") == 0) {
        d->mode = "stopped";
    } else if (strcmp(verb, "set") == 0) {
        /* "set ALIAS time format ms": milliseconds are the only format kept. */
    } else if (strcmp(verb, "setaudio") == 0) {
        while (next_word(&p, word, sizeof word))
            if (strcmp(word, "to") == 0 && next_word(&p, word, sizeof word))
                d->volume = atol(word);
    } else if (strcmp(verb, "status") == 0) {
        if (!next_word(&p, word, sizeof word))
            return MCIERR_UNRECOGNIZED_COMMAND;
        if (strcmp(word, "mode") == 0) {
            answer(ret, length, d->mode);
        } else if (strcmp(word, "length") == 0) {
            answer(ret, length, "0"); /* nothing is decoded, so every file lasts 0 ms */
        } else {
            return MCIERR_UNRECOGNIZED_COMMAND;
        }
    } else {
        return MCIERR_UNRECOGNIZED_COMMAND;
    }
    return 0;
}

int mciGetErrorStringA(int error, char *buffer, unsigned length)
{
    char text[64];
    switch (error) {
    case MCIERR_INVALID_DEVICE_NAME: snprintf(text, sizeof text, "The device is not open."); break;
    case MCIERR_UNRECOGNIZED_COMMAND: snprintf(text, sizeof text, "Unknown command."); break;
    case MCIERR_FILE_NOT_FOUND: snprintf(text, sizeof text, "The file cannot be found."); break;
    case MCIERR_DUPLICATE_ALIAS: snprintf(text, sizeof text, "The alias is already in use."); break;
    default: snprintf(text, sizeof text, "MCI error %d.", error); break;
    }
    answer(buffer, length, text);
    return 1;
}
