/*
 * Stand-in for Windows' user32.dll under Mono on Linux: a shared library libuser32.so holding the
 * two functions that module ウィンドウ (src/WindowUtil.vb) declares, WindowFromPoint and
 * GetWindowRect. They answer from the X server that Mono's Windows Forms draws on ($DISPLAY),
 * where a window handle is an X window id.
 *
 * Built by the commands in README.md.
 */
#include <X11/Xlib.h>
#include <stdint.h>

typedef struct { int32_t x, y; } POINT;
typedef struct { int32_t left, top, right, bottom; } RECT;

static Display *display(void)
{
    static Display *d;
    if (!d)
        d = XOpenDisplay(NULL);
    return d;
}

static int ignore_error(Display *d, XErrorEvent *e)
{
    (void)d; (void)e;
    return 0;
}

/* The deepest window under a screen point, or 0 where only the root window is. */
uintptr_t WindowFromPoint(POINT point)
{
    Display *d = display();
    if (!d)
        return 0;
    Window root = DefaultRootWindow(d), window = root, child;
    int x, y;
    while (XTranslateCoordinates(d, root, window, point.x, point.y, &x, &y, &child) && child != None)
        window = child;
    return window == root ? 0 : (uintptr_t)window;
}

/* A window's bounds in screen coordinates; 0 when the handle is no window. */
int GetWindowRect(uintptr_t hwnd, RECT *rect)
{
    Display *d = display();
    if (!d)
        return 0;
    XWindowAttributes attributes;
    Window child;
    int x, y, ok;
    int (*previous)(Display *, XErrorEvent *) = XSetErrorHandler(ignore_error);
    ok = XGetWindowAttributes(d, (Window)hwnd, &attributes)
        && XTranslateCoordinates(d, (Window)hwnd, attributes.root, 0, 0, &x, &y, &child);
    XSync(d, False);
    XSetErrorHandler(previous);
    if (!ok)
        return 0;
    rect->left = x;
    rect->top = y;
    rect->right = x + attributes.width;
    rect->bottom = y + attributes.height;
    return 1;
}
