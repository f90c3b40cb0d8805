/* Stand-in for the Windows library gdi32.dll: GetROP2, SetROP2 and LineTo, which frmGrille
 * calls on a mouse press. Built as libgdi32.so beside the program (Mono's own config sends
 * "gdi32" to libgdiplus, which has none of them; the program's config maps it here).
 * Plain: the drawing mode is kept per handle as Windows keeps it per device context, and
 * LineTo draws nothing, the list repaints itself. */
#define MAX_DC 64
#define R2_COPYPEN 13

static int dcs[MAX_DC], modes[MAX_DC], used;

static int slot(int hdc)
{
    int k;

    for (k = 0; k < used; k++)
        if (dcs[k] == hdc) return k;
    if (used == MAX_DC) return -1;
    dcs[used] = hdc;
    modes[used] = R2_COPYPEN;
    return used++;
}

int GetROP2(int hdc)
{
    int k = slot(hdc);
    return k < 0 ? 0 : modes[k];
}

/* Returns the mode before, 0 on failure. */
int SetROP2(int hdc, int nDrawMode)
{
    int k = slot(hdc), old;

    if (k < 0 || nDrawMode < 1 || nDrawMode > 16) return 0;
    old = modes[k];
    modes[k] = nDrawMode;
    return old;
}

int LineTo(int hdc, int X, int Y)
{
    (void)hdc; (void)X; (void)Y;
    return 1;
}
