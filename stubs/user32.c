/* Stand-in for the four user32 system-menu calls that main.DisableCloseButton makes (GetSystemMenu,
   GetMenuItemCount, RemoveMenu, DrawMenuBar): Windows DLLs are not to be had here. Each window gets
   a system menu that keeps its item count, and RemoveMenu takes one item away; nothing is drawn.
   src/SelraVan.vbproj builds it with gcc into libuser32.so beside SelraVan.exe. */
#define MAX_WINDOWS 256
#define SYSTEM_MENU_ITEMS 7 /* Restore, Move, Size, Minimize, Maximize, a separator, Close */

typedef struct { void *window; int items; } menu;

static menu menus[MAX_WINDOWS];
static int menus_used;

menu *GetSystemMenu(void *window, int revert)
{
    for (int i = 0; i < menus_used; i++)
        if (menus[i].window == window)
            return &menus[i];
    if (menus_used == MAX_WINDOWS)
        return 0;
    menus[menus_used].window = window;
    menus[menus_used].items = SYSTEM_MENU_ITEMS;
    return &menus[menus_used++];
}

int GetMenuItemCount(menu *m)
{
    return m ? m->items : -1;
}

void *RemoveMenu(menu *m, int position, unsigned int flags)
{
    if (!m || position < 0 || position >= m->items)
        return 0;
    m->items--;
    return (void *)1;
}

int DrawMenuBar(void *window)
{
    return 1;
}
