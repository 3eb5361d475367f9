/* Stand-in for the Windows DLLs that LatVerb.vb and SoundPlayer.vb declare (user32, advapi32,
 * winmm), for Mono on Linux. src/App.config maps the DLL names to this library with <dllmap>.
 * Only the called functions are here. mciSendStringA keeps the state of the one MIDI device
 * that SoundPlayer opens; no music is played. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

/* user32 */
void *GetActiveWindow(void) { return NULL; }
int ReleaseCapture(void) { return 1; }

/* advapi32: the login name, with its terminating NUL, into the caller's buffer. */
int GetUserNameA(char *buffer, int *size)
{
    const char *name = getenv("USER");
    int needed;
    if (name == NULL) name = getlogin();
    if (name == NULL) name = "";
    needed = (int)strlen(name) + 1;
    if (*size < needed) { *size = needed; return 0; }
    memcpy(buffer, name, needed);
    *size = needed;
    return 1;
}

/* winmm: open, play, stop, close and "status <alias> mode" of one device. */
enum { CLOSED, STOPPED, PLAYING };
static int state = CLOSED;

#define MCIERR_INVALID_DEVICE_NAME 263
#define MCIERR_FILE_NOT_FOUND 275
#define MCIERR_UNRECOGNIZED_COMMAND 261

int mciSendStringA(const char *command, char *answer, int length, void *callback)
{
    char verb[16] = "", file[1024] = "";
    (void)callback;
    sscanf(command, "%15s", verb);
    if (strcmp(verb, "open") == 0) {
        const char *start = strchr(command, '"'), *end = start ? strchr(start + 1, '"') : NULL;
        FILE *f;
        char *c;
        if (end == NULL || end - start - 1 >= (int)sizeof file) return MCIERR_FILE_NOT_FOUND;
        memcpy(file, start + 1, end - start - 1);
        for (c = file; *c; c++) if (*c == '\\') *c = '/';
        f = fopen(file, "rb");
        if (f == NULL) return MCIERR_FILE_NOT_FOUND;
        fclose(f);
        state = STOPPED;
        return 0;
    }
    if (strcmp(verb, "close") == 0) { state = CLOSED; return 0; }
    if (state == CLOSED) return MCIERR_INVALID_DEVICE_NAME;
    if (strcmp(verb, "play") == 0) { state = PLAYING; return 0; }
    if (strcmp(verb, "stop") == 0) { state = STOPPED; return 0; }
    if (strcmp(verb, "status") == 0) {
        if (answer != NULL && length > 0) snprintf(answer, length, "%s", state == PLAYING ? "playing" : "stopped");
        return 0;
    }
    return MCIERR_UNRECOGNIZED_COMMAND;
}
