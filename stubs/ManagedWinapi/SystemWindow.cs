// Stand-in for the ManagedWinapi library's SystemWindow and POINT (the library cannot be had here),
// backed by the X server's real top-level windows through libX11 (the DISPLAY of the process):
// titles, class names, owning processes, positions, stacking order, the focused window and a
// close request. Only the members that the suite's code calls.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Runtime.InteropServices;
using System.Text;

namespace ManagedWinapi.Windows
{
    /// <summary>A point, convertible to the System.Drawing point and size that callers assign it to.</summary>
    public struct POINT
    {
        public int X;
        public int Y;

        public POINT(int x, int y) { X = x; Y = y; }

        public static implicit operator System.Drawing.Point(POINT p) { return new System.Drawing.Point(p.X, p.Y); }
        public static implicit operator System.Drawing.Size(POINT p) { return new System.Drawing.Size(p.X, p.Y); }
        public static implicit operator POINT(System.Drawing.Point p) { return new POINT(p.X, p.Y); }
    }

    /// <summary>A top-level window of the X server (the client window, below any window-manager frame).</summary>
    public class SystemWindow
    {
        readonly IntPtr _id;

        public SystemWindow(IntPtr HWnd) { _id = HWnd; }

        public IntPtr HWnd { get { return _id; } }

        /// <summary>The top-level windows, bottom to top of the stacking order.</summary>
        public static SystemWindow[] AllToplevelWindows
        {
            get
            {
                return X.Run(() =>
                {
                    var list = new List<SystemWindow>();
                    foreach (IntPtr frame in X.Children(X.Root))
                        list.Add(new SystemWindow(X.ClientOf(frame)));
                    return list.ToArray();
                }, false);
            }
        }

        /// <summary>The active window (_NET_ACTIVE_WINDOW, or the top-level window holding the input focus).</summary>
        public static SystemWindow ForegroundWindow
        {
            get
            {
                return X.Run(() =>
                {
                    IntPtr w = X.CardinalProperty(X.Root, "_NET_ACTIVE_WINDOW");
                    if (w == IntPtr.Zero)
                    {
                        int revert;
                        X.XGetInputFocus(X.Display, out w, out revert);
                        if (w == IntPtr.Zero) return null; // None
                        if (w == (IntPtr)1) // PointerRoot: the keys go to the window under the pointer
                        {
                            IntPtr root, child; int rx, ry, wx, wy; uint keys;
                            X.XQueryPointer(X.Display, X.Root, out root, out child, out rx, out ry, out wx, out wy, out keys);
                            if (child == IntPtr.Zero) return null;
                            w = child;
                        }
                        w = X.ClientOf(X.FrameOf(w));
                    }
                    return new SystemWindow(w);
                }, false);
            }
        }

        /// <summary>_NET_WM_NAME, else WM_NAME; "" for a window without one or no longer there.</summary>
        public string Title
        {
            get
            {
                return X.Run(() =>
                {
                    string t = X.TextProperty(_id, "_NET_WM_NAME", Encoding.UTF8);
                    return t ?? X.TextProperty(_id, "WM_NAME", Encoding.GetEncoding(28591)) ?? "";
                }, false) ?? "";
            }
        }

        /// <summary>The class part of WM_CLASS; throws when the window no longer exists.</summary>
        public string ClassName
        {
            get
            {
                return X.Run(() =>
                {
                    string c = X.TextProperty(_id, "WM_CLASS", Encoding.GetEncoding(28591));
                    if (c == null) return "";
                    string[] parts = c.Split('\0');
                    return parts.Length > 1 ? parts[1] : parts[0];
                }, true);
            }
        }

        /// <summary>The process named by _NET_WM_PID, else the X server's (X-Resource) record of the
        /// window's client; Nothing when neither knows it.</summary>
        public Process Process
        {
            get
            {
                long pid = (long)X.Run(() => X.CardinalProperty(_id, "_NET_WM_PID"), true);
                if (pid == 0) pid = X.Run(() => X.ClientPid(_id), true);
                return pid <= 0 ? null : Process.GetProcessById((int)pid);
            }
        }

