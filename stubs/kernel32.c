/* Stand-in for the Windows kernel32 API on this machine (built as libkernel32.so),
   used by the README's start command and the tests: emulator memory is the file $EMULATOR_IMAGE. */
#include <fcntl.h>
#include <stdlib.h>
#include <unistd.h>

#define PROCESS ((void *)0x2000)

static int image_exists(void)
{
    const char *p = getenv("EMULATOR_IMAGE");
    return p && access(p, F_OK) == 0;
}

/* File offset for a game address range, or -1 if not wholly inside one area. */
static long file_offset(size_t address, size_t size)
{
    if (address >= 0x2000000 && address <= 0x2040000 && size <= 0x2040000 - address)
        return (long)(address - 0x2000000);
    if (address >= 0x8000000 && address <= 0x80000C0 && size <= 0x80000C0 - address)
        return (long)(address - 0x8000000 + 0x40000);
    return -1;
}

void *OpenProcess(unsigned int access, int inherit, unsigned int pid)
{
    (void)access; (void)inherit;
    return pid == (unsigned int)getpid() && image_exists() ? PROCESS : NULL;
}

static int transfer(void *h, size_t address, void *buffer, size_t size, size_t *done, int write)
{
    const char *path = getenv("EMULATOR_IMAGE");
    long off = file_offset(address, size);
    ssize_t n = -1;
    int fd;
    if (done)
        *done = 0;
    if (h != PROCESS || !path || off < 0)
        return 0;
    fd = open(path, write ? O_WRONLY : O_RDONLY);
    if (fd < 0)
        return 0;
    n = write ? pwrite(fd, buffer, size, off) : pread(fd, buffer, size, off);
    close(fd);
    if (n < 0)
        return 0;
    if (done)
        *done = (size_t)n;
    return (size_t)n == size;
}

int ReadProcessMemory(void *h, size_t address, void *buffer, size_t size, size_t *bytesRead)
{
    return transfer(h, address, buffer, size, bytesRead, 0);
}

int WriteProcessMemory(void *h, size_t address, const void *buffer, size_t size, size_t *bytesWritten)
{
    return transfer(h, address, (void *)buffer, size, bytesWritten, 1);
}

int CloseHandle(void *h)
{
    (void)h;
    return 1;
}
