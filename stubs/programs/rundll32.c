/* Stand-in for Windows' rundll32.exe as the suite starts it:
   "rundll32.exe shell32.dll,Control_RunDLL mmsys.cpl,,<page>", which opens a control panel item's
   window (here the sound window). It shows a window titled with the control panel item named in
   its arguments (else with the entry point), naming the DLL, the entry point and the page asked
   for, until it is asked to close. Without arguments there is nothing to run and it ends. */
#include "window.h"

int main(int argc, char **argv)
{
    window v = { 0 };
    char call[256] = "", item[256] = "", page[64] = "";
    if (argc < 2) return 0;
    snprintf(call, sizeof call, "%s", argv[1]);
    char *entry = strchr(call, ',');
    if (entry) *entry++ = 0;
    if (argc > 2) {
        /* The item's arguments: "<file>.cpl,<name>,<page>". */
        sscanf(argv[2], "%255[^,],%*[^,],%63s", item, page);
        if (!page[0]) sscanf(argv[2], "%255[^,],,%63s", item, page);
    }
    window_line(&v, 0, "%s: %s", call, entry ? entry : "(no entry point)");
    window_line(&v, 1, "Control panel item: %s, page %s", item[0] ? item : "none", page[0] ? page : "0");
    window_open(&v, item[0] ? item : entry ? entry : call, "rundll32", 60, 60, 360, 0);
    window_run(&v);
    return 0;
}
