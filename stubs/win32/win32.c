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

/* user32 GetForegroundWindow: the window that has the input focus, 0 when no window has it. A window
   with one child gives that child: Mono's top-level window of a form holds one, the client window,
   which Windows Forms gives as the form's Handle. */
int GetForegroundWindow(void)
{
    Window focus = None, root, parent, *children = NULL;
    unsigned int count = 0;
    int revert;
    if (open_display() == NULL)
        return 0;
    XGetInputFocus(display, &focus, &revert);
    if (focus == PointerRoot || focus == None)
        return 0;
    if (XQueryTree(display, focus, &root, &parent, &children, &count) && count == 1)
        focus = children[0];
    XFree(children);
    return (int)focus;
}

/* user32 SetForegroundWindow: raises the window and each window that holds it up to the root's
   child, and focuses the window; 0 when it is no viewable window. A window manager's frames
   (override-redirect) are not raised here: the window manager raises them, in its own stacking
   order, when the window it looks after asks to be raised. When the focused window goes away, the
   focus goes back to the pointer root, X's default. */
int SetForegroundWindow(int hWnd)
{
    int (*old)(Display *, XErrorEvent *);
    Window top = (Window)hWnd, root, parent, *children;
    unsigned int count;
    XWindowAttributes attributes;
    if (open_display() == NULL)
        return 0;
    XSync(display, False);
    failed = 0;
    old = XSetErrorHandler(note_error);
    while (XQueryTree(display, top, &root, &parent, &children, &count)) {
        XFree(children);
        if (XGetWindowAttributes(display, top, &attributes) && !attributes.override_redirect)
            XRaiseWindow(display, top);
        if (parent == root)
            break;
        top = parent;
    }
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
