/* Stand-in for the one kernel32.dll import of this program, which Mono can't load outside
   Windows: GetDiskFreeSpaceExW, answered from statvfs of the path's file system.
   Built by the README's build into libkernel32.so beside JalvaDor.exe. */
#include <stdint.h>
#include <stdlib.h>
#include <sys/statvfs.h>

/* Mono passes the path as UTF-16 for CharSet.Unicode; file names here are taken as ASCII or
   Latin-1, one byte a character. */
int GetDiskFreeSpaceExW(const uint16_t *directory, uint64_t *freeBytesAvailable,
                        uint64_t *totalNumberOfBytes, uint64_t *totalNumberOfFreeBytes)
{
    size_t length = 0;
    while (directory[length]) length++;
    char *path = malloc(length + 1);
    if (!path) return 0;
    for (size_t i = 0; i <= length; i++) path[i] = (char)directory[i];
    struct statvfs fs;
    int failed = statvfs(path, &fs);
    free(path);
    if (failed) return 0;
    if (freeBytesAvailable) *freeBytesAvailable = (uint64_t)fs.f_bavail * fs.f_frsize;
    if (totalNumberOfBytes) *totalNumberOfBytes = (uint64_t)fs.f_blocks * fs.f_frsize;
    if (totalNumberOfFreeBytes) *totalNumberOfFreeBytes = (uint64_t)fs.f_bfree * fs.f_frsize;
    return 1;
}
