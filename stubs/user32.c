/* Stand-in for the keyboard part of Windows' user32 on X11. Mono looks first for libuser32.so
   beside KlikTray.exe, so this library serves the exe's own user32 calls: GetAsyncKeyState
   answers from the X server's key map, and SetWindowPos does nothing and reports success. */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *display;
static char was_down[256];

/* The high bit: the key is down now. The low bit: it went down since the last call. Answers
   the keys that a hotword can hold: letters, digits and the period (VK_OEM_PERIOD). */
short GetAsyncKeyState(int vkey)
{
    char keys[32];
    KeySym sym;
    KeyCode code;
    int down, pressed;

    if (vkey >= 'A' && vkey <= 'Z')
        sym = XK_a + (vkey - 'A');
    else if (vkey >= '0' && vkey <= '9')
        sym = XK_0 + (vkey - '0');
    else if (vkey == 0xBE)
        sym = XK_period;
    else
        return 0;
    if (!display && !(display = XOpenDisplay(NULL)))
        return 0;
    code = XKeysymToKeycode(display, sym);
    XQueryKeymap(display, keys);
    down = (keys[code / 8] >> (code % 8)) & 1;
    pressed = down && !was_down[vkey];
    was_down[vkey] = down;
    return (short)((down ? 0x8000 : 0) | pressed);
}

int SetWindowPos(void)
{
    return 1;
}
