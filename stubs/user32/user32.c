/*
 * Stands in for user32.dll's mouse_event, which frmSalesOrder declares (frmSalesOrder.vb:20) and
 * calls to send a double click when the items grid enters its margin-percent column.
 * Mono loads this library in place of user32.dll through a dllmap in the program's .config:
 *     <dllmap dll="user32.dll" target="libuser32.so" />
 * mouse_event presses and releases, where the pointer is, the buttons its flags name
 * (MOUSEEVENTF_LEFTDOWN/LEFTUP/RIGHTDOWN/RIGHTUP) on the X display named by $DISPLAY, via XTest.
 * Build: gcc -shared -fPIC -o libuser32.so user32.c -lX11 -lXtst
 */
#include <stdint.h>
#include <X11/Xlib.h>
#include <X11/extensions/XTest.h>

#define MOUSEEVENTF_LEFTDOWN  0x0002
#define MOUSEEVENTF_LEFTUP    0x0004
#define MOUSEEVENTF_RIGHTDOWN 0x0008
#define MOUSEEVENTF_RIGHTUP   0x0010

/* The display, opened on the first call and kept open. */
static Display *display;

void mouse_event(int32_t dwFlags, int32_t dx, int32_t dy, int32_t cButtons, intptr_t dwExtraInfo)
{
    if (!display)
        display = XOpenDisplay(NULL);
    if (!display)
        return;
    if (dwFlags & MOUSEEVENTF_LEFTDOWN)
        XTestFakeButtonEvent(display, 1, True, CurrentTime);
    if (dwFlags & MOUSEEVENTF_LEFTUP)
        XTestFakeButtonEvent(display, 1, False, CurrentTime);
    if (dwFlags & MOUSEEVENTF_RIGHTDOWN)
        XTestFakeButtonEvent(display, 3, True, CurrentTime);
    if (dwFlags & MOUSEEVENTF_RIGHTUP)
        XTestFakeButtonEvent(display, 3, False, CurrentTime);
    XFlush(display);
}
