/*
 * Stand-in for Windows' winmm.dll, the sound device, so that the program's
 * DllImport("winmm.dll") PlaySound calls run under Mono on Linux. It plays
 * nothing: it says on stderr what it was asked to play and, where the
 * environment variable WINMM_PLAYED names a file, writes the sound there.
 * Build: gcc -shared -fPIC -o stubs/bin/libwinmm.so stubs/winmm.c
 */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>

#define SND_MEMORY 0x4

int PlaySound(const char *sound, void *module, unsigned int flags)
{
    (void)module;
    if (sound == NULL)
        return 1;
    if (!(flags & SND_MEMORY)) {
        fprintf(stderr, "winmm stand-in: PlaySound \"%s\", flags 0x%x\n", sound, flags);
        return 1;
    }
    /* A WAV image is its RIFF size field (bytes 4 to 7, little-endian) plus 8 bytes. */
    const unsigned char *wav = (const unsigned char *)sound;
    uint32_t length = (wav[4] | wav[5] << 8 | wav[6] << 16 | (uint32_t)wav[7] << 24) + 8;
    fprintf(stderr, "winmm stand-in: PlaySound WAV of %u bytes from memory, flags 0x%x\n", length, flags);
    const char *path = getenv("WINMM_PLAYED");
    if (path != NULL && *path != '\0') {
        FILE *out = fopen(path, "wb");
        if (out == NULL)
            return 0;
        fwrite(wav, 1, length, out);
        fclose(out);
    }
    return 1;
}