        /// <summary>The top-left corner on the screen.</summary>
        public System.Drawing.Point Location
        {
            get
            {
                return X.Run(() =>
                {
                    int x, y; IntPtr child;
                    X.XTranslateCoordinates(X.Display, X.FrameOf(_id), X.Root, 0, 0, out x, out y, out child);
                    return new System.Drawing.Point(x, y);
                }, true);
            }
            set
            {
                X.Run(() => X.XMoveWindow(X.Display, _id, value.X, value.Y), true);
            }
        }

        /// <summary>_NET_WM_STATE_ABOVE; setting it asks the window manager, and raises the window.</summary>
        public bool TopMost
        {
            get
            {
                return X.Run(() => Array.IndexOf(X.CardinalsProperty(_id, "_NET_WM_STATE"), X.Atom("_NET_WM_STATE_ABOVE")) >= 0, true);
            }
            set
            {
                X.Run(() =>
                {
                    X.SendClientMessage(X.Root, _id, "_NET_WM_STATE", (IntPtr)(value ? 1 : 0), X.Atom("_NET_WM_STATE_ABOVE"), IntPtr.Zero, (IntPtr)1);
                    if (value) X.XRaiseWindow(X.Display, X.FrameOf(_id));
                    return 0;
                }, true);
            }
        }

        /// <summary>The next top-level window above this one in the stacking order; Nothing at the top.</summary>
        public SystemWindow WindowAbove
        {
            get
            {
                return X.Run(() =>
                {
                    IntPtr[] frames = X.Children(X.Root);
                    int i = Array.IndexOf(frames, X.FrameOf(_id));
                    return i >= 0 && i + 1 < frames.Length ? new SystemWindow(X.ClientOf(frames[i + 1])) : null;
                }, true);
            }
        }

        /// <summary>Asks the window to close (WM_DELETE_WINDOW), as a close from its title bar.</summary>
        public void SendClose()
        {
            X.Run(() =>
            {
                X.SendClientMessage(_id, _id, "WM_PROTOCOLS", X.Atom("WM_DELETE_WINDOW"), IntPtr.Zero, IntPtr.Zero, IntPtr.Zero);
                return 0;
            }, true);
        }

        public override bool Equals(object obj) { var o = obj as SystemWindow; return !ReferenceEquals(o, null) && o._id == _id; }
        public override int GetHashCode() { return _id.GetHashCode(); }
        public static bool operator ==(SystemWindow a, SystemWindow b)
        { return ReferenceEquals(a, null) ? ReferenceEquals(b, null) : a.Equals(b); }
        public static bool operator !=(SystemWindow a, SystemWindow b) { return !(a == b); }
    }

    /// <summary>One connection to the X server of DISPLAY, used under a lock.</summary>
    static class X
    {
        const string Lib = "libX11.so.6";
        [DllImport(Lib)] static extern IntPtr XOpenDisplay(string name);
        [DllImport(Lib)] static extern IntPtr XDefaultRootWindow(IntPtr dpy);
        [DllImport(Lib)] static extern IntPtr XInternAtom(IntPtr dpy, string name, bool onlyIfExists);
        [DllImport(Lib)] static extern int XQueryTree(IntPtr dpy, IntPtr w, out IntPtr root, out IntPtr parent, out IntPtr children, out int n);
        [DllImport(Lib)] static extern int XGetWindowProperty(IntPtr dpy, IntPtr w, IntPtr prop, IntPtr offset, IntPtr length, bool delete,
            IntPtr reqType, out IntPtr actualType, out int format, out IntPtr nitems, out IntPtr bytesAfter, out IntPtr data);
        [DllImport(Lib)] static extern int XFree(IntPtr data);
        [DllImport(Lib)] static extern int XSync(IntPtr dpy, bool discard);
        [DllImport(Lib)] static extern int XSendEvent(IntPtr dpy, IntPtr w, bool propagate, IntPtr mask, IntPtr[] ev);
        [DllImport(Lib)] static extern IntPtr XSetErrorHandler(ErrorHandler handler);
        [DllImport(Lib, EntryPoint = "XSetErrorHandler")] static extern IntPtr XRestoreErrorHandler(IntPtr handler);
        [DllImport(Lib)] internal static extern int XGetInputFocus(IntPtr dpy, out IntPtr focus, out int revertTo);
        [DllImport(Lib)] internal static extern bool XTranslateCoordinates(IntPtr dpy, IntPtr src, IntPtr dest, int x, int y, out int dx, out int dy, out IntPtr child);
        [DllImport(Lib)] internal static extern int XMoveWindow(IntPtr dpy, IntPtr w, int x, int y);
        [DllImport(Lib)] internal static extern int XRaiseWindow(IntPtr dpy, IntPtr w);

