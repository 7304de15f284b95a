/*
 * Stand-in for winmm.dll, the Windows multimedia library, which can't be had here.
 * It exports only the four functions that Settings declares, and reads the machine's sound
 * devices from ALSA's list of PCM devices (/proc/asound/pcm), or from a file of the same format
 * named by WINMM_PCM_FILE. A line such as
 *   00-00: ALC892 Analog : ALC892 Analog : playback 1 : capture 1
 * is one output device ("playback") and one input device ("capture"), named by its third field.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define MAXPNAMELEN 32
#define MMSYSERR_NOERROR 0
#define MMSYSERR_BADDEVICEID 2
#define MMSYSERR_INVALPARAM 11

typedef struct {
    short wMid;
    short wPid;
    int vDriverVersion;
    char szPname[MAXPNAMELEN];
    int dwFormats;
    short wChannels;
    short wReserved1;
} WAVEINCAPSA;

typedef struct {
    short wMid;
    short wPid;
    int vDriverVersion;
    char szPname[MAXPNAMELEN];
    int dwFormats;
    short wChannels;
    short wReserved1;
    int dwSupport;
} WAVEOUTCAPSA;

static char *trim(char *s)
{
    char *end;
    while (*s == ' ' || *s == '\t')
        s++;
    end = s + strlen(s);
    while (end > s && (end[-1] == ' ' || end[-1] == '\t' || end[-1] == '\n' || end[-1] == '\r'))
        *--end = '\0';
    return s;
}

/* Counts the devices of a kind ("playback" or "capture"); copies the name of device id. */
static int find_devices(const char *kind, int id, char *name)
{
    const char *path = getenv("WINMM_PCM_FILE");
    char line[512];
    int count = 0;
    FILE *f = fopen(path && *path ? path : "/proc/asound/pcm", "r");

    if (f == NULL)
        return 0;
    while (fgets(line, sizeof line, f) != NULL) {
        char *fields[8];
        int n = 0, i, found = 0;
        char *p = line, *sep;

        while (n < 8) {
            fields[n++] = p;
            sep = strstr(p, " : ");
            if (sep == NULL)
                break;
            *sep = '\0';
            p = sep + 3;
        }
        for (i = 2; i < n; i++)
            if (strncmp(trim(fields[i]), kind, strlen(kind)) == 0)
                found = 1;
        if (!found || n < 2)
            continue;
        if (count == id && name != NULL) {
            strncpy(name, trim(fields[1]), MAXPNAMELEN - 1);
            name[MAXPNAMELEN - 1] = '\0';
        }
        count++;
    }
    fclose(f);
    return count;
}

static int get_caps(const char *kind, unsigned int id, char *name)
{
    memset(name, 0, MAXPNAMELEN);
    if ((int)id < 0 || (int)id >= find_devices(kind, (int)id, name))
        return MMSYSERR_BADDEVICEID;
    return MMSYSERR_NOERROR;
}

unsigned int waveOutGetNumDevs(void)
{
    return (unsigned int)find_devices("playback", -1, NULL);
}

unsigned int waveInGetNumDevs(void)
{
    return (unsigned int)find_devices("capture", -1, NULL);
}

unsigned int waveOutGetDevCapsA(unsigned int id, WAVEOUTCAPSA *caps, unsigned int size)
{
    if (caps == NULL || size < sizeof *caps)
        return MMSYSERR_INVALPARAM;
    memset(caps, 0, sizeof *caps);
    caps->wChannels = 2;
    return get_caps("playback", id, caps->szPname);
}

unsigned int waveInGetDevCapsA(unsigned int id, WAVEINCAPSA *caps, unsigned int size)
{
    if (caps == NULL || size < sizeof *caps)
        return MMSYSERR_INVALPARAM;
    memset(caps, 0, sizeof *caps);
    caps->wChannels = 2;
    return get_caps("capture", id, caps->szPname);
}
