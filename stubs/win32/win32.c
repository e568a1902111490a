/* Stand-in for the Windows DLLs that the suite declares and calls (kernel32, user32, mpr,
   dmm_volume, winmm), which cannot be had under Mono. Each assembly's .config maps those DLL names
   here with a dllmap; Mono looks up each entry point by its exact name.

   kernel32: GetPrivateProfileStringA, GetPrivateProfileIntA, WritePrivateProfileStringA - a real
     INI file reader and writer with the Windows rules (names without regard to case, defaults,
     NULL section or key lists names, NULL key deletes a section, NULL value deletes a key, all
     NULL flushes). A path's backslashes are read as slashes, and a name that does not exist
     as written is matched without regard to case, as MONO_IOMAP=all does for managed code.
     Sleep really sleeps.
   user32: SetForegroundWindow raises the window's top-level X window (libX11, loaded when first
     needed, on the display named by DISPLAY).
   mpr: WNetOpenEnum, WNetEnumResource, WNetCloseEnum - the network neighbourhood: the root holds
     one workgroup, WORKGROUP, which holds the computers listed in the text file that the
     environment variable SSM_NETWORK_HOSTS names (one name a line; blank lines and lines
     starting with ';' or '#' are skipped), each as a server "\\NAME" (a container with no shares
     known). Without that variable there is no network (ERROR_NO_NETWORK).
   dmm_volume: dmm_GetVolume, dmm_SetVolume, dmm_SetMute - a volume level (0 to 100, starting
     at 100) and a mute flag for each channel, kept in memory.
   winmm: mixerGetNumDevs, mixerGetDevCapsA, mixerGetLineInfoA - a mixer for each of the
     machine's capture devices (ALSA's /proc/asound/pcm, named as the audio stand-in names them),
     whose destination lines are that device's streams ("playback 1", "capture 1"). */

#define _GNU_SOURCE
#include <ctype.h>
#include <dirent.h>
#include <dlfcn.h>
#include <errno.h>
#include <pthread.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>
#include <time.h>
#include <unistd.h>

/* ---------- files ---------- */

/* The path with '/' for '\', each missing component matched without regard to case. */
static char *native_path(const char *win)
{
    size_t n = strlen(win);
    char *p = malloc(n + 1), *out = malloc(n + 3);
    for (size_t i = 0; i <= n; i++) p[i] = win[i] == '\\' ? '/' : win[i];
    if (access(p, F_OK) == 0) { free(out); return p; }
    strcpy(out, p[0] == '/' ? "/" : "");
    for (char *save, *part = strtok_r(p, "/", &save); part; part = strtok_r(NULL, "/", &save)) {
        size_t len = strlen(out);
        const char *name = part, *sep = len && out[len - 1] != '/' ? "/" : "";
        DIR *d = opendir(len ? out : ".");
        struct dirent *e;
        char try[4096];
        snprintf(try, sizeof try, "%s%s%s", out, sep, part);
        if (d && access(try, F_OK) != 0)
            while ((e = readdir(d)))
                if (strcasecmp(e->d_name, part) == 0) { name = e->d_name; break; }
        sprintf(out + len, "%s%s", sep, name);
        if (d) closedir(d);
    }
    free(p);
    return out;
}

static char *read_file(const char *path, size_t *len)
{
    FILE *f = fopen(path, "rb");
    if (!f) return NULL;
    fseek(f, 0, SEEK_END);
    long n = ftell(f);
    fseek(f, 0, SEEK_SET);
    char *text = malloc(n + 1);
    *len = fread(text, 1, n, f);
    text[*len] = 0;
    fclose(f);
    return text;
}

/* ---------- INI files ---------- */

typedef struct { const char *start; size_t len; } span;

static span trim(const char *s, size_t len)
{
    while (len && isspace((unsigned char)*s)) { s++; len--; }
    while (len && isspace((unsigned char)s[len - 1])) len--;
    span r = { s, len };
    return r;
}

static int same(span a, const char *b) { return strlen(b) == a.len && strncasecmp(a.start, b, a.len) == 0; }

/* One line of an INI file: a section header, a key (with or without '=') or neither. */
typedef struct { const char *line; size_t line_len; int is_section; span name, value; } ini_line;