        [DllImport(Lib)] internal static extern bool XQueryPointer(IntPtr dpy, IntPtr w, out IntPtr root, out IntPtr child, out int rootX, out int rootY, out int winX, out int winY, out uint mask);
        [DllImport("libXRes.so.1")] static extern int XResQueryClientIds(IntPtr dpy, IntPtr numSpecs, IntPtr[] specs, out IntPtr numIds, out IntPtr ids);
        [DllImport("libXRes.so.1")] static extern int XResGetClientPid(IntPtr idValue);
        [DllImport("libXRes.so.1")] static extern void XResClientIdsDestroy(IntPtr numIds, IntPtr ids);

        /// <summary>The pid of the X client that made window w (X-Resource extension), or -1.</summary>
        internal static long ClientPid(IntPtr w)
        {
            // XResClientIdSpec { XID client; unsigned int mask = XRES_CLIENT_ID_PID_MASK }
            IntPtr numIds, ids;
            try
            {
                if (XResQueryClientIds(Display, (IntPtr)1, new[] { w, (IntPtr)2 }, out numIds, out ids) != 0) return -1;
            }
            catch (DllNotFoundException) { return -1; }
            long pid = -1;
            // XResClientIdValue { XResClientIdSpec spec; long length; void *value; }
            int size = 4 * IntPtr.Size;
            for (long i = 0; i < (long)numIds && pid < 0; i++)
                pid = XResGetClientPid(new IntPtr((long)ids + i * size));
            XResClientIdsDestroy(numIds, ids);
            return pid;
        }

        delegate int ErrorHandler(IntPtr dpy, IntPtr errorEvent);
        static readonly ErrorHandler OnError = (dpy, ev) =>
        {
            if (dpy == display) { failed = true; return 0; }
            return previous == IntPtr.Zero ? 0 : Marshal.GetDelegateForFunctionPointer<ErrorHandler>(previous)(dpy, ev);
        };
        static readonly object gate = new object();
        static IntPtr display, previous;
        static bool failed;

        internal static IntPtr Display
        {
            get
            {
                if (display == IntPtr.Zero) display = XOpenDisplay(null);
                if (display == IntPtr.Zero) throw new InvalidOperationException("No X display (DISPLAY).");
                return display;
            }
        }
        internal static IntPtr Root { get { return XDefaultRootWindow(Display); } }
        internal static IntPtr Atom(string name) { return XInternAtom(Display, name, false); }

        /// <summary>Runs X calls under the lock; an X error (a window gone) throws when strict, else gives default.</summary>
        internal static T Run<T>(Func<T> calls, bool strict)
        {
            lock (gate)
            {
                IntPtr dpy = Display;
                failed = false;
                previous = XSetErrorHandler(OnError);
                T result;
                try { result = calls(); XSync(dpy, false); }
                finally { XRestoreErrorHandler(previous); }
                if (failed && strict) throw new InvalidOperationException("The window no longer exists.");
                return failed ? default(T) : result;
            }
        }

        internal static IntPtr[] Children(IntPtr w)
        {
            IntPtr root, parent, children; int n;
            if (XQueryTree(Display, w, out root, out parent, out children, out n) == 0) return new IntPtr[0];
            var result = new IntPtr[n];
            if (n > 0) Marshal.Copy(children, result, 0, n);
            if (children != IntPtr.Zero) XFree(children);
            return result;
        }

