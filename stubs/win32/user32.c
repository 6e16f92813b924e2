/* Stands in for user32.dll: LoadStringA and LoadBitmapA read the string table opened by LoadLibraryA; the window,
   cursor and clipboard calls change nothing. GetBitmapFileA is not a Windows function: it gives the file of the
   bitmap a LoadBitmapA handle stands for, so the caller can read the image itself. */
#include <string.h>
#include <unistd.h>
#include "win32.h"

int LoadStringA(int h, int id, char *buf, int max)
{
    const char *s = w32_res(h, id, 0);
    int n = s ? strlen(s) : 0;
    if (max < 1) return 0;
    if (n > max - 1) n = max - 1;
    memcpy(buf, s ? s : "", n);
    buf[n] = 0;
    return n;
}

/* A bitmap handle is module * 65536 + resource id. */
int LoadBitmapA(int h, int id)
{
    const char *f = w32_res(h, id, 1);
    return f && access(f, R_OK) == 0 ? h * 65536 + id : 0;
}

int GetBitmapFileA(int hbm, char *buf, int max)
{
    const char *f = w32_res(hbm / 65536, hbm % 65536, 1);
    int n = f ? strlen(f) : 0;
    if (n > max - 1) return 0;
    memcpy(buf, f ? f : "", n);
    buf[n] = 0;
    return n;
}

int OpenClipboard(int hwnd) { return 1; }
int EmptyClipboard(void) { return 1; }
int SetClipboardData(int format, int h) { return h; }
int CloseClipboard(void) { return 1; }
int MoveWindow(int hwnd, int x, int y, int w, int h, int repaint) { return 1; }
int ClientToScreen(int hwnd, void *point) { return 1; }
int SetCursorPos(int x, int y) { return 1; }
int PostMessageA(int hwnd, int msg, int wparam, int lparam) { return 1; }
