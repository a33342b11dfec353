/* Stand-in for Windows' user32.dll: the two calls the form makes to start a window drag.
   Off Windows the window manager moves windows, so both do nothing and return 0. */
int SendMessageA(void *hwnd, int msg, int wparam, int lparam) { return 0; }
int ReleaseCapture(void) { return 0; }
