/* Stand-in for Windows' User32.dll, built as libUser32.dll.so for Mono: only the two calls that
 * Main declares. RegisterHotKey grabs the key on the X display's root window; each press is sent
 * to the registering window as Mono's posted-message ClientMessage, which Mono hands to its
 * WndProc as WM_HOTKEY with the hotkey's id. */
#include <X11/Xlib.h>
#include <ctype.h>
#include <pthread.h>

#define MOD_ALT 1
#define MOD_CONTROL 2
#define MOD_SHIFT 4
#define MOD_WIN 8
#define WM_HOTKEY 0x312
#define MAX_HOTKEYS 16

static struct { Window hwnd; int id; KeyCode code; unsigned int mods; } hotkeys[MAX_HOTKEYS];
static int count;
static Display *dpy;
static Atom post_atom;
static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;

static void *listen_keys(void *unused)
{
    XEvent ev;
    for (;;) {
        XNextEvent(dpy, &ev);
        if (ev.type != KeyPress)
            continue;
        unsigned int mods = ev.xkey.state & (ShiftMask | ControlMask | Mod1Mask | Mod4Mask);
        pthread_mutex_lock(&lock);
        for (int i = 0; i < count; i++) {
            if (hotkeys[i].code != ev.xkey.keycode || hotkeys[i].mods != mods)
                continue;
            XEvent msg = { 0 };
            msg.xclient.type = ClientMessage;
            msg.xclient.window = hotkeys[i].hwnd;
            msg.xclient.message_type = post_atom;
            msg.xclient.format = 32;
            msg.xclient.data.l[0] = hotkeys[i].hwnd;
            msg.xclient.data.l[1] = WM_HOTKEY;
            msg.xclient.data.l[2] = hotkeys[i].id;
            XSendEvent(dpy, hotkeys[i].hwnd, False, NoEventMask, &msg);
        }
        XFlush(dpy);
        pthread_mutex_unlock(&lock);
    }
    return NULL;
}

int RegisterHotKey(void *hwnd, int id, int modifiers, int vk)
{
    pthread_mutex_lock(&lock);
    if (!dpy) {
        XInitThreads();
        if (!(dpy = XOpenDisplay(NULL))) {
            pthread_mutex_unlock(&lock);
            return 0;
        }
        post_atom = XInternAtom(dpy, "_SWF_PostMessageAtom", False);
        pthread_t thread;
        pthread_create(&thread, NULL, listen_keys, NULL);
    }
    int ok = count < MAX_HOTKEYS;
    if (ok) {
        unsigned int mods = (modifiers & MOD_ALT ? Mod1Mask : 0) | (modifiers & MOD_CONTROL ? ControlMask : 0)
            | (modifiers & MOD_SHIFT ? ShiftMask : 0) | (modifiers & MOD_WIN ? Mod4Mask : 0);
        KeyCode code = XKeysymToKeycode(dpy, tolower(vk));
        hotkeys[count].hwnd = (Window)hwnd;
        hotkeys[count].id = id;
        hotkeys[count].code = code;
        hotkeys[count++].mods = mods;
        XGrabKey(dpy, code, mods, DefaultRootWindow(dpy), False, GrabModeAsync, GrabModeAsync);
        XFlush(dpy);
    }
    pthread_mutex_unlock(&lock);
    return ok;
}

int UnregisterHotKey(void *hwnd, int id)
{
    int found = 0;
    pthread_mutex_lock(&lock);
    for (int i = 0; i < count; i++) {
        if (hotkeys[i].hwnd != (Window)hwnd || hotkeys[i].id != id)
            continue;
        XUngrabKey(dpy, hotkeys[i].code, hotkeys[i].mods, DefaultRootWindow(dpy));
        XFlush(dpy);
        hotkeys[i] = hotkeys[--count];
        found = 1;
        break;
    }
    pthread_mutex_unlock(&lock);
    return found;
}
