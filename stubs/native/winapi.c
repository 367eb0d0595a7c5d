/* Stand-in for the Windows functions the programs call from kernel32 and winmm:
   GetTickCount, Sleep and sndPlaySoundA. Built as libkernel32.so and libwinmm.so. */
#include <time.h>

int GetTickCount(void)
{
	struct timespec t;
	clock_gettime(CLOCK_MONOTONIC, &t);
	return (int)(t.tv_sec * 1000 + t.tv_nsec / 1000000);
}

void Sleep(int ms)
{
	struct timespec t = { ms / 1000, (long)(ms % 1000) * 1000000 };
	nanosleep(&t, 0);
}

/* There is no sound device: nothing is played. */
int sndPlaySoundA(const char *name, int flags)
{
	(void)name;
	(void)flags;
	return 0;
}
