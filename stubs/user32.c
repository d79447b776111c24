/* Stand-in for the keyboard device behind user32's GetAsyncKeyState, for Mono on X11.
 * Mono loads it as libuser32.so from the program's folder. It answers from the X display's
 * real key state (XQueryKeymap) with Windows' meaning of the result: the high bit while the
 * key is down, the low bit when it went down since the last call for that key. */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *display;
static unsigned char was_down[256];

static KeySym keysym_of(int vkey)
{
    if (vkey >= 'A' && vkey <= 'Z') return XK_a + (vkey - 'A');
    if (vkey >= '0' && vkey <= '9') return XK_0 + (vkey - '0');
    if (vkey >= 0x60 && vkey <= 0x69) return XK_KP_0 + (vkey - 0x60);
    switch (vkey) {
    case 0x08: return XK_BackSpace;
    case 0x09: return XK_Tab;
    case 0x0D: return XK_Return;
    case 0x1B: return XK_Escape;
    case 0x20: return XK_space;
    case 0x25: return XK_Left;
    case 0x26: return XK_Up;
    case 0x27: return XK_Right;
    case 0x28: return XK_Down;
    case 0xBA: return XK_semicolon;
    case 0xBB: return XK_equal;
    case 0xBC: return XK_comma;
    case 0xBD: return XK_minus;
    case 0xBE: return XK_period;
    case 0xBF: return XK_slash;
    case 0xC0: return XK_grave;
    case 0xDB: return XK_bracketleft;
    case 0xDC: return XK_backslash;
    case 0xDD: return XK_bracketright;
    case 0xDE: return XK_apostrophe;
    }
    return NoSymbol;
}

short GetAsyncKeyState(int vkey)
{
    char keys[32];
    KeySym sym = keysym_of(vkey);
    KeyCode code;
    int down;
    short state;

    if (!display) display = XOpenDisplay(NULL);
    if (!display || sym == NoSymbol) return 0;
    code = XKeysymToKeycode(display, sym);
    if (!code) return 0;
    XQueryKeymap(display, keys);
    down = (keys[code >> 3] >> (code & 7)) & 1;
    state = down ? (short)0x8000 : 0;
    if (down && !was_down[vkey & 0xFF]) state |= 1;
    was_down[vkey & 0xFF] = (unsigned char)down;
    return state;
}
