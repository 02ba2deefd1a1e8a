/*
 * Stand-in for the three user32 functions the program declares (FindWindowA, SetParent, GetWindowRect).
 * Windows' user32 can't be had here; Mono loads this libuser32.so for "user32". Mono's Control.Handle is
 * the control's X11 window, so GetWindowRect gives its real screen rectangle from the X server. No
 * PowerPoint window exists here, so FindWindowA finds none and SetParent does nothing.
 */
#include <stdint.h>
#include <X11/Xlib.h>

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

int FindWindowA(const char *className, int windowName)
{
    return 0;
}

int SetParent(int child, int newParent)
{
    return 0;
}
