/* Stand-in for the Windows library user32, which cannot be had on Linux: the two functions that
   KeyState declares, answered from the X display's real keyboard state. Built as libuser32.so
   beside App.exe, where Mono finds it for "user32". */
#include <X11/Xlib.h>
#include <X11/XKBlib.h>
#include <X11/keysym.h>
#include <X11/extensions/XInput2.h>

/* The Windows virtual keys the callers pass, by the keysyms that make them; any other is never down. */
static const struct { int vk; KeySym a, b; } keys[] = {
    {16, XK_Shift_L, XK_Shift_R}, {17, XK_Control_L, XK_Control_R}, {18, XK_Alt_L, XK_Alt_R},
    {20, XK_Caps_Lock, 0}, {164, XK_Alt_L, 0}, {165, XK_Alt_R, 0}};
#define KEYS (int)(sizeof keys / sizeof keys[0])

/* For each of them, whether it was pressed since GetAsyncKeyState last asked for it. */
static int pressed[KEYS];

/* Opened at the first call and kept, as the program keeps its own connection, listening for key
   presses so that they are known between two calls. */
static Display *display(void)
{
    static Display *d;
    if (!d && (d = XOpenDisplay(NULL))) {
        unsigned char bits[XIMaskLen(XI_LASTEVENT)] = {0};
        XIEventMask mask = {XIAllMasterDevices, sizeof bits, bits};
        int major = 2, minor = 2;
        XIQueryVersion(d, &major, &minor);
        XISetMask(bits, XI_RawKeyPress);
        XISelectEvents(d, DefaultRootWindow(d), &mask, 1);
        XSync(d, False);
    }
    return d;
}

/* Whether keycode k makes the key at index i. */
static int makes(Display *d, int i, KeyCode k)
{
    return k && (k == XKeysymToKeycode(d, keys[i].a) || (keys[i].b && k == XKeysymToKeycode(d, keys[i].b)));
}

/* Notes the presses that came since the last call. */
static void note_presses(Display *d)
{
    XEvent e;
    while (XPending(d)) {
        XNextEvent(d, &e);
        if (XGetEventData(d, &e.xcookie)) {
            if (e.xcookie.evtype == XI_RawKeyPress)
                for (int i = 0; i < KEYS; i++)
                    pressed[i] |= makes(d, i, ((XIRawEvent *)e.xcookie.data)->detail);
            XFreeEventData(d, &e.xcookie);
        }
    }
}

/* Index of virtual key vk in keys, or -1. */
static int find(int vk)
{
    for (int i = 0; i < KEYS; i++)
        if (keys[i].vk == vk)
            return i;
    return -1;
}

/* Whether a key making the key at index i is held down. */
static int held(Display *d, int i)
{
    char map[32];
    KeyCode a = XKeysymToKeycode(d, keys[i].a), b = keys[i].b ? XKeysymToKeycode(d, keys[i].b) : 0;
    XQueryKeymap(d, map);
    return (a && (map[a / 8] & (1 << (a % 8)))) || (b && (map[b / 8] & (1 << (b % 8))));
}

/* High bit set while the key is down, low bit set when it was pressed since the last call for it;
   0 with no display. */
short GetAsyncKeyState(int vk)
{
    Display *d = display();
    int i = find(vk);
    short r;
    if (!d || i < 0)
        return 0;
    note_presses(d);
    r = (held(d, i) ? (short)0x8000 : 0) | pressed[i];
    pressed[i] = 0;
    return r;
}

/* High bit set while the key is down, and for Caps Lock the low bit set while it is toggled on. */
short GetKeyState(int vk)
{
    Display *d = display();
    XkbStateRec state;
    int i = find(vk);
    short r = d && i >= 0 && held(d, i) ? (short)0x8000 : 0;
    if (vk == 20 && d && XkbGetState(d, XkbUseCoreKbd, &state) == Success && (state.locked_mods & LockMask))
        r |= 1;
    return r;
}
