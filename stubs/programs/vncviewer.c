/* Stand-in for the remote viewer, vncviewer.exe, which the control centre starts as
   "vncviewer.exe <computer> -password <pw> -dsmplugin <plug-in> ...". It connects over TCP to the
   viewer's port, 5900, of the computer named by its first argument. When the computer answers it
   shows a window whose title holds the computer name (the remote screen itself is not drawn) and
   keeps the connection until the window is asked to close. When it does not, it shows an error
   window of its own whose title does not hold the name, until that is closed or its OK pressed. */
#include <netdb.h>
#include <arpa/inet.h>
#include <errno.h>
#include <sys/socket.h>
#include <sys/time.h>
#include "window.h"

static void ok(window *v) { v->done = 1; }
static const button error_buttons[] = { { "OK", '\r', ok } };

/* A connected socket to name:5900 (its address in addr), or -1 with the reason in why. */
static int connect_to(const char *name, char *addr, size_t addr_size, const char **why)
{
    struct addrinfo hints = { .ai_socktype = SOCK_STREAM }, *list, *a;
    int rc = getaddrinfo(name, "5900", &hints, &list), s = -1;
    if (rc != 0) { *why = gai_strerror(rc); return -1; }
    for (a = list; a && s < 0; a = a->ai_next) {
        struct timeval wait = { 5, 0 };
        if ((s = socket(a->ai_family, a->ai_socktype, a->ai_protocol)) < 0) { *why = strerror(errno); continue; }
        setsockopt(s, SOL_SOCKET, SO_SNDTIMEO, &wait, sizeof wait);
        if (connect(s, a->ai_addr, a->ai_addrlen) != 0) {
            *why = strerror(errno == EINPROGRESS ? ETIMEDOUT : errno);
            close(s);
            s = -1;
        } else {
            void *ip = a->ai_family == AF_INET6 ? (void *)&((struct sockaddr_in6 *)a->ai_addr)->sin6_addr
                                                : (void *)&((struct sockaddr_in *)a->ai_addr)->sin_addr;
            inet_ntop(a->ai_family, ip, addr, addr_size);
        }
    }
    freeaddrinfo(list);
    return s;
}

int main(int argc, char **argv)
{
    window v = { 0 };
    char addr[64] = "", title[300];
    const char *why = "", *plugin = "none";
    if (argc < 2) { fprintf(stderr, "usage: vncviewer <computer> [-dsmplugin <plug-in>] ...\n"); return 1; }
    for (int i = 2; i + 1 < argc; i++)
        if (strcmp(argv[i], "-dsmplugin") == 0) plugin = argv[i + 1];
    int s = connect_to(argv[1], addr, sizeof addr, &why);
    if (s >= 0) {
        snprintf(title, sizeof title, "%s ( %s:5900 )", argv[1], addr);
        window_line(&v, 0, "Connected to %s (%s), port 5900.", argv[1], addr);
        window_line(&v, 1, "Encryption plug-in: %s", plugin);
        window_open(&v, title, "vncviewer", 120, 80, 640, 480);
    } else {
        window_line(&v, 0, "Failed to connect to %s, port 5900:", argv[1]);
        window_line(&v, 1, "%s", why);
        v.buttons = error_buttons;
        v.nbuttons = 1;
        window_open(&v, "Viewer error", "vncviewer", 200, 200, 300, 0);
    }
    window_run(&v);
    if (s >= 0) close(s);
    return s >= 0 ? 0 : 1;
}
