/*
 * Stand-in for P100X.dll, the Windows driver DLL of the P100X data-acquisition boards,
 * which this machine lacks. It holds no device: the boards are its setting, the environment
 * variable P100X_BOARDS, one entry per board separated by commas, each the board's Timer,
 * DI/O and AD I/O addresses in hex separated by colons (E800:E400:E000,D800:D400:D000 is two
 * boards). Unset or empty means no boards. Only the functions that Config calls are here.
 * Build: gcc -shared -fPIC -o libP100X.so P100X.c
 */
#include <stdlib.h>

#define MAX_BOARDS 16
#define DLL_VERSION 0x200    /* 2.00 */
#define DRIVER_VERSION 0x110 /* 1.10 */

static int driver_open;
static int total_boards;
static unsigned short spaces[MAX_BOARDS][3]; /* Timer, DI/O, AD */

short P100X_DriverInit(short *total)
{
    const char *p = getenv("P100X_BOARDS");
    total_boards = 0;
    while (p && *p && total_boards < MAX_BOARDS) {
        for (int i = 0; i < 3; i++) {
            char *end;
            spaces[total_boards][i] = (unsigned short)strtoul(p, &end, 16);
            p = *end ? end + 1 : end;
        }
        total_boards++;
    }
    driver_open = 1;
    *total = (short)total_boards;
    return total_boards > 0 ? 0 : 1;
}

void P100X_DriverClose(void)
{
    driver_open = 0;
}

static int board_ready(short board)
{
    return driver_open && board >= 0 && board < total_boards;
}

short P100X_ActiveBoard(short board)
{
    return board_ready(board) ? 0 : 1;
}

short P100X_GetConfigAddressSpace(short board, short *timer, short *dio, short *ad)
{
    if (!board_ready(board))
        return 1;
    *timer = (short)spaces[board][0];
    *dio = (short)spaces[board][1];
    *ad = (short)spaces[board][2];
    return 0;
}

short P100X_GetDllVersion(void)
{
    return DLL_VERSION;
}

short P100X_GetDriverVersion(short *version)
{
    *version = DRIVER_VERSION;
    return 0;
}

short P100X_ShortSub(short a, short b)
{
    return (short)(a - b);
}

float P100X_FloatSub(float a, float b)
{
    return a - b;
}