static int next_line(const char **pos, const char *end, ini_line *l)
{
    if (*pos >= end) return 0;
    const char *s = *pos, *nl = memchr(s, '\n', end - s);
    size_t len = nl ? (size_t)(nl - s) : (size_t)(end - s);
    *pos = nl ? nl + 1 : end;
    l->line = s; l->line_len = *pos - s;
    span t = trim(s, len);
    l->is_section = 0;
    l->name.len = l->value.len = 0;
    if (t.len && t.start[0] == '[') {
        const char *close = memchr(t.start, ']', t.len);
        l->is_section = 1;
        l->name = trim(t.start + 1, (close ? close : t.start + t.len) - t.start - 1);
    } else if (t.len && t.start[0] != ';') {
        const char *eq = memchr(t.start, '=', t.len);
        l->name = trim(t.start, eq ? (size_t)(eq - t.start) : t.len);
        if (eq) l->value = trim(eq + 1, t.start + t.len - eq - 1);
    }
    return 1;
}

/* Copies a list of NUL-terminated names into buf, Windows style: ends with a second NUL;
   returns the count without the last NUL, or size - 2 when cut. */
typedef struct { char *buf; unsigned size, used; int cut; } name_list;

static void list_add(name_list *nl, span name)
{
    if (nl->cut || nl->size < 2) return;
    unsigned room = nl->size - 1 - nl->used;   /* keep one byte for the final NUL */
    if (name.len + 1 > room) {
        if (room > 0) { memcpy(nl->buf + nl->used, name.start, room - 1); nl->buf[nl->used + room - 1] = 0; }
        nl->used = nl->size - 1;
        nl->cut = 1;
        return;
    }
    memcpy(nl->buf + nl->used, name.start, name.len);
    nl->used += name.len;
    nl->buf[nl->used++] = 0;
}

static unsigned copy_string(char *buf, unsigned size, span s)
{
    if (!size) return 0;
    size_t n = s.len < size - 1 ? s.len : size - 1;
    memcpy(buf, s.start, n);
    buf[n] = 0;
    return (unsigned)n;
}

unsigned GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                                  char *buf, unsigned size, const char *file)
{
    size_t len = 0;
    char *path = file ? native_path(file) : NULL;
    char *text = path ? read_file(path, &len) : NULL;
    const char *pos = text, *end = text + len;
    ini_line l;
    int in_section = 0, found_section = 0;   /* only the first section of a name counts */
    unsigned result;
    free(path);

    if (!section || !key) {
        name_list nl = { buf, size, 0, 0 };
        while (text && next_line(&pos, end, &l)) {
            if (l.is_section) {
                in_section = section && !found_section && same(l.name, section);
                found_section |= in_section;
                if (!section) list_add(&nl, l.name);
            } else if (in_section && l.name.len) list_add(&nl, l.name);
        }
        if (size >= 2) buf[nl.used] = 0;
        else if (size == 1) buf[0] = 0;
        free(text);
        return size < 2 ? 0 : nl.cut ? size - 2 : nl.used;
    }
    while (text && next_line(&pos, end, &l)) {
        if (l.is_section) found_section |= in_section = !found_section && same(l.name, section);
        else if (in_section && same(l.name, key)) {
            span v = l.value;
            if (v.len >= 2 && (v.start[0] == '"' || v.start[0] == '\'') && v.start[v.len - 1] == v.start[0]) {
                v.start++;
                v.len -= 2;
            }
            result = copy_string(buf, size, v);
            free(text);
            return result;
        }
    }
    free(text);
    span d = { def ? def : "", def ? strlen(def) : 0 };
    while (d.len && isspace((unsigned char)d.start[d.len - 1])) d.len--;
    return copy_string(buf, size, d);
}

unsigned GetPrivateProfileIntA(const char *section, const char *key, int def, const char *file)
{
    char value[32];
    if (GetPrivateProfileStringA(section, key, "", value, sizeof value, file) == 0) return def;
    /* Decimal digits after an optional sign; the rest of the value is ignored. */
    return (unsigned)strtol(value, NULL, 10);
}

