/* Stand-in for winmm.dll, the Windows multimedia library, which can't be had here. Mono loads it
   as libwinmm.so for PlaySound.play: instead of playing the sound, it reports on standard error
   the sound that it was asked to play, and returns TRUE. */
#include <stdio.h>

int PlaySound(const char *name, int module, int flags)
{
    fprintf(stderr, "PlaySound: %s (flags 0x%X)\n", name ? name : "(null)", (unsigned) flags);
    return 1;
}
