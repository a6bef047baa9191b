/*
 * Stand-in for the few Windows user32 / gdi32 / kernel32 entry points that the VB programs
 * (DorbeNia, WeldaRio) call through DllImport. It is NOT Windows: under Mono on Linux each
 * exe's .config maps user32/gdi32/kernel32 here with <dllmap>, so that code runs as written.
 *  - window messages: RegisterWindowMessage gives one number per name (case-insensitive, the
 *    same in every process); no other process's windows are visible here, so EnumWindows
 *    enumerates none and PostMessage/SendMessage deliver nothing;
 *  - focus and show calls do nothing and say so (FALSE); GetForegroundWindow has no window;
 *  - CreateRoundRectRgn builds a real rounded-rectangle region in libgdiplus, which is what
 *    Mono's Region.FromHrgn takes (as a copy); DeleteObject frees such a region;
 *  - LoadLibrary loads through dlopen; GetCurrentThreadId / GetCurrentProcessId are the thread's
 *    and the process's ids (Microsoft.Data.SqlClient asks the latter when it sets itself up).
 * Build: gcc -shared -fPIC -O2 -o libwinapi_standin.so winapi_standin.c -ldl -lpthread
 */
#include <dlfcn.h>
#include <errno.h>
#include <stdint.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>
#include <sys/syscall.h>

typedef int BOOL;
typedef void *HWND;

/* ---- user32: window messages ---- */

static unsigned int message_number(uint32_t hash)
{
    /* Windows hands out registered messages in 0xC000..0xFFFF. */
    return 0xC000u + (hash % 0x4000u);
}

static uint32_t fnv_step(uint32_t h, uint32_t c)
{
    if (c >= 'A' && c <= 'Z') c += 'a' - 'A';
    return (h ^ c) * 16777619u;
}

unsigned int RegisterWindowMessage(const char *name)
{
    uint32_t h = 2166136261u;
    if (name == NULL || *name == 0) { errno = EINVAL; return 0; }
    for (const unsigned char *p = (const unsigned char *)name; *p; p++) h = fnv_step(h, *p);
    return message_number(h);
}
unsigned int RegisterWindowMessageA(const char *name) { return RegisterWindowMessage(name); }
unsigned int RegisterWindowMessageW(const uint16_t *name)
{
    uint32_t h = 2166136261u;
    if (name == NULL || *name == 0) { errno = EINVAL; return 0; }
    /* Same hash as the narrow form for ASCII names. */
    for (const uint16_t *p = name; *p; p++) {
        if (*p < 0x80) h = fnv_step(h, *p);
        else { h = fnv_step(h, 0xC0 | (*p >> 6)); h = fnv_step(h, 0x80 | (*p & 0x3F)); }
    }
    return message_number(h);
}

BOOL ChangeWindowMessageFilterEx(HWND hwnd, unsigned int msg, unsigned int action, void *info)
{
    (void)hwnd; (void)msg; (void)action; (void)info;
    return 1; /* no message filter exists here, so every message already passes */
}

typedef BOOL (*enum_proc)(HWND, intptr_t);
BOOL EnumWindows(enum_proc proc, intptr_t param)
{
    (void)proc; (void)param;
    return 1; /* no top-level windows of other processes are visible: nothing to enumerate */
}

unsigned int GetWindowThreadProcessId(HWND hwnd, int *pid)
{
    (void)hwnd;
    if (pid) *pid = 0;
    return 0;
}

BOOL PostMessage(HWND hwnd, unsigned int msg, intptr_t w, intptr_t l)
{ (void)hwnd; (void)msg; (void)w; (void)l; errno = ENOENT; return 0; }
BOOL PostMessageA(HWND h, unsigned int m, intptr_t w, intptr_t l) { return PostMessage(h, m, w, l); }
BOOL PostMessageW(HWND h, unsigned int m, intptr_t w, intptr_t l) { return PostMessage(h, m, w, l); }

int SendMessage(HWND hwnd, int msg, int w, int l) { (void)hwnd; (void)msg; (void)w; (void)l; return 0; }
int SendMessageA(HWND h, int m, int w, int l) { return SendMessage(h, m, w, l); }
int SendMessageW(HWND h, int m, int w, int l) { return SendMessage(h, m, w, l); }

int GetWindowText(HWND hwnd, char *buf, int max)
{ (void)hwnd; if (buf && max > 0) buf[0] = 0; return 0; }
int GetWindowTextA(HWND h, char *b, int m) { return GetWindowText(h, b, m); }
int GetWindowTextW(HWND hwnd, uint16_t *buf, int max)
{ (void)hwnd; if (buf && max > 0) buf[0] = 0; return 0; }

