/*
 * Stand-in for the Windows user32/kernel32 functions that evtenor calls through Declare statements:
 * user32 keybd_event, SetForegroundWindow and GetForegroundWindow, and kernel32 Sleep. Mono loads
 * this library in their place through the <dllmap> entries of evtenor.exe.config (src/App.config);
 * window handles are X11 window ids on the display that Mono's Windows Forms uses (DISPLAY).
 */
#include <time.h>
#include <X11/Xlib.h>

static Display *display;
static int failed;

static Display *open_display(void)
{
    if (display == NULL)
        display = XOpenDisplay(NULL);
    return display;
}

static int note_error(Display *d, XErrorEvent *e)
{
    (void)d;
    (void)e;
    failed = 1;
    return 0;
}

/* kernel32 Sleep: waits that many milliseconds. */
int Sleep(int milliseconds)
{
    struct timespec t;
    t.tv_sec = milliseconds / 1000;
    t.tv_nsec = (long)(milliseconds % 1000) * 1000000L;
    while (nanosleep(&t, &t) != 0)
        ;
    return 0;
}

/* user32 GetForegroundWindow: the window that has the input focus, 0 when no window has it. */
int GetForegroundWindow(void)
{
    Window focus = None;
    int revert;
    if (open_display() == NULL)
        return 0;
    XGetInputFocus(display, &focus, &revert);
    if (focus == PointerRoot)
        return 0;
    return (int)focus;
}

/* user32 SetForegroundWindow: raises and focuses the window; 0 when it is no viewable window. When
   that window goes away, the focus goes back to the pointer root, X's default. */
int SetForegroundWindow(int hWnd)
{
    int (*old)(Display *, XErrorEvent *);
    if (open_display() == NULL)
        return 0;
    XSync(display, False);
    failed = 0;
    old = XSetErrorHandler(note_error);
    XRaiseWindow(display, (Window)hWnd);
    XSetInputFocus(display, (Window)hWnd, RevertToPointerRoot, CurrentTime);
    XSync(display, False);
    XSetErrorHandler(old);
    return !failed;
}

/* user32 keybd_event: changes nothing; Mono never reads a key state back from the system. */
void keybd_event(unsigned char bVk, unsigned char bScan, int dwFlags, int dwExtraInfo)
{
    (void)bVk;
    (void)bScan;
    (void)dwFlags;
    (void)dwExtraInfo;
}
