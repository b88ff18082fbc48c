/*
 * Stand-in for the four Windows screen functions that Magnifier.vb declares:
 * user32's GetDesktopWindow, GetDC and ReleaseDC, and gdi32's BitBlt.
 * Windows DLLs are not to be had under Mono, so this native library does the
 * same work on the X display that Mono's Windows Forms draws on, through
 * libgdiplus, the library behind Mono's System.Drawing. A device context
 * (HDC) here is a libgdiplus Graphics, which is also what Graphics.GetHdc
 * hands out under Mono. Built twice, as libuser32.so and libgdi32.so.
 */
#include <dlfcn.h>
#include <stdint.h>
#include <string.h>
#include <X11/Xlib.h>

typedef void *HDC;
typedef void *HWND;

#define SRCCOPY    0x00CC0020u
#define NOTSRCCOPY 0x00330008u
#define ROP_MASK   0x00FFFFFFu /* drops CAPTUREBLT and NOMIRRORBITMAP */

#define PIXEL_FORMAT_32BPP_ARGB 0x0026200A
#define LOCK_READ_WRITE 3

typedef struct { int x, y, width, height; } GpRect;
typedef struct {
    unsigned int width, height;
    int stride, pixel_format;
    void *scan0;
    uintptr_t reserved;
    char private_part[128]; /* libgdiplus may keep more after the public fields */
} BitmapData;

/* From libgdiplus; its own BitBlt, which copies with SRCCOPY only, is looked up by hand since
   this library's BitBlt has the same name. */
typedef int (*BitBltFunction)(HDC, int, int, int, int, HDC, int, int, unsigned int);
extern int GdipCreateFromXDrawable_linux(Drawable, Display *, void **);
extern int GdipDeleteGraphics(void *);
extern int GdipCreateBitmapFromScan0(int, int, int, int, void *, void **);
extern int GdipGetImageGraphicsContext(void *, void **);
extern int GdipDisposeImage(void *);
extern int GdipBitmapLockBits(void *, const GpRect *, unsigned int, int, BitmapData *);
extern int GdipBitmapUnlockBits(void *, BitmapData *);

static Display *display;
static BitBltFunction gdiplus_bitblt;

static int gdiplus_copy(HDC dest, int x, int y, int width, int height, HDC src, int x_src, int y_src)
{
    if (!gdiplus_bitblt) {
        void *gdiplus = dlopen("libgdiplus.so.0", RTLD_LAZY);
        gdiplus_bitblt = gdiplus ? (BitBltFunction)dlsym(gdiplus, "BitBlt") : NULL;
    }
    return gdiplus_bitblt && gdiplus_bitblt(dest, x, y, width, height, src, x_src, y_src, SRCCOPY);
}

HWND GetDesktopWindow(void)
{
    if (!display)
        display = XOpenDisplay(NULL);
    return display ? (HWND)(uintptr_t)DefaultRootWindow(display) : NULL;
}

HDC GetDC(HWND hwnd)
{
    void *graphics = NULL;
    if (!display && !GetDesktopWindow())
        return NULL;
    if (GdipCreateFromXDrawable_linux((Drawable)(uintptr_t)hwnd, display, &graphics) != 0)
        return NULL;
    return graphics;
}

int ReleaseDC(HWND hwnd, HDC hdc)
{
    (void)hwnd;
    return hdc && GdipDeleteGraphics(hdc) == 0;
}

/* Copies the source block to a scratch bitmap, inverts its colours there and copies it back. */
static int invert_copy(HDC dest, int x, int y, int width, int height, HDC src, int x_src, int y_src)
{
    void *bitmap = NULL, *scratch = NULL;
    GpRect rect = { 0, 0, width, height };
    BitmapData data;
    int ok = 0;

    if (width <= 0 || height <= 0)
        return 0;
    if (GdipCreateBitmapFromScan0(width, height, 0, PIXEL_FORMAT_32BPP_ARGB, NULL, &bitmap) != 0)
        return 0;
    if (GdipGetImageGraphicsContext(bitmap, &scratch) == 0
            && gdiplus_copy(scratch, 0, 0, width, height, src, x_src, y_src)) {
        memset(&data, 0, sizeof data);
        if (GdipBitmapLockBits(bitmap, &rect, LOCK_READ_WRITE, PIXEL_FORMAT_32BPP_ARGB, &data) == 0) {
            for (int row = 0; row < height; row++) {
                uint32_t *pixel = (uint32_t *)((char *)data.scan0 + (intptr_t)row * data.stride);
                for (int col = 0; col < width; col++)
                    pixel[col] ^= 0x00FFFFFFu;
            }
            GdipBitmapUnlockBits(bitmap, &data);
            GdipDeleteGraphics(scratch);
            scratch = NULL;
            if (GdipGetImageGraphicsContext(bitmap, &scratch) == 0)
                ok = gdiplus_copy(dest, x, y, width, height, scratch, 0, 0);
        }
    }
    if (scratch)
        GdipDeleteGraphics(scratch);
    GdipDisposeImage(bitmap);
    return ok;
}

int BitBlt(HDC dest, int x, int y, int width, int height, HDC src, int x_src, int y_src, unsigned int rop)
{
    switch (rop & ROP_MASK) {
    case SRCCOPY:
        return gdiplus_copy(dest, x, y, width, height, src, x_src, y_src);
    case NOTSRCCOPY:
        return invert_copy(dest, x, y, width, height, src, x_src, y_src);
    default:
        return 0;
    }
}
