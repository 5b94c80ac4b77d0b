/* Stand-in for winmm.dll's PlaySound (the sound device), built as libwinmm.so beside the exe.
   It plays nothing: it reports each file name it is asked to play, one line each, by appending
   it to playsound.log in the working folder, where a run or a test can read it. */
#include <stdio.h>

int PlaySound(const char *name, int hmod, int flags)
{
    FILE *log = fopen("playsound.log", "a");
    if (log == NULL)
        return 0;
    fprintf(log, "%s\n", name);
    fclose(log);
    return 1;
}
