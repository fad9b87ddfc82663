/* Stand-in for Windows' user32 (keybd_event), built as libuser32.so for Mono.
   It presses no key: it writes the key code and the flags to standard output. */
#include <stdio.h>

void keybd_event(unsigned char key_code, unsigned char scan_code, int flags, int extra_info)
{
    printf("keybd_event: key code %d, flags %d\n", key_code, flags);
    fflush(stdout);
}
