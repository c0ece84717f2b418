/* Stand-in for Windows' winmm.dll (built as libwinmm.so, which Mono loads for "winmm.dll"):
   waveOutSetVolume records the level and reports success. */
static unsigned int level;

int waveOutSetVolume(void *hwo, unsigned int volume)
{
    (void)hwo;
    level = volume;
    return 0;
}
