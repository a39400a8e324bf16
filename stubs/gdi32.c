/*
 * Stand-in for the printer device: Form4 asks gdi32.dll's GetDeviceCaps for the printer's size and
 * margins, and gdi32.dll is not to be had off Windows. This answers the eight indexes Form4 asks for
 * as an A4 printer at 600 dpi whose hardware margin is 5 mm on every side, whatever the device
 * context. The build compiles it to libgdi32.so beside the exe, and App.config maps gdi32.dll to it
 * off Windows.
 */

#define DPI 600
#define PAPER_WIDTH_MM 210
#define PAPER_HEIGHT_MM 297
#define MARGIN_MM 5

static int pixels(double mm)
{
    return (int)(mm * DPI / 25.4 + 0.5);
}

int GetDeviceCaps(void *hdc, int index)
{
    (void)hdc;
    switch (index) {
    case 4:   /* HORZSIZE: printable width in mm */
        return PAPER_WIDTH_MM - 2 * MARGIN_MM;
    case 6:   /* VERTSIZE: printable height in mm */
        return PAPER_HEIGHT_MM - 2 * MARGIN_MM;
    case 8:   /* HORZRES: printable width in pixels */
        return pixels(PAPER_WIDTH_MM) - 2 * pixels(MARGIN_MM);
    case 10:  /* VERTRES: printable height in pixels */
        return pixels(PAPER_HEIGHT_MM) - 2 * pixels(MARGIN_MM);
    case 110: /* PHYSICALWIDTH: paper width in pixels */
        return pixels(PAPER_WIDTH_MM);
    case 111: /* PHYSICALHEIGHT: paper height in pixels */
        return pixels(PAPER_HEIGHT_MM);
    case 112: /* PHYSICALOFFSETX: unprintable left margin in pixels */
    case 113: /* PHYSICALOFFSETY: unprintable top margin in pixels */
        return pixels(MARGIN_MM);
    default:
        return 0;
    }
}
