/*
 * Stand-in for the three user32 functions the program declares (FindWindowA, SetParent, GetWindowRect).
 * Windows' user32 can't be had here; Mono loads this libuser32.so for "user32". Mono's Control.Handle is
 * the control's X11 window, so GetWindowRect gives its real screen rectangle from the X server,
 * FindWindowA finds a top-level X window by its class (WM_CLASS) and SetParent reparents X windows.
 */
#include <stdint.h>
#include <string.h>
#include <X11/Xlib.h>
#include <X11/Xutil.h>

typedef struct { int left, top, right, bottom; } RECT;

static Display *display;

intptr_t GetWindowRect(intptr_t hWnd, RECT *rect)
{
    Window window = (Window)hWnd, root, child;
    int x, y;
    unsigned int width, height, border, depth;

    if (!display) display = XOpenDisplay(NULL);
    if (!display || !XGetGeometry(display, window, &root, &x, &y, &width, &height, &border, &depth)) return 0;
    if (!XTranslateCoordinates(display, window, root, 0, 0, &x, &y, &child)) return 0;
    rect->left = x;
    rect->top = y;
    rect->right = x + (int)width;
    rect->bottom = y + (int)height;
    return 1;
}

static int HasClass(Window window, const char *className)
{
    XClassHint hint;
    int found;

    if (!XGetClassHint(display, window, &hint)) return 0;
    found = hint.res_class && strcmp(hint.res_class, className) == 0;
    XFree(hint.res_name);
    XFree(hint.res_class);
    return found;
}

/* The first top-level window (a child of the root) whose own or client (child) window has the class; the caption is not read. */
int FindWindowA(const char *className, int windowName)
{
    Window root, parent, *windows, *clients;
    unsigned int count, clientCount, i, j;
    int found = 0;

    if (!display) display = XOpenDisplay(NULL);
    if (!display || !XQueryTree(display, DefaultRootWindow(display), &root, &parent, &windows, &count)) return 0;
    for (i = 0; i < count && !found; i++) {
        if (HasClass(windows[i], className)) found = (int)windows[i];
        else if (XQueryTree(display, windows[i], &root, &parent, &clients, &clientCount)) {
            for (j = 0; j < clientCount && !found; j++)
                if (HasClass(clients[j], className)) found = (int)windows[i];
            if (clients) XFree(clients);
        }
    }
    if (windows) XFree(windows);
    return found;
}

/* Moves child into newParent at (0, 0); returns the old parent, or 0 when it fails. */
int SetParent(int child, int newParent)
{
    Window root, parent, *children;
    unsigned int count;

    if (!display) display = XOpenDisplay(NULL);
    if (!display || !child || !newParent) return 0;
    if (!XQueryTree(display, (Window)child, &root, &parent, &children, &count)) return 0;
    if (children) XFree(children);
    XReparentWindow(display, (Window)child, (Window)newParent, 0, 0);
    XSync(display, False);
    return (int)parent;
}
