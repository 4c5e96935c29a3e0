/*
 * Stand-in for Windows' user32 SetWindowPos, built as libuser32.so beside the program. Window
 * order belongs to the window manager here, so this plain stand-in changes nothing and reports
 * success.
 */
int SetWindowPos(int hwnd, int after, int x, int y, int cx, int cy, int flags)
{
    (void)hwnd; (void)after; (void)x; (void)y; (void)cx; (void)cy; (void)flags;
    return 1;
}
