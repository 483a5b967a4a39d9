/* Stand-in for Windows' user32.dll, which Mono has no copy of. frmAbout calls ReleaseCapture and
   SendMessage to drag its borderless window; here they only report what they were asked and return
   success: the move loop itself belongs to the host's window manager. Built as libuser32.so and found by
   Mono through LD_LIBRARY_PATH=stubs/user32. */
#include <stdint.h>
#include <stdio.h>

int ReleaseCapture(void)
{
    return 1;
}

int SendMessage(intptr_t hWnd, int32_t msg, int32_t wParam, int32_t lParam)
{
    fprintf(stderr, "user32 stand-in: SendMessage(hWnd=0x%lx, Msg=0x%X, wParam=%d, lParam=%d)\n",
            (long)hWnd, (unsigned)msg, wParam, lParam);
    return 0;
}
