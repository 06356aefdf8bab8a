/* Stand-in for Windows' user32.dll: only AnimateWindow, which WinForm.AnimateWindow declares and
   MainForm calls when it loads and closes. Mono loads it as libuser32.so from the program's folder.
   There is no window animation under X11, so the call changes nothing and reports success. */
int AnimateWindow(void *hwnd, int dwTime, int dwFlags)
{
    (void)hwnd;
    (void)dwTime;
    (void)dwFlags;
    return 1;
}
