/* Stand-in for the Windows API (kernel32, user32, gdi32) under Mono, which binds the program's
 * Declare ... Lib only to a native library. It holds just the functions the program calls, and
 * GetGuiResources, through which the tests count fonts.
 * Key state comes from the X server; nothing is drawn: each call that would change the screen
 * writes one line to standard error, so a run shows what the program asked of Windows. */
#include <stdio.h>
#include <time.h>
#include <X11/Xlib.h>
#include <X11/XKBlib.h>

static Display *display(void)
{
    static Display *d;
    if (!d)
        d = XOpenDisplay(NULL);
    return d;
}

/* kernel32 */
void Sleep(int ms)
{
    struct timespec t = { ms / 1000, (ms % 1000) * 1000000L };
    nanosleep(&t, NULL);
}

/* user32 */
short GetKeyState(int key)
{
    unsigned int state = 0;
    int bit = key == 0x14 ? 0 : key == 0x90 ? 1 : key == 0x91 ? 2 : -1;
    if (bit < 0 || !display())
        return 0;
    XkbGetIndicatorState(display(), XkbUseCoreKbd, &state);
    return (state >> bit) & 1;
}

int GetDesktopWindow(void) { return display() ? (int)DefaultRootWindow(display()) : 0; }
int GetWindowDC(int hwnd) { return hwnd; }
int ReleaseDC(int hwnd, int hdc) { return 1; }

int RedrawWindow(int hwnd, const void *update, int region, int flags)
{
    fprintf(stderr, "RedrawWindow %d %#x\n", hwnd, flags);
    return 1;
}

/* The stand-in has no desktop shell, so no window is found. */
int FindWindowExA(int parent, int after, const char *cls, const char *title) { return 0; }

int ShowWindow(int hwnd, int cmd)
{
    fprintf(stderr, "ShowWindow %d %d\n", hwnd, cmd);
    return 0;
}

/* gdi32: fonts are only counted, and the one DC keeps track of the object selected into it. */
static int fonts, next_font = 0x100, selected;

int CreateFontA(int h, int w, int e, int o, int weight, int i, int u, int s, int c, int op, int cp, int q, int paf, const char *face)
{
    fonts++;
    return next_font++;
}

int SelectObject(int hdc, int obj)
{
    int old = selected;
    selected = obj;
    return old;
}

/* As in Windows, an object still selected into a DC is not deleted. */
int DeleteObject(int obj)
{
    if (!obj || obj == selected)
        return 0;
    fonts--;
    return 1;
}

/* user32: GR_GDIOBJECTS (0) gives the number of fonts not yet deleted. */
int GetGuiResources(void *process, int flags) { return flags == 0 ? fonts : 0; }

int SetTextColor(int hdc, int color) { return 0; }
int SetBkMode(int hdc, int mode) { return 0; }

int TextOutA(int hdc, int x, int y, const char *text, int count)
{
    fprintf(stderr, "TextOutA %d %d %.*s\n", x, y, count, text);
    return 1;
}
