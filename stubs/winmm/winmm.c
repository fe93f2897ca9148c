/* Stand-in for the Windows sound device (winmm.dll), which Mono cannot load: WinRes.PlaySound
   finds this libwinmm.so beside the program. It plays nothing. Like PlaySound with
   SND_NODEFAULT, it returns TRUE when the named file can be read and FALSE when it cannot;
   the name is a Windows path, so its backslashes are read as slashes. */
#include <stdio.h>
#include <string.h>

int PlaySound(const char *name, void *module, unsigned int flags)
{
    char path[4096];
    size_t i;
    FILE *file;

    if (name == NULL)
        return 0;
    strncpy(path, name, sizeof path - 1);
    path[sizeof path - 1] = '\0';
    for (i = 0; path[i] != '\0'; i++)
        if (path[i] == '\\')
            path[i] = '/';
    file = fopen(path, "rb");
    if (file == NULL)
        return 0;
    fclose(file);
    return 1;
}
