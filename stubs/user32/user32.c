/* Native stand-in for the three user32.dll calls of ucTitleBar; Windows DLLs can't be had
   under Mono on Linux. Each call is accepted and does nothing: the window title is drawn by
   the title bar itself, and dragging the title does not move the window. */

int ReleaseCapture(void)
{
    return 1;
}

int SendMessageA(int hwnd, int msg, int wParam, int lParam)
{
    return 0;
}

int SetWindowTextA(int hwnd, const char *text)
{
    return 1;
}
