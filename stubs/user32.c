/* Stand-in for Windows' user32.dll, which cannot be had here: only SendMessageA, which Form1 calls to
   hand the list view a system image list. There is no system image list here: nothing is sent, 0 is returned. */
int SendMessageA(void *window, int message, int wparam, int lparam)
{
    return 0;
}
