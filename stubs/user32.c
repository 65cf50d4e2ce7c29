/*
 * Stand-in for the Windows DLL user32, which can't be had off Windows. The build compiles it into
 * libuser32.so beside TextureCompiler.exe, where Mono finds it for Main.vb's
 * Declare Function GetAsyncKeyState Lib "user32".
 *
 * Only the left mouse button (VK_LBUTTON, 1) is reported, read from the X server; any other key
 * reads 0. A release is reported one poll late: Windows hands the button-up message to the form
 * before the next timer tick, while Mono fires the tick first, so the MouseUp handlers still read
 * the button as held at release, as they do on Windows.
 */
#include <X11/Xlib.h>

#define VK_LBUTTON 1

static Display *display;
static int wasDown;

int GetAsyncKeyState(int vkey)
{
    Window root, child;
    int rootX, rootY, winX, winY;
    unsigned int mask;
    int down;

    /* Visual Basic passes a Char here, which arrives as one byte. */
    if ((vkey & 0xFF) != VK_LBUTTON)
        return 0;
    if (display == NULL && (display = XOpenDisplay(NULL)) == NULL)
        return 0;
    if (!XQueryPointer(display, DefaultRootWindow(display), &root, &child, &rootX, &rootY, &winX, &winY, &mask))
        return 0;
    down = (mask & Button1Mask) != 0;
    if (down || wasDown) {
        wasDown = down;
        return down ? 0x8000 : 1;
    }
    return 0;
}
