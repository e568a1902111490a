/* Stand-in for MDC_shutdown.exe, the program beside the control centre that shuts this computer
   down (ButtonShutdown's second Yes starts it). It shuts nothing down: it prints that it was asked
   to, and when, and ends with 0. */
#include <stdio.h>
#include <time.h>

int main(void)
{
    time_t now = time(NULL);
    printf("MDC_shutdown: asked to shut this computer down at %s", ctime(&now));
    return 0;
}
