/*
 * Stand-in for winmm.dll, of which FormDinle calls sndPlaySoundA alone to play each syllable's
 * recording. Windows DLLs and a sound device are not to be had here: the project's build makes
 * this file into libwinmm.so beside TurkSpeak.exe, where Mono finds it for "winmm.dll". It reads
 * the file it is given and, where TURKSPEAK_SOUND_DIR names a folder, keeps a copy of each file
 * it plays there, numbered in play order (1.wav, 2.wav, ...). It returns 1, as a played sound
 * does, and 0 where the file cannot be read.
 */
#include <stdio.h>
#include <stdlib.h>

int sndPlaySoundA(const char *sound, unsigned int flags)
{
    const char *dir = getenv("TURKSPEAK_SOUND_DIR");
    char path[4096], buffer[4096];
    FILE *in, *out = NULL, *taken;
    size_t n;
    int number = 0;

    (void)flags;
    in = fopen(sound, "rb");
    if (in == NULL)
        return 0;
    if (dir != NULL && *dir != '\0') {
        do {
            snprintf(path, sizeof path, "%s/%d.wav", dir, ++number);
            taken = fopen(path, "rb");
            if (taken != NULL)
                fclose(taken);
        } while (taken != NULL);
        out = fopen(path, "wb");
    }
    while ((n = fread(buffer, 1, sizeof buffer, in)) > 0)
        if (out != NULL)
            fwrite(buffer, 1, n, out);
    fclose(in);
    if (out != NULL)
        fclose(out);
    return 1;
}
