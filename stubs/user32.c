/* Stand-in for Windows' user32.dll, which this machine lacks: the window calls the program
 * declares. Registering a hot key succeeds; no foreign windows exist here, so none is found and
 * a message to one goes nowhere.
 * Build: gcc -shared -fPIC -o libuser32.so user32.c */
#include <stddef.h>

int RegisterHotKey(void *hwnd, int id, unsigned int modifiers, unsigned int vk) { return 1; }

int UnregisterHotKey(void *hwnd, int id) { return 1; }

void *FindWindowExA(void *parent, void *child_after, const char *class_name, const char *window_name)
{
    return NULL;
}

long SendMessageA(void *hwnd, unsigned int msg, long wparam, long lparam) { return 0; }
