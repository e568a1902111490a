/* Stand-in for UltraVNC's settings program, uvnc_settings.exe, which the setup program starts from
   its own folder to make the encryption key; it finds the window as the foreground window of this
   process (the window takes the input focus when it opens). "Generate New Key" (or the key g) makes
   a new random key for the RC4 encryption plug-in, written as new_rc4.key beside the program, and
   writes that plug-in's name to ultravnc.ini beside it ([admin] DSMPlugin) through the kernel32
   stand-in (libwin32.so), which keeps the file's other entries. "OK" (or Return) or a close request
   ends it. */
#include <time.h>
#include "window.h"

#define PLUGIN "MSRC4Plugin_NoReg.dsm"
int WritePrivateProfileStringA(const char *section, const char *key, const char *value, const char *file);

static char folder[4096];

static void generate(window *v)
{
    unsigned char key[16];
    char path[4200];
    FILE *in = fopen("/dev/urandom", "rb"), *out;
    snprintf(path, sizeof path, "%s/new_rc4.key", folder);
    if (!in || fread(key, 1, sizeof key, in) != sizeof key || !(out = fopen(path, "wb"))) {
        window_line(v, 2, "The key could not be made: %s", path);
    } else {
        fwrite(key, 1, sizeof key, out);
        fclose(out);
        snprintf(path, sizeof path, "%s/ultravnc.ini", folder);
        WritePrivateProfileStringA("admin", "DSMPlugin", PLUGIN, path);
        time_t now = time(NULL);
        window_line(v, 2, "New key %02x%02x%02x%02x... written to new_rc4.key at %.8s.", key[0], key[1], key[2], key[3],
                    ctime(&now) + 11);
    }
    if (in) fclose(in);
    window_redraw(v);
}

static void ok(window *v) { v->done = 1; }

static const button buttons[] = { { "Generate New Key", 'g', generate }, { "OK", '\r', ok } };

int main(void)
{
    window v = { .buttons = buttons, .nbuttons = 2 };
    ssize_t n = readlink("/proc/self/exe", folder, sizeof folder - 1);
    folder[n > 0 ? n : 0] = 0;
    if (strrchr(folder, '/')) *strrchr(folder, '/') = 0;
    window_line(&v, 0, "Security - encryption plug-in: %s", PLUGIN);
    window_line(&v, 1, "Folder: %s", folder);
    window_line(&v, 2, "No new key yet.");
    window_open(&v, "UltraVNC Settings", "uvnc_settings", 300, 200, 420, 0);
    window_run(&v);
    return 0;
}
