/*
 * Stand-in for windowscodecs.dll, the Windows Imaging Component: just the ten flat proxy exports
 * that FarmingStudio21's LoadDDS calls. Every object handed out starts with a COM-style vtable
 * (QueryInterface, AddRef, Release) and is freed when Release brings its count to zero, so
 * Marshal.Release works on it. Decoding is handed on to ImageMagick's MagickWand; bitmaps are
 * exported as 32bpp BGRA.
 */
#include <stdint.h>
#include <stdlib.h>
#include <string.h>
#include <wand/MagickWand.h>

typedef int32_t HRESULT;
#define S_OK 0
#define E_INVALIDARG ((HRESULT)0x80070057)
#define E_OUTOFMEMORY ((HRESULT)0x8007000E)
#define WINCODEC_ERR_COMPONENTNOTFOUND ((HRESULT)0x88982F50)
#define WINCODEC_ERR_NOTINITIALIZED ((HRESULT)0x88982F0C)
#define WINCODEC_ERR_UNSUPPORTEDPIXELFORMAT ((HRESULT)0x88982F80)

typedef struct { int32_t X, Y, Width, Height; } WICRect;
typedef struct { uint32_t Data1; uint16_t Data2, Data3; uint8_t Data4[8]; } GUID;
static const GUID GUID_WICPixelFormat32bppBGRA =
    {0x6fddc324, 0x4e03, 0x4bfe, {0xb1, 0x85, 0x3d, 0x77, 0x76, 0x8d, 0xc9, 0x0f}};

typedef struct Object Object;
typedef struct {
    HRESULT (*QueryInterface)(Object *self, const GUID *riid, void **ppv);
    uint32_t (*AddRef)(Object *self);
    uint32_t (*Release)(Object *self);
} IUnknownVtbl;

/* One layout serves every kind: the factory, a decoder (wand), a frame (source = decoder,
 * index), a format converter (source = frame), a bitmap (pixels) and a lock (source = bitmap). */
struct Object {
    const IUnknownVtbl *vtbl;
    uint32_t refs;
    Object *source;
    MagickWand *wand;
    int32_t index;
    int32_t width, height;
    unsigned char *pixels;
    WICRect rect;
};

static uint32_t AddRef(Object *self) { return ++self->refs; }

static uint32_t Release(Object *self)
{
    uint32_t refs = --self->refs;
    if (refs == 0) {
        if (self->source) Release(self->source);
        if (self->wand) DestroyMagickWand(self->wand);
        free(self->pixels);
        free(self);
    }
    return refs;
}

static HRESULT QueryInterface(Object *self, const GUID *riid, void **ppv)
{
    (void)riid;
    AddRef(self);
    *ppv = self;
    return S_OK;
}

static const IUnknownVtbl vtbl = {QueryInterface, AddRef, Release};

static Object *New(Object *source)
{
    Object *o = calloc(1, sizeof(Object));
    if (!o) return NULL;
    o->vtbl = &vtbl;
    o->refs = 1;
    if (source) o->source = source, AddRef(source);
    return o;
}

/* Follows converters and frames down to the decoder; sets the frame's index on its wand. */
static MagickWand *FrameWand(Object *o)
{
    while (o && o->source && !o->source->wand) o = o->source;
    if (!o || !o->source) return NULL;
    MagickSetIteratorIndex(o->source->wand, o->index);
    return o->source->wand;
}

HRESULT WICCreateImagingFactory_Proxy(int32_t SDKVersion, Object **ppFactory)
{
    (void)SDKVersion;
    if (!IsMagickWandInstantiated()) MagickWandGenesis();
    return (*ppFactory = New(NULL)) ? S_OK : E_OUTOFMEMORY;
}

HRESULT IWICImagingFactory_CreateDecoderFromFilename_Proxy(Object *factory, const uint16_t *wzFilename,
    const GUID *pguidVendor, int32_t dwDesiredAccess, int32_t metadataOptions, Object **ppDecoder)
{
    (void)factory; (void)pguidVendor; (void)dwDesiredAccess; (void)metadataOptions;
    if (!wzFilename) return E_INVALIDARG;
    size_t n = 0;
    while (wzFilename[n]) n++;
    char *path = malloc(n * 3 + 1), *p = path;
    if (!path) return E_OUTOFMEMORY;
    for (size_t i = 0; i < n; i++) {
        uint32_t c = wzFilename[i];
        if (c >= 0xD800 && c < 0xDC00 && wzFilename[i + 1] >= 0xDC00 && wzFilename[i + 1] < 0xE000)
            c = 0x10000 + ((c - 0xD800) << 10) + (wzFilename[++i] - 0xDC00);
        if (c < 0x80) *p++ = (char)c;
        else if (c < 0x800) *p++ = (char)(0xC0 | c >> 6), *p++ = (char)(0x80 | (c & 0x3F));
        else if (c < 0x10000) *p++ = (char)(0xE0 | c >> 12), *p++ = (char)(0x80 | (c >> 6 & 0x3F)), *p++ = (char)(0x80 | (c & 0x3F));
        else *p++ = (char)(0xF0 | c >> 18), *p++ = (char)(0x80 | (c >> 12 & 0x3F)), *p++ = (char)(0x80 | (c >> 6 & 0x3F)), *p++ = (char)(0x80 | (c & 0x3F));
    }
    *p = 0;
    MagickWand *wand = NewMagickWand();
    MagickBooleanType read = MagickReadImage(wand, path);
    free(path);
    if (read == MagickFalse || MagickGetNumberImages(wand) == 0) {
        DestroyMagickWand(wand);
        return WINCODEC_ERR_COMPONENTNOTFOUND;
    }
    Object *decoder = New(NULL);
    if (!decoder) { DestroyMagickWand(wand); return E_OUTOFMEMORY; }
    decoder->wand = wand;
    *ppDecoder = decoder;
    return S_OK;
}