/* Puts "key=value" into out at offset at (after a line break, adding one if the line there has none). */
static void insert_entry(char *out, size_t *out_len, size_t at, const char *key, const char *value, const char *eol)
{
    char *entry;
    int n = asprintf(&entry, "%s%s=%s%s", at && out[at - 1] != '\n' ? eol : "", key, value, eol);
    memmove(out + at + n, out + at, *out_len - at);
    memcpy(out + at, entry, n);
    *out_len += n;
    free(entry);
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value, const char *file)
{
    if (!section) return 0;                 /* all NULL: flush; every write is already on disk */
    char *path = native_path(file);
    size_t len = 0;
    char *text = read_file(path, &len);
    const char *pos = text, *end = text + len;
    const char *eol = text && !strstr(text, "\r\n") && memchr(text, '\n', len) ? "\n" : "\r\n";
    ini_line l;
    int in_section = 0, found_section = 0, done = 0;
    size_t insert_at = 0;                   /* in out: after the section's last non-blank line */
    size_t out_len = 0;
    if (value) while (isspace((unsigned char)*value)) value++;
    char *out = malloc(len + strlen(section) + (key ? strlen(key) : 0) + (value ? strlen(value) : 0) + 16);

    while (text && next_line(&pos, end, &l)) {
        if (l.is_section) {
            if (in_section && !done && key && value) {           /* a new key at the section's end */
                insert_entry(out, &out_len, insert_at, key, value, eol);
                done = 1;
            }
            in_section = !found_section && same(l.name, section);
            found_section |= in_section;
            if (in_section && !key) continue;                   /* the section is deleted */
        } else if (in_section) {
            if (!key) continue;
            if (!done && same(l.name, key)) {
                done = 1;
                if (!value) continue;                            /* the key is deleted */
                size_t keep = l.name.start + l.name.len - l.line;
                memcpy(out + out_len, l.line, keep);
                out_len += keep;
                out_len += sprintf(out + out_len, "=%s%s", value, eol);
                continue;
            }
            if (!trim(l.line, l.line_len).len) { memcpy(out + out_len, l.line, l.line_len); out_len += l.line_len; continue; }
        }
        memcpy(out + out_len, l.line, l.line_len);
        out_len += l.line_len;
        insert_at = out_len;
    }
    if (key && value && !done) {
        if (in_section) insert_entry(out, &out_len, insert_at, key, value, eol);
        else {
            if (out_len && out[out_len - 1] != '\n') out_len += sprintf(out + out_len, "%s", eol);
            if (out_len) out_len += sprintf(out + out_len, "%s", eol);
            out_len += sprintf(out + out_len, "[%s]%s%s=%s%s", section, eol, key, value, eol);
        }
    }
    int ok = 1;
    if (text || (key && value)) {
        FILE *f = fopen(path, "wb");
        ok = f && fwrite(out, 1, out_len, f) == out_len;
        if (f && fclose(f) != 0) ok = 0;
    }
    free(out); free(text); free(path);
    return ok;
}

/* ---------- Sleep ---------- */

void Sleep(unsigned ms)
{
    struct timespec t = { ms / 1000, (long)(ms % 1000) * 1000000L };
    while (nanosleep(&t, &t) != 0 && errno == EINTR) {}
}

/* ---------- SetForegroundWindow ---------- */

typedef int (*x_handler)(void *, void *);
static void *x_lib, *x_display;
static int x_failed;
static int x_on_error(void *dpy, void *ev) { (void)dpy; (void)ev; x_failed = 1; return 0; }
static pthread_mutex_t x_lock = PTHREAD_MUTEX_INITIALIZER;

