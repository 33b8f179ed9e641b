/* Stand-in for user32.dll, which does not exist here: the two functions that Module1 declares.
   It keeps the class style that it is given, per window handle and index, and does nothing
   with it. Built by stubs/start.sh as libuser32.so, which Mono finds on LD_LIBRARY_PATH. */
#define SLOTS 256

static struct { int hwnd, index, value, used; } slots[SLOTS];

static int find(int hwnd, int index, int add)
{
    int i;
    for (i = 0; i < SLOTS; i++)
        if (slots[i].used && slots[i].hwnd == hwnd && slots[i].index == index)
            return i;
    if (add)
        for (i = 0; i < SLOTS; i++)
            if (!slots[i].used) {
                slots[i].used = 1;
                slots[i].hwnd = hwnd;
                slots[i].index = index;
                slots[i].value = 0;
                return i;
            }
    return -1;
}

int GetClassLongA(int hwnd, int index)
{
    int i = find(hwnd, index, 0);
    return i < 0 ? 0 : slots[i].value;
}

int SetClassLongA(int hwnd, int index, int value)
{
    int i = find(hwnd, index, 1), old;
    if (i < 0)
        return 0;
    old = slots[i].value;
    slots[i].value = value;
    return old;
}
