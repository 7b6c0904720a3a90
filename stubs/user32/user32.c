/* Stand-in for the Windows library user32, which cannot be had on Linux: the two functions that
   KeyState declares, answered from the X display's real keyboard state. Built as libuser32.so
   beside App.exe, where Mono finds it for "user32". */
#include <X11/Xlib.h>
#include <X11/XKBlib.h>
#include <X11/keysym.h>

/* Opened at the first call and kept, as the program keeps its own connection. */
static Display *display(void)
{
    static Display *d;
    if (!d)
        d = XOpenDisplay(NULL);
    return d;
}

/* Whether a key carrying either keysym is held down. */
static int held(Display *d, KeySym a, KeySym b)
{
    char keys[32];
    KeyCode ka = XKeysymToKeycode(d, a), kb = b ? XKeysymToKeycode(d, b) : 0;
    XQueryKeymap(d, keys);
    return (ka && (keys[ka / 8] & (1 << (ka % 8)))) || (kb && (keys[kb / 8] & (1 << (kb % 8))));
}

/* The Windows virtual keys the callers pass; any other is never down. */
static int down(Display *d, int vk)
{
    switch (vk) {
    case 16: return held(d, XK_Shift_L, XK_Shift_R);
    case 17: return held(d, XK_Control_L, XK_Control_R);
    case 18: return held(d, XK_Alt_L, XK_Alt_R);
    case 20: return held(d, XK_Caps_Lock, 0);
    case 164: return held(d, XK_Alt_L, 0);
    case 165: return held(d, XK_Alt_R, 0);
    }
    return 0;
}

/* High bit set while the key is down; 0 with no display. */
short GetAsyncKeyState(int vk)
{
    Display *d = display();
    return d && down(d, vk) ? (short)0x8000 : 0;
}

/* As GetAsyncKeyState, and for Caps Lock the low bit set while it is toggled on. */
short GetKeyState(int vk)
{
    Display *d = display();
    XkbStateRec state;
    short r = GetAsyncKeyState(vk);
    if (vk == 20 && d && XkbGetState(d, XkbUseCoreKbd, &state) == Success && (state.locked_mods & LockMask))
        r |= 1;
    return r;
}
