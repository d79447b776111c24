/* Stand-in for the keyboard device behind user32's GetAsyncKeyState, for Mono on X11.
 * Mono loads it as libuser32.so from the program's folder. It answers from the X display's
 * real key state (XQueryKeymap) with Windows' meaning of the result: the high bit while the
 * key is down, the low bit when it went down since the last call for that key. */
#include <X11/Xlib.h>
#include <X11/keysym.h>
#include <pthread.h>
#include <unistd.h>

static Display *display;
static unsigned char is_down[256], pressed[256];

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

/* A thread watches the key state every millisecond, so that a press is kept until it is asked
 * for, however seldom the program asks. */
static void *watch(void *unused)
{
    char keys[32];
    int vkey;
    KeyCode codes[256];

    (void)unused;
    for (vkey = 0; vkey < 256; vkey++) {
        KeySym sym = keysym_of(vkey);
        codes[vkey] = sym == NoSymbol ? 0 : XKeysymToKeycode(display, sym);
    }
    for (;;) {
        XQueryKeymap(display, keys);
        for (vkey = 0; vkey < 256; vkey++) {
            int now = codes[vkey] && ((keys[codes[vkey] >> 3] >> (codes[vkey] & 7)) & 1);
            if (now && !is_down[vkey]) __atomic_store_n(&pressed[vkey], 1, __ATOMIC_SEQ_CST);
            __atomic_store_n(&is_down[vkey], (unsigned char)now, __ATOMIC_SEQ_CST);
        }
        usleep(1000);
    }
    return NULL;
}

static void start(void)
{
    pthread_t thread;

    display = XOpenDisplay(NULL);
    if (display) pthread_create(&thread, NULL, watch, NULL);
}

short GetAsyncKeyState(int vkey)
{
    static pthread_once_t once = PTHREAD_ONCE_INIT;
    short state;

    pthread_once(&once, start);
    if (!display || vkey < 0 || vkey > 255) return 0;
    state = __atomic_load_n(&is_down[vkey], __ATOMIC_SEQ_CST) ? (short)0x8000 : 0;
    if (__atomic_exchange_n(&pressed[vkey], 0, __ATOMIC_SEQ_CST)) state |= 1;
    return state;
}
