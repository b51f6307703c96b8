/* STAND-IN for the sound device: sndPlaySound from WINMM.DLL (Windows only), which mod_Main
 * declares. Mono maps WINMM.DLL to this library (src/App.config). It plays nothing: it prints
 * one line naming the file it was asked to play, and returns 1 when that file exists, else 0. */
#include <stdio.h>
#include <unistd.h>

int sndPlaySound(const char *name, int flags)
{
    int found = name != NULL && access(name, R_OK) == 0;

    printf("sndPlaySound: %s%s\n", name ? name : "(none)", found ? "" : " (not found)");
    fflush(stdout);
    return found;
}
