/*
 * Stand-in for four Windows functions that Form0 declares, for running under Mono on Linux:
 * RegisterHotKey and UnregisterHotKey (user32), GlobalAddAtomA and GlobalDeleteAtom (kernel32).
 * The build compiles this file into libuser32.so and libkernel32.so beside the program.
 * It keeps the tables that Windows keeps, but grabs no key from the X server, so no WM_HOTKEY
 * message ever arrives by itself.
 */
#include <stdlib.h>
#include <string.h>

#define MAX_ATOMS 0x3FFF
#define MAX_HOTKEYS 256

/* Atom 0xC000 + i names atoms[i]; NULL marks a free slot. */
static char *atoms[MAX_ATOMS];

struct hotkey { int used; void *hwnd; int id; int modifiers; int vk; };
static struct hotkey hotkeys[MAX_HOTKEYS];

/* A string it already holds gives the same atom; a new one the first free atom from 0xC000. */
unsigned short GlobalAddAtomA(const char *name)
{
    int free_slot = -1;
    for (int i = 0; i < MAX_ATOMS; i++) {
        if (atoms[i] == NULL) {
            if (free_slot < 0) free_slot = i;
        } else if (strcmp(atoms[i], name) == 0) {
            return (unsigned short)(0xC000 + i);
        }
    }
    if (free_slot < 0) return 0;
    atoms[free_slot] = strdup(name);
    return (unsigned short)(0xC000 + free_slot);
}

/* Returns 0 on success, the atom itself when it names nothing. */
unsigned short GlobalDeleteAtom(unsigned short atom)
{
    int i = atom - 0xC000;
    if (atom < 0xC000 || atoms[i] == NULL) return atom;
    free(atoms[i]);
    atoms[i] = NULL;
    return 0;
}

/* Fails (returns 0) when the same modifiers and key are registered already. */
int RegisterHotKey(void *hwnd, int id, int modifiers, int vk)
{
    int free_slot = -1;
    for (int i = 0; i < MAX_HOTKEYS; i++) {
        if (!hotkeys[i].used) {
            if (free_slot < 0) free_slot = i;
        } else if (hotkeys[i].modifiers == modifiers && hotkeys[i].vk == vk) {
            return 0;
        }
    }
    if (free_slot < 0) return 0;
    hotkeys[free_slot] = (struct hotkey){1, hwnd, id, modifiers, vk};
    return 1;
}

int UnregisterHotKey(void *hwnd, int id)
{
    for (int i = 0; i < MAX_HOTKEYS; i++) {
        if (hotkeys[i].used && hotkeys[i].hwnd == hwnd && hotkeys[i].id == id) {
            hotkeys[i].used = 0;
            return 1;
        }
    }
    return 0;
}
