/* Stand-in for Windows' ole32.dll, which this machine lacks. Mono loads it to create a COM object
 * and aborts the whole program when creation fails; here CoCreateInstance hands back one plain
 * object that answers every interface. What the object would do (the Windows Shell) is a host
 * this machine lacks.
 * Build: gcc -shared -fPIC -o libole32.so ole32.c */
#include <stddef.h>

typedef struct object object;
typedef struct {
    long (*QueryInterface)(object *self, const void *iid, void **out);
    unsigned long (*AddRef)(object *self);
    unsigned long (*Release)(object *self);
} vtable;
struct object {
    const vtable *vtbl;
};

static long query_interface(object *self, const void *iid, void **out)
{
    *out = self;
    return 0;
}

static unsigned long add_ref(object *self) { return 1; }

static unsigned long release(object *self) { return 1; }

static const vtable shell_vtable = { query_interface, add_ref, release };
static object shell = { &shell_vtable };

long CoCreateInstance(const void *clsid, void *outer, unsigned int context, const void *iid, void **out)
{
    *out = &shell;
    return 0;
}