/* ---- user32: focus and show (the X11 windows belong to Mono's toolkit, not to this library) ---- */
BOOL SetForegroundWindow(HWND h) { (void)h; return 0; }
BOOL ShowWindow(HWND h, int cmd) { (void)h; (void)cmd; return 0; }
BOOL ShowWindowAsync(HWND h, int cmd) { (void)h; (void)cmd; return 0; }
BOOL BringWindowToTop(HWND h) { (void)h; return 0; }
HWND GetForegroundWindow(void) { return NULL; }
BOOL AttachThreadInput(unsigned int a, unsigned int b, BOOL f) { (void)a; (void)b; (void)f; return 0; }
BOOL AllowSetForegroundWindow(unsigned int pid) { (void)pid; return 0; }
BOOL ReleaseCapture(void) { return 1; /* this library holds no mouse capture */ }
BOOL AnimateWindow(HWND h, int time, int flags) { (void)h; (void)time; (void)flags; return 0; }
/* No keyboard is read here: every key reads as held, so a key's entry ends with its key-up message. */
short GetAsyncKeyState(int key) { (void)key; return (short)0x8000; }

/* ---- gdi32: rounded region, built in libgdiplus ---- */
typedef int (*p_create_path)(int, void **);
typedef int (*p_add_arc)(void *, float, float, float, float, float, float);
typedef int (*p_add_rect)(void *, float, float, float, float);
typedef int (*p_close)(void *);
typedef int (*p_region_path)(void *, void **);
typedef int (*p_delete_path)(void *);

/* libgdiplus, the library Mono's System.Drawing already has loaded */
static void *gdiplus(void)
{
    void *lib = dlopen("libgdiplus.so.0", RTLD_NOW | RTLD_NOLOAD);
    if (!lib) lib = dlopen("libgdiplus.so.0", RTLD_NOW);
    if (!lib) lib = dlopen("libgdiplus.so", RTLD_NOW);
    return lib;
}

void *CreateRoundRectRgn(int left, int top, int right, int bottom, int ew, int eh)
{
    void *lib = gdiplus();
    if (!lib) return NULL;
    p_create_path create_path = (p_create_path)dlsym(lib, "GdipCreatePath");
    p_add_arc add_arc = (p_add_arc)dlsym(lib, "GdipAddPathArc");
    p_add_rect add_rect = (p_add_rect)dlsym(lib, "GdipAddPathRectangle");
    p_close close_fig = (p_close)dlsym(lib, "GdipClosePathFigure");
    p_region_path region_path = (p_region_path)dlsym(lib, "GdipCreateRegionPath");
    p_delete_path delete_path = (p_delete_path)dlsym(lib, "GdipDeletePath");
    if (!create_path || !add_arc || !add_rect || !close_fig || !region_path || !delete_path) return NULL;

    void *path = NULL, *region = NULL;
    if (create_path(0, &path) != 0) return NULL;
    float l = (float)left, t = (float)top, w = (float)(right - left), h = (float)(bottom - top);
    float dw = (float)ew, dh = (float)eh;
    if (dw > w) dw = w;
    if (dh > h) dh = h;
    if (dw <= 0 || dh <= 0) {
        add_rect(path, l, t, w, h);
    } else {
        add_arc(path, l, t, dw, dh, 180, 90);
        add_arc(path, l + w - dw, t, dw, dh, 270, 90);
        add_arc(path, l + w - dw, t + h - dh, dw, dh, 0, 90);
        add_arc(path, l, t + h - dh, dw, dh, 90, 90);
        close_fig(path);
    }
    if (region_path(path, &region) != 0) region = NULL;
    delete_path(path);
    return region;
}

/* Regions are the only GDI objects made here; Region.FromHrgn takes a copy, so the handle is freed. */
BOOL DeleteObject(void *obj)
{
    void *lib = gdiplus();
    int (*delete_region)(void *) = lib ? (int (*)(void *))dlsym(lib, "GdipDeleteRegion") : NULL;
    return obj != NULL && delete_region != NULL && delete_region(obj) == 0;
}

/* ---- kernel32 ---- */
unsigned int GetCurrentThreadId(void) { return (unsigned int)syscall(SYS_gettid); }
unsigned int GetCurrentProcessId(void) { return (unsigned int)getpid(); }

void *LoadLibraryW(const uint16_t *name)
{
    char path[4096];
    size_t n = 0;
    if (name == NULL) { errno = EINVAL; return NULL; }
    for (const uint16_t *p = name; *p && n + 4 < sizeof path; p++) {
        uint16_t c = *p;
        if (c == '\\') c = '/';
        if (c < 0x80) path[n++] = (char)c;
        else if (c < 0x800) { path[n++] = (char)(0xC0 | (c >> 6)); path[n++] = (char)(0x80 | (c & 0x3F)); }
        else { path[n++] = (char)(0xE0 | (c >> 12)); path[n++] = (char)(0x80 | ((c >> 6) & 0x3F)); path[n++] = (char)(0x80 | (c & 0x3F)); }
    }
    path[n] = 0;
    void *h = dlopen(path, RTLD_NOW);
    if (!h) errno = ENOEXEC; /* ERROR_BAD_FORMAT-like: a Windows DLL can't load here */
    return h;
}
void *LoadLibrary(const uint16_t *name) { return LoadLibraryW(name); }

BOOL Wow64DisableWow64FsRedirection(int64_t *old)
{
    if (old) *old = 0;
    return 1; /* there is no file-system redirection here to disable */
}
BOOL Wow64RevertWow64FsRedirection(void *old)
{
    (void)old;
    return 1; /* nothing was disabled, so nothing to restore */
}
