/* Stand-in for waveOutGetNumDevs of the Windows DLL winmm.dll: counts the sound output devices
   that ALSA lists in /proc/asound/pcm (the lines that offer playback); 0 where that file is missing. */
#include <stdio.h>
#include <string.h>

int waveOutGetNumDevs(void)
{
    char line[512];
    int count = 0;
    FILE *pcm = fopen("/proc/asound/pcm", "r");
    if (pcm == NULL)
        return 0;
    while (fgets(line, sizeof line, pcm) != NULL)
        if (strstr(line, "playback") != NULL)
            count++;
    fclose(pcm);
    return count;
}
