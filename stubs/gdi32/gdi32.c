/* Stand-in for the one call the program makes into Windows' gdi32.dll: GetDeviceCaps.
   The printer device here is CUPS-PDF, which has no device context to ask, so this answers
   what such a device reports: a resolution in dots per inch for LOGPIXELSX/LOGPIXELSY and no
   unprintable margin (0) for PHYSICALOFFSETX/PHYSICALOFFSETY. Mono reaches it through the
   dllmap in CHEQUEEXPRESS.exe.config (not on Windows, where the real gdi32.dll answers). */
#include <stdint.h>

#define LOGPIXELSX 88
#define LOGPIXELSY 90
#define PHYSICALOFFSETX 112
#define PHYSICALOFFSETY 113

#define RESOLUTION_DPI 600

int32_t GetDeviceCaps(void *hdc, int32_t index)
{
    (void)hdc;
    switch (index) {
    case LOGPIXELSX:
    case LOGPIXELSY:
        return RESOLUTION_DPI;
    case PHYSICALOFFSETX:
    case PHYSICALOFFSETY:
        return 0;
    default:
        return 0;
    }
}
