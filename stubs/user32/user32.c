/* Stand-in for Windows' user32.dll: Mono loads this libuser32.so for Lib "user32".
 * GetAsyncKeyState answers from the X server's live keyboard and pointer state: a thread reads
 * it every millisecond (XQueryKeymap, XQueryPointer), so short presses are not missed.
 * Bit 0x8000: the key or button is down; bit 1: it went down since the previous call for it.
 * ReleaseCapture and SendMessageA return without moving anything. */
#include <X11/Xlib.h>
#include <X11/keysym.h>
#include <pthread.h>
#include <unistd.h>

static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;
static int started;
static KeyCode codes[256][2];
static unsigned char down[256], pressed[256];

/* The keys a virtual-key code stands for; 0x10-0x12 and 0x5B/0x5C are either side's. */
static void map(Display *d, int vk, KeySym a, KeySym b)
{
    codes[vk][0] = XKeysymToKeycode(d, a);
    codes[vk][1] = b ? XKeysymToKeycode(d, b) : 0;
}

static void *poll_state(void *arg)
{
    Display *d = arg;
    Window root = DefaultRootWindow(d), w;
    int x, i, vk;
    unsigned int mask;
    char keys[32];
    for (;;) {
        XQueryKeymap(d, keys);
        XQueryPointer(d, root, &w, &w, &x, &x, &x, &x, &mask);
        pthread_mutex_lock(&lock);
        for (vk = 0; vk < 256; vk++) {
            int now = 0;
            for (i = 0; i < 2; i++)
                if (codes[vk][i] && (keys[codes[vk][i] / 8] & (1 << (codes[vk][i] % 8))))
                    now = 1;
            if (vk == 1) now = (mask & Button1Mask) != 0;
            if (vk == 2) now = (mask & Button3Mask) != 0;
            if (vk == 4) now = (mask & Button2Mask) != 0;
            if (now && !down[vk])
                pressed[vk] = 1;
            down[vk] = now;
        }
        pthread_mutex_unlock(&lock);
        usleep(1000);
    }
    return NULL;
}

static void start(void)
{
    static const KeySym single[][2] = {
        {0x08, XK_BackSpace}, {0x09, XK_Tab}, {0x0D, XK_Return}, {0x13, XK_Pause},
        {0x14, XK_Caps_Lock}, {0x1B, XK_Escape}, {0x20, XK_space}, {0x21, XK_Prior},
        {0x22, XK_Next}, {0x23, XK_End}, {0x24, XK_Home}, {0x25, XK_Left}, {0x26, XK_Up},
        {0x27, XK_Right}, {0x28, XK_Down}, {0x2C, XK_Print}, {0x2D, XK_Insert},
        {0x2E, XK_Delete}, {0xA0, XK_Shift_L}, {0xA1, XK_Shift_R}, {0xA2, XK_Control_L},
        {0xA3, XK_Control_R}, {0xA4, XK_Alt_L}, {0xA5, XK_Alt_R}};
    Display *d = XOpenDisplay(NULL);
    pthread_t thread;
    unsigned i;
    if (!d)
        return;
    for (i = 0; i < sizeof single / sizeof single[0]; i++)
        map(d, single[i][0], single[i][1], 0);
    map(d, 0x10, XK_Shift_L, XK_Shift_R);
    map(d, 0x11, XK_Control_L, XK_Control_R);
    map(d, 0x12, XK_Alt_L, XK_Alt_R);
    map(d, 0x5B, XK_Super_L, 0);
    map(d, 0x5C, XK_Super_R, 0);
    for (i = 0; i < 10; i++) {
        map(d, 0x30 + i, XK_0 + i, 0);
        map(d, 0x60 + i, XK_KP_0 + i, 0);
    }
    for (i = 0; i < 26; i++)
        map(d, 0x41 + i, XK_a + i, 0);
    for (i = 0; i < 12; i++)
        map(d, 0x70 + i, XK_F1 + i, 0);
    pthread_create(&thread, NULL, poll_state, d);
}

short GetAsyncKeyState(int vk)
{
    short state;
    pthread_mutex_lock(&lock);
    if (!started) {
        started = 1;
        start();
    }
    vk &= 0xFF;
    state = (down[vk] ? 0x8000 : 0) | pressed[vk];
    pressed[vk] = 0;
    pthread_mutex_unlock(&lock);
    return state;
}

int ReleaseCapture(void)
{
    return 1;
}

int SendMessageA(int hwnd, int msg, int wparam, int lparam)
{
    return 0;
}
