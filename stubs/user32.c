/* Stand-in for Windows' user32, which is not on Linux: only GetKeyboardState, as KeyboardTester
   declares it in CWinFunc. Built into libuser32.so beside KeyboardTester.exe, where Mono looks
   first. It fills the 256 key states from the X server named by DISPLAY: the toggle bit (low bit)
   of Caps, Num and Scroll Lock from the keyboard's lamps, and the held bit (high bit) of the
   media keys that frmKbTest asks about. Every other entry is 0. */
#include <string.h>
#include <X11/Xlib.h>
#include <X11/XKBlib.h>
#include <X11/XF86keysym.h>

static Display *display;

static void set_toggled(unsigned char *state, int vk, const char *lamp)
{
    Bool on = False;
    XkbGetNamedIndicator(display, XInternAtom(display, lamp, False), NULL, &on, NULL, NULL);
    if (on) state[vk] |= 1;
}

static void set_held(unsigned char *state, const char *keymap, int vk, KeySym sym)
{
    KeyCode code = XKeysymToKeycode(display, sym);
    if (code && (keymap[code / 8] & (1 << (code % 8)))) state[vk] |= 0x80;
}

int GetKeyboardState(unsigned char *state)
{
    char keymap[32];
    memset(state, 0, 256);
    if (!display && !(display = XOpenDisplay(NULL))) return 0;
    set_toggled(state, 0x14, "Caps Lock");
    set_toggled(state, 0x90, "Num Lock");
    set_toggled(state, 0x91, "Scroll Lock");
    XQueryKeymap(display, keymap);
    set_held(state, keymap, 0xAC, XF86XK_HomePage);   /* BrowserHome */
    set_held(state, keymap, 0xB4, XF86XK_Mail);       /* LaunchMail */
    set_held(state, keymap, 0xB5, XF86XK_AudioMedia); /* SelectMedia */
    set_held(state, keymap, 0xB6, XF86XK_MyComputer); /* LaunchApplication1 */
    set_held(state, keymap, 0xB7, XF86XK_Calculator); /* LaunchApplication2 */
    return 1;
}
