/*
 * Stand-in for Windows' user32 SetWindowPos, built as libuser32.so beside the program with Xlib.
 * The program calls it to keep a window above the others (HWND_TOPMOST, -1) or to release that
 * (HWND_NOT_TOPMOST, -2), and to bring a window to the top of its siblings (HWND_TOP, 0, without
 * SWP_NOZORDER). Under Mono's X11 driver a form's handle is its client window, whose parent is
 * the form's own window (top-level, or an MDI child's): HWND_TOP raises that window; for the
 * other two a top-level window gets or loses the window manager's _NET_WM_STATE_ABOVE, or, with
 * no window manager, is raised, and an MDI child's handle changes nothing. Any other insert-after
 * value changes nothing. It reports success, as before.
 */
#include <X11/Xlib.h>
#include <X11/Xatom.h>

int SetWindowPos(int hwnd, int after, int x, int y, int cx, int cy, int flags)
{
    static Display *d;
    Window root, top, parent, *kids;
    unsigned int n;
    Atom state, above, type, atoms[64];
    int format, k, m = 0;
    unsigned long count = 0, rest;
    unsigned char *data = NULL;
    XWindowAttributes attr;
    (void)x; (void)y; (void)cx; (void)cy;
    if ((after != -1 && after != -2 && (after != 0 || (flags & 4))) || (!d && !(d = XOpenDisplay(NULL))))
        return 1;
    if (!XQueryTree(d, (Window)hwnd, &root, &top, &kids, &n))
        return 1;
    if (kids) XFree(kids);
    if (after == 0) {
        XRaiseWindow(d, top);
        XFlush(d);
        return 1;
    }
    if (!XQueryTree(d, top, &root, &parent, &kids, &n))
        return 1;
    if (kids) XFree(kids);
    /* A top-level window is the root's child, or carries WM_STATE once a window manager has it. */
    if (parent != root && (XGetWindowProperty(d, top, XInternAtom(d, "WM_STATE", False), 0, 0, False,
                               AnyPropertyType, &type, &format, &count, &rest, &data) != Success || type == None)) {
        if (data) XFree(data);
        return 1;
    }
    if (data) XFree(data), data = NULL;
    state = XInternAtom(d, "_NET_WM_STATE", False);
    above = XInternAtom(d, "_NET_WM_STATE_ABOVE", False);
    if (XGetSelectionOwner(d, XInternAtom(d, "WM_S0", False)) == None) {
        if (after == -1) XRaiseWindow(d, top);
    } else if (XGetWindowAttributes(d, top, &attr) && attr.map_state == IsViewable) {
        XEvent e = { 0 };
        e.xclient.type = ClientMessage;
        e.xclient.window = top;
        e.xclient.message_type = state;
        e.xclient.format = 32;
        e.xclient.data.l[0] = after == -1; /* 1 adds the state, 0 removes it */
        e.xclient.data.l[1] = above;
        e.xclient.data.l[3] = 1;
        XSendEvent(d, root, False, SubstructureRedirectMask | SubstructureNotifyMask, &e);
    } else {
        /* A window not yet shown carries its states in the property that the window manager
         * reads when it maps the window. */
        XGetWindowProperty(d, top, state, 0, 63, False, XA_ATOM, &type, &format, &count, &rest, &data);
        for (k = 0; k < (int)count; k++)
            if (((Atom *)data)[k] != above) atoms[m++] = ((Atom *)data)[k];
        if (data) XFree(data);
        if (after == -1) atoms[m++] = above;
        XChangeProperty(d, top, state, XA_ATOM, 32, PropModeReplace, (unsigned char *)atoms, m);
    }
    XFlush(d);
    return 1;
}
