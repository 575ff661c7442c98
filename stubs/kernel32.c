/*
 * Stand-in for the one kernel32 function that getFolder calls (frmDiskInfo.vb):
 * GetDiskFreeSpaceExA, built into libkernel32.so so that Mono finds it beside getFolder.exe
 * on Linux. It reads the sizes of the file system that holds the path with statvfs.
 * Returns a BOOL, as the real one does: non-zero on success and 0 for a path it cannot read.
 */
#include <stdint.h>
#include <sys/statvfs.h>

int GetDiskFreeSpaceExA(const char *directory, int64_t *freeBytesAvailableToCaller,
                        int64_t *totalNumberOfBytes, int64_t *totalNumberOfFreeBytes)
{
    struct statvfs fs;

    if (directory == 0 || statvfs(directory, &fs) != 0)
        return 0;
    *freeBytesAvailableToCaller = (int64_t)fs.f_bavail * fs.f_frsize;
    *totalNumberOfBytes = (int64_t)fs.f_blocks * fs.f_frsize;
    *totalNumberOfFreeBytes = (int64_t)fs.f_bfree * fs.f_frsize;
    return 1;
}
