/* Stand-in for the Windows user32 API on this machine (built as libuser32.so),
   used by the README's start command and the tests: one emulator window while $EMULATOR_IMAGE exists. */
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

#define WINDOW ((void *)0x1000)
static const char title[] = " VisualBoyAdvance-M (SVN1149)";

static int image_exists(void)
{
    const char *p = getenv("EMULATOR_IMAGE");
    return p && access(p, F_OK) == 0;
}

int EnumWindows(int (*callback)(void *hwnd, void *lparam), void *lparam)
{
    if (image_exists())
        callback(WINDOW, lparam);
    return 1;
}

int GetWindowTextA(void *hwnd, char *buf, int maxCount)
{
    int n = sizeof title - 1;
    if (hwnd != WINDOW || !buf || maxCount <= 0)
        return 0;
    if (n > maxCount - 1)
        n = maxCount - 1;
    memcpy(buf, title, n);
    buf[n] = 0;
    return n;
}

unsigned int GetWindowThreadProcessId(void *hwnd, unsigned int *pid)
{
    if (hwnd != WINDOW)
        return 0;
    if (pid)
        *pid = (unsigned int)getpid();
    return 1;
}

unsigned int GetQueueStatus(unsigned int flags)
{
    return flags;
}
