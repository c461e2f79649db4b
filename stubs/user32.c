/*
 * Stand-in for user32.dll's GetAsyncKeyState, built to libuser32.so, which Mono loads for
 * DllImport("user32.dll") from the folder of the assembly that declares it. It answers from the
 * X server's real keyboard state (XQueryKeymap) for the virtual keys that the program asks about:
 * the high bit set while the key is down, 0 otherwise.
 */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *display;

static KeySym keysym_of(int vkey)
{
    if (vkey >= 'A' && vkey <= 'Z')
        return XK_a + (vkey - 'A');
    if (vkey >= 0x60 && vkey <= 0x69) /* NumPad0 to NumPad9 */
        return XK_KP_0 + (vkey - 0x60);
    if (vkey >= 0x70 && vkey <= 0x7B) /* F1 to F12 */
        return XK_F1 + (vkey - 0x70);
    switch (vkey) {
    case 0x11: return XK_Control_L; /* ControlKey */
    case 0x2C: return XK_Print;     /* Snapshot */
    case 0x6B: return XK_KP_Add;
    case 0x6D: return XK_KP_Subtract;
    }
    return NoSymbol;
}

static int is_down(const char keys[32], KeySym sym)
{
    KeyCode code = sym == NoSymbol ? 0 : XKeysymToKeycode(display, sym);
    return code != 0 && (keys[code / 8] & (1 << (code % 8)));
}

short GetAsyncKeyState(int vkey)
{
    char keys[32];
    if (!display && !(display = XOpenDisplay(NULL)))
        return 0;
    XQueryKeymap(display, keys);
    if (is_down(keys, keysym_of(vkey)) || (vkey == 0x11 && is_down(keys, XK_Control_R)))
        return (short)0x8000;
    return 0;
}