int SetForegroundWindow(void *hwnd)
{
    pthread_mutex_lock(&x_lock);
    if (!x_lib) x_lib = dlopen("libX11.so.6", RTLD_NOW);
    if (x_lib && !x_display) x_display = ((void *(*)(const char *))dlsym(x_lib, "XOpenDisplay"))(NULL);
    if (x_display) {
        int (*query)(void *, unsigned long, unsigned long *, unsigned long *, unsigned long **, unsigned *) = dlsym(x_lib, "XQueryTree");
        x_handler (*set_handler)(x_handler) = dlsym(x_lib, "XSetErrorHandler");
        x_handler previous = set_handler(x_on_error);
        unsigned long w = (unsigned long)hwnd, root, parent, *children;
        unsigned n;
        x_failed = 0;
        /* The top-level window is the ancestor whose parent is the root. */
        while (query(x_display, w, &root, &parent, &children, &n)) {
            if (children) ((int (*)(void *))dlsym(x_lib, "XFree"))(children);
            if (parent == root || !parent) break;
            w = parent;
        }
        ((int (*)(void *, unsigned long))dlsym(x_lib, "XRaiseWindow"))(x_display, w);
        ((int (*)(void *, int))dlsym(x_lib, "XSync"))(x_display, 0);
        set_handler(previous);
    }
    pthread_mutex_unlock(&x_lock);
    return 1;
}

/* ---------- mpr: the network neighbourhood ---------- */

typedef struct {
    unsigned dwScope, dwType, dwDisplayType, dwUsage;
    char *lpLocalName, *lpRemoteName, *lpComment, *lpProvider;
} NETRESOURCEA;

#define RESOURCE_GLOBALNET 2
#define RESOURCEDISPLAYTYPE_DOMAIN 1
#define RESOURCEDISPLAYTYPE_SERVER 2
#define RESOURCEUSAGE_CONTAINER 2
#define ERROR_BAD_NET_NAME 67
#define ERROR_MORE_DATA 234
#define ERROR_NO_MORE_ITEMS 259
#define ERROR_NO_NETWORK 1222
#define WORKGROUP "WORKGROUP"
#define PROVIDER "SSM_NETWORK_HOSTS"

typedef struct { char **names; unsigned count, next, display_type; } net_enum;

static void add_name(net_enum *e, const char *name, size_t len)
{
    e->names = realloc(e->names, (e->count + 1) * sizeof *e->names);
    e->names[e->count++] = strndup(name, len);
}

int WNetOpenEnum(unsigned scope, unsigned type, unsigned usage, NETRESOURCEA *from, void **handle)
{
    (void)type;
    const char *hosts = getenv("SSM_NETWORK_HOSTS");
    if (!hosts) return ERROR_NO_NETWORK;
    const char *container = from ? from->lpRemoteName : NULL;
    net_enum *e = calloc(1, sizeof *e);
    if (scope != RESOURCE_GLOBALNET || (usage && !(usage & RESOURCEUSAGE_CONTAINER))) {
        /* no connections or remembered connections, and no shares: nothing to list */
    } else if (!container) {
        e->display_type = RESOURCEDISPLAYTYPE_DOMAIN;
        add_name(e, WORKGROUP, strlen(WORKGROUP));
    } else if (strcasecmp(container, WORKGROUP) == 0) {
        size_t len = 0;
        char *path = native_path(hosts), *text = read_file(path, &len);
        const char *pos = text, *end = text + len;
        ini_line l;
        e->display_type = RESOURCEDISPLAYTYPE_SERVER;
        while (text && next_line(&pos, end, &l)) {
            span name = trim(l.line, l.line_len);
            if (!name.len || name.start[0] == ';' || name.start[0] == '#') continue;
            char server[260];
            snprintf(server, sizeof server, "\\\\%.*s", (int)name.len, name.start);
            add_name(e, server, strlen(server));
        }
        free(text); free(path);
    } else if (strncmp(container, "\\\\", 2) != 0) {
        free(e);
        return ERROR_BAD_NET_NAME;
    }
    *handle = e;
    return 0;
}

