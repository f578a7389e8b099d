/*
 * Stand-in for user32, the Windows DLL that SlideForm declares GetAsyncKeyState from; it is not
 * on this machine. Only that function, for the keys the slideshow polls, answered from the X
 * server's key state: the most significant bit is set while the key is down.
 * The build compiles it to libuser32.so beside the program, where Mono looks for "user32".
 */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *display;

static KeySym keysym_for(int vkey)
{
    switch (vkey) {
    case 27: return XK_Escape;
    case 32: return XK_space;
    case 37: return XK_Left;
    case 38: return XK_Up;
    case 39: return XK_Right;
    case 40: return XK_Down;
    case 107: return XK_KP_Add;
    case 109: return XK_KP_Subtract;
    default: return NoSymbol;
    }
}

short GetAsyncKeyState(int vkey)
{
    char keys[32];
    KeySym sym = keysym_for(vkey);
    KeyCode code;

    if (sym == NoSymbol)
        return 0;
    if (!display)
        display = XOpenDisplay(NULL);
    if (!display)
        return 0;
    code = XKeysymToKeycode(display, sym);
    if (!code)
        return 0;
    XQueryKeymap(display, keys);
    return (keys[code / 8] & (1 << (code % 8))) ? (short)0x8000 : 0;
}
