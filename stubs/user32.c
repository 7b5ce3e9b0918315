/* Stand-in for Windows' user32.dll: only SetWindowPos, the one member the pages call.
   There is no window manager behind it to ask, so it reports success.
   Build: gcc -shared -fPIC -o stubs/libuser32.so stubs/user32.c */
int SetWindowPos(void *hWnd, void *hWndInsertAfter, int x, int y, int cx, int cy, unsigned int uFlags)
{
    return 1;
}
