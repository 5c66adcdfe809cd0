/* Stand-in for Windows' user32.dll, which Mono does not have: only GetAsyncKeyState, the one function
 * the program declares from it (Form1's bookmark clicks ask whether Ctrl is held). It answers from the
 * real keyboard state of the X display. Native code is the one thing that can stand in for a Windows
 * DLL; Mono finds it as libuser32.so through LD_LIBRARY_PATH (stubs/site.sh builds it). */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static KeySym keysym_of(int vkey)
{
    switch (vkey) {
    case 0xA0: return XK_Shift_L;
    case 0xA1: return XK_Shift_R;
    case 0xA2: return XK_Control_L;
    case 0xA3: return XK_Control_R;
    default: return NoSymbol;
    }
}

/* The high bit set while the key is down, as user32 answers; 0 when it is up or unknown. */
short GetAsyncKeyState(int vkey)
{
    KeySym sym = keysym_of(vkey);
    Display *display = XOpenDisplay(NULL);
    int down = 0;
    if (sym != NoSymbol && display != NULL) {
        char keys[32];
        KeyCode code = XKeysymToKeycode(display, sym);
        XQueryKeymap(display, keys);
        down = code != 0 && (keys[code / 8] & (1 << (code % 8))) != 0;
    }
    if (display != NULL)
        XCloseDisplay(display);
    return down ? (short)0x8000 : 0;
}
