/* Stand-in for winmm.dll, which is not to be had off Windows: PlaySoundA stands in for the sound
 * device. It names the file it was asked to play on standard error (backslashes as slashes) and,
 * as PlaySound does, returns 1 when that file can be played (here: exists), else 0. */
#include <stdio.h>
#include <unistd.h>

int PlaySoundA(const char *name, int module, int flags)
{
    char path[4096];
    size_t i;

    if (name == NULL)
        return 0;
    for (i = 0; name[i] != '\0' && i < sizeof path - 1; i++)
        path[i] = name[i] == '\\' ? '/' : name[i];
    path[i] = '\0';
    fprintf(stderr, "PlaySound %s\n", path);
    return access(path, R_OK) == 0;
}