HRESULT IWICBitmapDecoder_GetFrameCount_Proxy(Object *decoder, int32_t *pCount)
{
    *pCount = (int32_t)MagickGetNumberImages(decoder->wand);
    return S_OK;
}

HRESULT IWICBitmapDecoder_GetFrame_Proxy(Object *decoder, int32_t index, Object **ppFrame)
{
    if (index < 0 || (size_t)index >= MagickGetNumberImages(decoder->wand)) return E_INVALIDARG;
    Object *frame = New(decoder);
    if (!frame) return E_OUTOFMEMORY;
    frame->index = index;
    *ppFrame = frame;
    return S_OK;
}

HRESULT IWICBitmapSource_GetSize_Proxy(Object *source, int32_t *puiWidth, int32_t *puiHeight)
{
    if (source->pixels) {
        *puiWidth = source->width;
        *puiHeight = source->height;
        return S_OK;
    }
    MagickWand *wand = FrameWand(source);
    if (!wand) return WINCODEC_ERR_NOTINITIALIZED;
    *puiWidth = (int32_t)MagickGetImageWidth(wand);
    *puiHeight = (int32_t)MagickGetImageHeight(wand);
    return S_OK;
}

HRESULT IWICImagingFactory_CreateFormatConverter_Proxy(Object *factory, Object **ppIFormatConverter)
{
    (void)factory;
    return (*ppIFormatConverter = New(NULL)) ? S_OK : E_OUTOFMEMORY;
}

HRESULT IWICFormatConverter_Initialize_Proxy(Object *converter, Object *source, const GUID *dstFormat,
    int32_t dither, void *palette, double alphaThresholdPercent, int32_t paletteTranslate)
{
    (void)dither; (void)palette; (void)alphaThresholdPercent; (void)paletteTranslate;
    if (memcmp(dstFormat, &GUID_WICPixelFormat32bppBGRA, sizeof(GUID)) != 0) return WINCODEC_ERR_UNSUPPORTEDPIXELFORMAT;
    if (converter->source) Release(converter->source);
    converter->source = source;
    AddRef(source);
    return S_OK;
}

HRESULT IWICImagingFactory_CreateBitmapFromSource_Proxy(Object *factory, Object *source, int32_t cacheOption, Object **ppIBitmap)
{
    (void)factory; (void)cacheOption;
    MagickWand *wand = FrameWand(source);
    if (!wand) return WINCODEC_ERR_NOTINITIALIZED;
    Object *bitmap = New(NULL);
    if (!bitmap) return E_OUTOFMEMORY;
    bitmap->width = (int32_t)MagickGetImageWidth(wand);
    bitmap->height = (int32_t)MagickGetImageHeight(wand);
    bitmap->pixels = malloc((size_t)bitmap->width * bitmap->height * 4);
    if (!bitmap->pixels || MagickExportImagePixels(wand, 0, 0, bitmap->width, bitmap->height, "BGRA", CharPixel, bitmap->pixels) == MagickFalse) {
        Release(bitmap);
        return E_OUTOFMEMORY;
    }
    *ppIBitmap = bitmap;
    return S_OK;
}

HRESULT IWICBitmap_Lock_Proxy(Object *bitmap, const WICRect *prcLock, int32_t flags, Object **ppILock)
{
    (void)flags;
    if (!bitmap->pixels || prcLock->X < 0 || prcLock->Y < 0 || prcLock->Width < 0 || prcLock->Height < 0 ||
        prcLock->X + prcLock->Width > bitmap->width || prcLock->Y + prcLock->Height > bitmap->height) return E_INVALIDARG;
    Object *lock = New(bitmap);
    if (!lock) return E_OUTOFMEMORY;
    lock->rect = *prcLock;
    *ppILock = lock;
    return S_OK;
}

/* The lock's data runs from its first pixel to its last in the bitmap's rows of width * 4 bytes. */
HRESULT IWICBitmapLock_GetDataPointer_STA_Proxy(Object *lock, int32_t *pcbBufferSize, unsigned char **ppbData)
{
    Object *bitmap = lock->source;
    int32_t stride = bitmap->width * 4;
    const WICRect *r = &lock->rect;
    *ppbData = bitmap->pixels + (size_t)r->Y * stride + (size_t)r->X * 4;
    *pcbBufferSize = r->Height == 0 ? 0 : (r->Height - 1) * stride + r->Width * 4;
    return S_OK;
}
