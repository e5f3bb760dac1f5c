/* Stand-in for Windows' shell32.dll, which cannot be had here: only SHGetFileInfoA, which Form1 calls.
   There is no system image list here, so it gives no image list or icon: it returns 0 and leaves the
   SHFILEINFO as it was. */
int SHGetFileInfoA(const char *path, int attributes, void *info, int info_size, int flags)
{
    return 0;
}
