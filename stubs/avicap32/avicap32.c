/* Stand-in for the Windows webcam DLLs avicap32.dll and user32.dll's SendMessage and DestroyWindow, which
   Mono on Linux does not have. There is no camera here: no capture window is made (a zero handle, as Windows
   gives when no driver answers), and every capture message is answered with 0 (not done). */
#include <stdint.h>
intptr_t capCreateCaptureWindowA(void *name, int32_t style, int32_t x, int32_t y, int32_t w, int32_t h,
                                 intptr_t parent, int32_t id) { return 0; }
int32_t SendMessage(intptr_t hwnd, int32_t msg, int32_t wparam, int64_t lparam) { return 0; }
int32_t DestroyWindow(intptr_t hwnd) { return 0; }
int32_t capGetVideoFormat(intptr_t hwnd, intptr_t format, int32_t size) { return 0; }
