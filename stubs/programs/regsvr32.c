/* Stand-in for Windows' regsvr32.exe, which the setup program starts as
   regsvr32.exe /i":<licence>" "<folder>\VCProX.ocx" /s to register the audio component. There is
   no COM registry here (the component's stand-in is the AxVCProX assembly), so it only reads its
   options (/s silent, /u unregister, /n, /c, /i[:<command line>]), names the file it was asked to
   register or unregister (unless /s) and ends with 0; without a file it shows its usage and ends
   with 1. */
#include <stdio.h>
#include <string.h>
#include <strings.h>

int main(int argc, char **argv)
{
    const char *file = NULL, *install = NULL;
    int silent = 0, unregister = 0;
    for (int i = 1; i < argc; i++) {
        const char *a = argv[i];
        if ((a[0] == '/' || a[0] == '-') && strlen(a) == 2) {
            silent |= a[1] == 's' || a[1] == 'S';
            unregister |= a[1] == 'u' || a[1] == 'U';
        } else if ((a[0] == '/' || a[0] == '-') && strncasecmp(a + 1, "i:", 2) == 0) {
            install = a + 3;
        } else {
            file = a;
        }
    }
    if (!file) {
        fprintf(stderr, "usage: regsvr32 [/u] [/s] [/n] [/i[:cmdline]] dllname\n");
        return 1;
    }
    if (!silent)
        printf("regsvr32: %s %s%s%s\n", unregister ? "unregistered" : "registered", file,
               install ? ", install command line: " : "", install ? install : "");
    return 0;
}
