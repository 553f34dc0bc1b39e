/* Stand-in for winmm.dll, the Windows multimedia library, which does not exist here.
 * OTool's countdowns call its sndPlaySoundA through a Declare; Mono binds that Declare to
 * libwinmm.so beside the exe. There is no sound device: the stand-in plays nothing, writes the
 * name of the sound it was asked for to standard error and reports success (TRUE). */
#include <stdio.h>

int sndPlaySoundA(const char *lpszSoundName, unsigned int fuSound)
{
    (void)fuSound;
    fprintf(stderr, "%s\n", lpszSoundName ? lpszSoundName : "");
    fflush(stderr);
    return 1;
}
