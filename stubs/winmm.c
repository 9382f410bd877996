/* Stand-in for winmm.dll's PlaySound, a sound device that Mono on Linux does not have. It is
 * found by Mono for "winmm.dll" as libwinmm.so beside the program. Nothing is heard: it answers
 * as PlaySound does, non-zero when the named file is a WAV file (RIFF ... WAVE) it could read,
 * 0 when the file is missing or not a WAV. */
#include <stdio.h>
#include <string.h>

int PlaySound(const char *name, int module, int flags)
{
    unsigned char header[12];
    FILE *file;
    size_t read;

    (void)module;
    (void)flags;
    if (name == NULL || (file = fopen(name, "rb")) == NULL)
        return 0;
    read = fread(header, 1, sizeof header, file);
    fclose(file);
    return read == sizeof header && memcmp(header, "RIFF", 4) == 0 && memcmp(header + 8, "WAVE", 4) == 0;
}
