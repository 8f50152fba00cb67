/* Stand-in for the Windows user32.dll calls of MousePad, built as libuser32.so beside
 * MousePad.exe (Mono loads it for Lib "user32" and "user32.dll"). It works on the X display:
 * keybd_event injects keys with XTest, GetKeyState reads the lock indicators and
 * GetKeyboardLayoutName names the current X keyboard layout. */
#include <stdint.h>
#include <stdio.h>
#include <string.h>
#include <X11/Xlib.h>
#include <X11/XKBlib.h>
#include <X11/Xatom.h>
#include <X11/keysym.h>
#include <X11/extensions/XTest.h>

static Display *display(void)
{
    static Display *dpy;
    if (!dpy)
        dpy = XOpenDisplay(NULL);
    return dpy;
}

static KeySym keysym_of(int vk)
{
    switch (vk) {
    case 0x08: return XK_BackSpace;
    case 0x0D: return XK_Return;
    case 0x21: return XK_Prior;
    case 0x22: return XK_Next;
    case 0x23: return XK_End;
    case 0x24: return XK_Home;
    case 0x25: return XK_Left;
    case 0x26: return XK_Up;
    case 0x27: return XK_Right;
    case 0x28: return XK_Down;
    case 0x2E: return XK_Delete;
    }
    return NoSymbol;
}

#define KEYEVENTF_KEYUP 0x2

void keybd_event(unsigned char vk, unsigned char scan, int flags, int extra)
{
    Display *dpy = display();
    KeySym sym = keysym_of(vk);
    if (!dpy || sym == NoSymbol)
        return;
    XTestFakeKeyEvent(dpy, XKeysymToKeycode(dpy, sym), !(flags & KEYEVENTF_KEYUP), CurrentTime);
    XFlush(dpy);
}

int GetKeyState(int vk)
{
    Display *dpy = display();
    const char *name = vk == 0x14 ? "Caps Lock" : vk == 0x90 ? "Num Lock" : vk == 0x91 ? "Scroll Lock" : NULL;
    Bool on = False;
    if (!dpy || !name)
        return 0;
    XkbGetNamedIndicator(dpy, XInternAtom(dpy, name, False), NULL, &on, NULL, NULL);
    return on ? 1 : 0;
}

/* The Windows layout ids of the X layouts the keyboard is made for, and of US English. */
static const char *layout_id(const char *layout)
{
    if (!strcmp(layout, "sk")) return "0000041B";
    if (!strcmp(layout, "cz")) return "00000405";
    if (!strcmp(layout, "us")) return "00000409";
    return "00000000";
}

int64_t GetKeyboardLayoutName(char *klid)
{
    Display *dpy = display();
    Atom type;
    int format;
    unsigned long count, after;
    unsigned char *names = NULL;
    XkbStateRec state;
    char layout[64] = "us";
    if (!dpy)
        return 0;
    /* _XKB_RULES_NAMES holds rules, model, layouts ("us,sk"), variants and options. */
    if (XGetWindowProperty(dpy, DefaultRootWindow(dpy), XInternAtom(dpy, "_XKB_RULES_NAMES", False),
                           0, 1024, False, XA_STRING, &type, &format, &count, &after, &names) == Success && names) {
        const char *layouts = (char *)names;
        int field, group = XkbGetState(dpy, XkbUseCoreKbd, &state) == Success ? state.group : 0;
        for (field = 0; field < 2 && layouts < (char *)names + count; field++)
            layouts += strlen(layouts) + 1;
        for (; group > 0 && strchr(layouts, ','); group--)
            layouts = strchr(layouts, ',') + 1;
        if (layouts < (char *)names + count && *layouts)
            snprintf(layout, sizeof layout, "%.*s", (int)strcspn(layouts, ","), layouts);
        XFree(names);
    }
    strcpy(klid, layout_id(layout));
    return 1;
}