int WNetEnumResource(void *handle, unsigned *count, void *buffer, unsigned *size)
{
    net_enum *e = handle;
    unsigned wanted = *count, written = 0;
    char *strings = (char *)buffer + *size;  /* names are packed from the end of the buffer */
    if (e->next >= e->count) { *count = 0; return ERROR_NO_MORE_ITEMS; }
    while (e->next < e->count && written < wanted) {
        const char *name = e->names[e->next];
        size_t need = strlen(name) + 1 + strlen(PROVIDER) + 1;
        char *entries_end = (char *)buffer + (written + 1) * sizeof(NETRESOURCEA);
        if (entries_end + need > strings) {
            if (written == 0) { *size = sizeof(NETRESOURCEA) + need; return ERROR_MORE_DATA; }
            break;
        }
        NETRESOURCEA *r = (NETRESOURCEA *)buffer + written;
        memset(r, 0, sizeof *r);
        r->dwScope = RESOURCE_GLOBALNET;
        r->dwDisplayType = e->display_type;
        r->dwUsage = RESOURCEUSAGE_CONTAINER;
        strings -= strlen(PROVIDER) + 1;
        r->lpProvider = strcpy(strings, PROVIDER);
        strings -= strlen(name) + 1;
        r->lpRemoteName = strcpy(strings, name);
        written++;
        e->next++;
    }
    *count = written;
    return 0;
}

int WNetCloseEnum(void *handle)
{
    net_enum *e = handle;
    for (unsigned i = 0; i < e->count; i++) free(e->names[i]);
    free(e->names);
    free(e);
    return 0;
}

/* ---------- dmm_volume ---------- */

static int volume[8] = { 100, 100, 100, 100, 100, 100, 100, 100 }, muted[8];

int dmm_GetVolume(int channel) { return volume[channel & 7]; }
int dmm_SetVolume(int channel, int value) { volume[channel & 7] = value; return 1; }
int dmm_SetMute(int channel, int value) { muted[channel & 7] = value != 0; return 1; }

/* ---------- winmm ---------- */

typedef struct { short wMid, wPid; int vDriverVersion; char szPname[32]; int fdwSupport, cDestinations; } MIXERCAPSA;
typedef struct {
    int cbStruct, dwDestination, dwSource, dwLineID, fdwLine; uintptr_t dwUser;
    int dwComponentType, cChannels, cConnections, cControls; char szShortName[16], szName[64];
    int dwType, dwDeviceID; short wMid, wPid; int vDriverVersion; char szPname[32];
} MIXERLINEA;

/* Line n (0-based) of /proc/asound/pcm that has a capture stream, split on " : "; 0 if none. */
static int capture_device(int n, char fields[8][64])
{
    char line[512];
    int found = -1, count = 0;
    FILE *f = fopen("/proc/asound/pcm", "r");
    if (!f) return 0;
    while (found < n && fgets(line, sizeof line, f)) {
        line[strcspn(line, "\n")] = 0;
        if (!strstr(line, ": capture")) continue;
        found++;
        if (found < n) continue;
        count = 0;
        for (char *p = line, *q; p && count < 8; p = q ? q + 3 : NULL, count++) {
            q = strstr(p, " : ");
            span t = trim(p, q ? (size_t)(q - p) : strlen(p));
            snprintf(fields[count], 64, "%.*s", (int)t.len, t.start);
        }
    }
    fclose(f);
    return found == n ? count : 0;
}

unsigned mixerGetNumDevs(void)
{
    char fields[8][64];
    unsigned n = 0;
    while (capture_device(n, fields)) n++;
    return n;
}

int mixerGetDevCapsA(unsigned id, MIXERCAPSA *caps, unsigned size)
{
    char fields[8][64];
    int count = capture_device(id, fields);
    if (!count || size < sizeof *caps) return 2; /* MMSYSERR_BADDEVICEID */
    memset(caps, 0, sizeof *caps);
    snprintf(caps->szPname, sizeof caps->szPname, "%.31s", fields[count > 1 ? 1 : 0]);
    caps->cDestinations = count > 2 ? count - 2 : 0;
    return 0;
}

int mixerGetLineInfoA(void *mixer, MIXERLINEA *line, unsigned flags)
{
    char fields[8][64];
    int count = capture_device((int)(intptr_t)mixer, fields);
    (void)flags;
    if (!count) return 2;
    if (line->dwDestination < 0 || line->dwDestination >= count - 2) return 1025; /* MIXERR_INVALLINE */
    snprintf(line->szName, sizeof line->szName, "%s", fields[2 + line->dwDestination]);
    snprintf(line->szShortName, sizeof line->szShortName, "%.15s", fields[2 + line->dwDestination]);
    snprintf(line->szPname, sizeof line->szPname, "%.31s", fields[1]);
    return 0;
}
