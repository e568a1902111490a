/* The small X window of the window stand-ins in this folder (vncviewer, uvnc_settings, rundll32),
   drawn with plain Xlib: a top-level window with a title, lines of text and a row of buttons.
   A button is pressed with the mouse or with its key; a close request (WM_DELETE_WINDOW, a close
   from the title bar on Windows) ends the loop. The window carries its title (WM_NAME and
   _NET_WM_NAME), WM_CLASS and its process (_NET_WM_PID), by which others find it. */
#include <X11/Xatom.h>
#include <X11/Xlib.h>
#include <X11/Xutil.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

enum { MAX_LINES = 8, MARGIN = 10, LINE_H = 16, BUTTON_W = 140, BUTTON_H = 24 };

typedef struct window window;
typedef struct { const char *label; char key; void (*press)(window *); } button;

struct window {
    Display *d;
    Window w;
    GC gc;
    Atom protocols, close;
    char lines[MAX_LINES][256];
    int nlines, done;
    const button *buttons;
    int nbuttons;
};

/* Sets text line i (drawn at the next exposure; window_redraw asks for one). */
static inline void window_line(window *v, int i, const char *format, ...)
{
    va_list a;
    va_start(a, format);
    vsnprintf(v->lines[i], sizeof v->lines[i], format, a);
    va_end(a);
    if (i >= v->nlines) v->nlines = i + 1;
}

static inline void window_redraw(window *v)
{
    XClearArea(v->d, v->w, 0, 0, 0, 0, True);
    XFlush(v->d);
}

/* Opens the window at (x, y), at least width x height, with the lines set so far, and gives it the
   input focus once it is on the screen, as a program started in front has it on Windows (there is
   no window manager here). Exits when there is no X display. */
static void window_open(window *v, const char *title, const char *class_name, int x, int y, int width, int height)
{
    if (!(v->d = XOpenDisplay(NULL))) { fprintf(stderr, "%s: no X display\n", class_name); exit(1); }
    int s = DefaultScreen(v->d), w = 0;
    for (int i = 0; i < v->nlines; i++)
        if ((int)strlen(v->lines[i]) * 6 > w) w = strlen(v->lines[i]) * 6;
    if (w + 2 * MARGIN > width) width = w + 2 * MARGIN;
    if (v->nbuttons * (BUTTON_W + MARGIN) + MARGIN > width) width = v->nbuttons * (BUTTON_W + MARGIN) + MARGIN;
    w = 2 * MARGIN + v->nlines * LINE_H + (v->nbuttons ? BUTTON_H + MARGIN : 0);
    if (w > height) height = w;
    v->w = XCreateSimpleWindow(v->d, RootWindow(v->d, s), x, y, width, height, 0,
                               BlackPixel(v->d, s), WhitePixel(v->d, s));
    v->gc = XCreateGC(v->d, v->w, 0, NULL);
    XStoreName(v->d, v->w, title);
    XChangeProperty(v->d, v->w, XInternAtom(v->d, "_NET_WM_NAME", False), XInternAtom(v->d, "UTF8_STRING", False),
                    8, PropModeReplace, (const unsigned char *)title, strlen(title));
    XClassHint hint = { (char *)class_name, (char *)class_name };
    XSetClassHint(v->d, v->w, &hint);
    long pid = getpid();
    XChangeProperty(v->d, v->w, XInternAtom(v->d, "_NET_WM_PID", False), XA_CARDINAL, 32, PropModeReplace,
                    (const unsigned char *)&pid, 1);
    v->protocols = XInternAtom(v->d, "WM_PROTOCOLS", False);
    v->close = XInternAtom(v->d, "WM_DELETE_WINDOW", False);
    XSetWMProtocols(v->d, v->w, &v->close, 1);
    XSelectInput(v->d, v->w, ExposureMask | KeyPressMask | ButtonPressMask | StructureNotifyMask);
    XMapRaised(v->d, v->w);
    XEvent e;
    do XWindowEvent(v->d, v->w, StructureNotifyMask, &e); while (e.type != MapNotify);
    XSetInputFocus(v->d, v->w, RevertToPointerRoot, CurrentTime);
    XFlush(v->d);
}

static int button_x(int i) { return MARGIN + i * (BUTTON_W + MARGIN); }

/* Draws and answers the window until a close request or a press sets done. */
static void window_run(window *v)
{
    XWindowAttributes a;
    XEvent e;
    while (!v->done) {
        XNextEvent(v->d, &e);
        XGetWindowAttributes(v->d, v->w, &a);
        int top = a.height - MARGIN - BUTTON_H;
        if (e.type == Expose && e.xexpose.count == 0) {
            for (int i = 0; i < v->nlines; i++)
                XDrawString(v->d, v->w, v->gc, MARGIN, MARGIN + (i + 1) * LINE_H - 4, v->lines[i], strlen(v->lines[i]));
            for (int i = 0; i < v->nbuttons; i++) {
                XDrawRectangle(v->d, v->w, v->gc, button_x(i), top, BUTTON_W, BUTTON_H);
                XDrawString(v->d, v->w, v->gc, button_x(i) + 8, top + 16, v->buttons[i].label, strlen(v->buttons[i].label));
            }
        } else if (e.type == ClientMessage && e.xclient.message_type == v->protocols && (Atom)e.xclient.data.l[0] == v->close) {
            v->done = 1;
        } else if (e.type == ButtonPress || e.type == KeyPress) {
            char key = 0;
            if (e.type == KeyPress) XLookupString(&e.xkey, &key, 1, NULL, NULL);
            for (int i = 0; i < v->nbuttons; i++)
                if (e.type == KeyPress ? key == v->buttons[i].key
                                       : e.xbutton.x >= button_x(i) && e.xbutton.x < button_x(i) + BUTTON_W && e.xbutton.y >= top && e.xbutton.y < top + BUTTON_H)
                    v->buttons[i].press(v);
        }
    }
    XCloseDisplay(v->d);
}