        /// <summary>The ancestor of w that is a child of the root (a window-manager frame, or w itself).</summary>
        internal static IntPtr FrameOf(IntPtr w)
        {
            IntPtr root, parent, children; int n;
            while (XQueryTree(Display, w, out root, out parent, out children, out n) != 0)
            {
                if (children != IntPtr.Zero) XFree(children);
                if (parent == root || parent == IntPtr.Zero) break;
                w = parent;
            }
            return w;
        }

        /// <summary>The window in a frame that carries WM_STATE (the application's own), else the frame.</summary>
        internal static IntPtr ClientOf(IntPtr frame)
        {
            IntPtr found = FindWmState(frame, 3);
            return found == IntPtr.Zero ? frame : found;
        }

        static IntPtr FindWmState(IntPtr w, int depth)
        {
            if (Raw(w, Atom("WM_STATE"), out int _, out IntPtr _) != null) return w;
            if (depth == 0) return IntPtr.Zero;
            foreach (IntPtr c in Children(w))
            {
                IntPtr found = FindWmState(c, depth - 1);
                if (found != IntPtr.Zero) return found;
            }
            return IntPtr.Zero;
        }

        /// <summary>A property's bytes (null when absent); format 32 items come as C longs.</summary>
        static byte[] Raw(IntPtr w, IntPtr prop, out int format, out IntPtr nitems)
        {
            IntPtr type, after, data;
            nitems = IntPtr.Zero; format = 0;
            if (XGetWindowProperty(Display, w, prop, IntPtr.Zero, (IntPtr)65536, false, IntPtr.Zero,
                    out type, out format, out nitems, out after, out data) != 0 || type == IntPtr.Zero)
            {
                if (data != IntPtr.Zero) XFree(data);
                return null;
            }
            int size = format == 32 ? IntPtr.Size : format / 8;
            var bytes = new byte[(long)nitems * size];
            if (bytes.Length > 0) Marshal.Copy(data, bytes, 0, bytes.Length);
            XFree(data);
            return bytes;
        }

        internal static string TextProperty(IntPtr w, string name, Encoding encoding)
        {
            byte[] b = Raw(w, Atom(name), out int format, out IntPtr _);
            return b == null || format != 8 ? null : encoding.GetString(b).TrimEnd('\0');
        }

        internal static IntPtr[] CardinalsProperty(IntPtr w, string name)
        {
            byte[] b = Raw(w, Atom(name), out int format, out IntPtr n);
            if (b == null || format != 32) return new IntPtr[0];
            var result = new IntPtr[(long)n];
            for (int i = 0; i < result.Length; i++)
                result[i] = IntPtr.Size == 8 ? (IntPtr)BitConverter.ToInt64(b, i * 8) : (IntPtr)BitConverter.ToInt32(b, i * 4);
            return result;
        }

        internal static IntPtr CardinalProperty(IntPtr w, string name)
        {
            IntPtr[] v = CardinalsProperty(w, name);
            return v.Length > 0 ? v[0] : IntPtr.Zero;
        }

        /// <summary>Sends a 32-bit ClientMessage about window 'about' to 'to' (the root: to the window manager).</summary>
        internal static void SendClientMessage(IntPtr to, IntPtr about, string type, IntPtr l0, IntPtr l1, IntPtr l2, IntPtr l3)
        {
            // XClientMessageEvent laid out as the longs of an XEvent: type, serial, send_event,
            // display, window, message_type, format, data.l[5].
            var ev = new IntPtr[24];
            ev[0] = (IntPtr)33; // ClientMessage
            ev[2] = (IntPtr)1;
            ev[3] = Display;
            ev[4] = about;
            ev[5] = Atom(type);
            ev[6] = (IntPtr)32;
            ev[7] = l0; ev[8] = l1; ev[9] = l2; ev[10] = l3;
            // To the root: SubstructureRedirect|SubstructureNotify, as EWMH asks; to a client: no mask.
            IntPtr mask = to == Root ? (IntPtr)((1 << 20) | (1 << 19)) : IntPtr.Zero;
            XSendEvent(Display, to, false, mask, ev);
        }
    }
}
