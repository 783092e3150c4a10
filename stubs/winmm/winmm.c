/* Stand-in for the Windows MIDI API of winmm.dll, the MIDI output device: only the calls that
   the MIDI module declares. It offers two output devices, opens -1 (the MIDI Mapper), 0 and 1,
   and writes a line for each open, short message and close to the file that WINMM_LOG names,
   else to standard output. Build: gcc -shared -fPIC -o libwinmm.so winmm.c */
#include <stdarg.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define MMSYSERR_NOERROR 0
#define MMSYSERR_BADDEVICEID 2
#define MMSYSERR_INVALHANDLE 5
#define DEVICES 2

typedef struct {
    uint16_t wMid, wPid;
    uint32_t vDriverVersion;
    uint16_t szPname[32];
    uint16_t wTechnology, wVoices, wNotes, wChannelMask;
    uint32_t dwSupport;
} MIDIOUTCAPSW;

static void log_line(const char *format, ...)
{
    const char *name = getenv("WINMM_LOG");
    FILE *f = name && *name ? fopen(name, "a") : stdout;
    va_list args;
    if (!f)
        return;
    va_start(args, format);
    vfprintf(f, format, args);
    va_end(args);
    fputc('\n', f);
    if (f == stdout)
        fflush(f);
    else
        fclose(f);
}

unsigned int midiOutGetNumDevs(void)
{
    return DEVICES;
}

unsigned int midiOutGetDevCapsW(unsigned int id, MIDIOUTCAPSW *caps, unsigned int size)
{
    char name[32];
    int i;
    if (id >= DEVICES)
        return MMSYSERR_BADDEVICEID;
    if (!caps || size < sizeof(MIDIOUTCAPSW))
        return 11; /* MMSYSERR_INVALPARAM */
    memset(caps, 0, sizeof(MIDIOUTCAPSW));
    snprintf(name, sizeof name, "Stand-in MIDI Out %u", id + 1);
    for (i = 0; name[i]; i++)
        caps->szPname[i] = (uint16_t)name[i];
    caps->wTechnology = 1; /* MOD_MIDIPORT */
    caps->wVoices = 0;
    caps->wNotes = 0;
    caps->wChannelMask = 0xFFFF;
    return MMSYSERR_NOERROR;
}

unsigned int midiOutOpen(void **handle, unsigned int id, uintptr_t callback, uintptr_t instance, unsigned int flags)
{
    int device = (int)id;
    (void)callback;
    (void)instance;
    (void)flags;
    if (device < -1 || device >= DEVICES)
        return MMSYSERR_BADDEVICEID;
    *handle = (void *)(intptr_t)(device + 2);
    log_line("open %d", device);
    return MMSYSERR_NOERROR;
}

unsigned int midiOutShortMsg(void *handle, unsigned int msg)
{
    unsigned int status = msg & 0xFF;
    if (!handle)
        return MMSYSERR_INVALHANDLE;
    /* Program change (Cn) and channel pressure (Dn) carry one data byte, the others two. */
    if ((status & 0xE0) == 0xC0)
        log_line("msg %02X %02X", status, (msg >> 8) & 0xFF);
    else
        log_line("msg %02X %02X %02X", status, (msg >> 8) & 0xFF, (msg >> 16) & 0xFF);
    return MMSYSERR_NOERROR;
}

unsigned int midiOutClose(void *handle)
{
    if (!handle)
        return MMSYSERR_INVALHANDLE;
    log_line("close %d", (int)(intptr_t)handle - 2);
    return MMSYSERR_NOERROR;
}
