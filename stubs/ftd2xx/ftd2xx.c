/*
 * Stand-in for FTDI's D2XX driver (libftd2xx.so) with DC590 boards and ELLALOR chips behind it.
 * The driver, the boards and the chips are a device: this is not the driver, only a small native
 * library that DC590.vb loads unchanged through its Declare statements, holding the calls it makes.
 * Each board runs the DC590 commands that ELLALOR.vb sends and keeps its chip's registers for the
 * life of the process.
 *
 * Build: cc -shared -fPIC -o libftd2xx.so ftd2xx.c
 * Settings, read when the library loads:
 *   FTD2XX_STUB_BOARDS  how many DC590 boards are attached (default 1, 0 = none, at most 8)
 *   FTD2XX_STUB_PART    the part on every board, 1-4 for ELLALOR-1 to ELLALOR-4 (default 1),
 *                       0 = no part: the board names none and its bus reads all ones
 */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define FT_OK 0
#define FT_INVALID_HANDLE 1
#define FT_DEVICE_NOT_FOUND 2
#define FT_INVALID_PARAMETER 6

#define FT_OPEN_BY_SERIAL_NUMBER 1
#define FT_OPEN_BY_DESCRIPTION 2
#define FT_LIST_NUMBER_ONLY 0x80000000u
#define FT_LIST_BY_INDEX 0x40000000u
#define FT_PURGE_RX 1

#define MAXBOARDS 8
#define QUEUESIZE 4096
#define HIDDENREG 0x20
#define LASTREG 0x21
#define ROLLREG 7
#define REV 1

struct board {
    char serial[16];
    int open;
    /* receive queue: the answers waiting for FT_Read */
    char queue[QUEUESIZE];
    int queued;
    /* command parser */
    char pending;           /* 'M' or 'S' while their argument characters are taken */
    char arg[2];
    int argCount;
    int inFrame;
    int addressNext;        /* the next byte of the frame is the address byte */
    int reg;                /* register that the next byte goes to, -1 for none */
    unsigned char regs[LASTREG + 1];
};

static struct board boards[MAXBOARDS];
static int boardCount = 1;
static int part = 1;

static int setting(const char *name, int fallback)
{
    const char *value = getenv(name);
    return (value && *value) ? atoi(value) : fallback;
}

__attribute__((constructor)) static void load(void)
{
    boardCount = setting("FTD2XX_STUB_BOARDS", 1);
    if (boardCount < 0) boardCount = 0;
    if (boardCount > MAXBOARDS) boardCount = MAXBOARDS;
    part = setting("FTD2XX_STUB_PART", 1);
    for (int i = 0; i < boardCount; i++) {
        snprintf(boards[i].serial, sizeof boards[i].serial, "STUB590%02d", i);
        /* M of each output starts at 1, everything else at 0 */
        boards[i].regs[2] = boards[i].regs[4] = boards[i].regs[6] = 1;
        boards[i].regs[ROLLREG] = (unsigned char)((REV << 5) | ((part - 1) & 0x1F));
    }
}

static struct board *fromHandle(int handle)
{
    if (handle < 1 || handle > boardCount || !boards[handle - 1].open) return NULL;
    return &boards[handle - 1];
}

static void answer(struct board *b, const char *text)
{
    size_t len = strlen(text);
    if (b->queued + len > QUEUESIZE) len = QUEUESIZE - b->queued;
    memcpy(b->queue + b->queued, text, len);
    b->queued += (int)len;
}

/* After register 7 the next is 0; a hidden register takes one byte a frame. */
static void nextReg(struct board *b)
{
    if (b->reg >= 0 && b->reg <= ROLLREG) b->reg = (b->reg + 1) % (ROLLREG + 1);
    else b->reg = -1;
}

static int exists(int reg)
{
    return (reg >= 0 && reg <= ROLLREG) || (reg >= HIDDENREG && reg <= LASTREG);
}

static void sendByte(struct board *b, unsigned char value)
{
    if (!b->inFrame) return;
    if (b->addressNext) {
        /* register number times two, plus 1 for a read */
        b->addressNext = 0;
        b->reg = exists(value >> 1) ? value >> 1 : -1;
        return;
    }
    /* register 7 is read-only; with no part nothing takes the byte */
    if (b->reg >= 0 && b->reg != ROLLREG && part != 0) b->regs[b->reg] = value;
    nextReg(b);
}

static void readByte(struct board *b)
{
    char text[3];
    unsigned value = 0xFF;
    if (b->inFrame && b->reg >= 0 && part != 0) value = b->regs[b->reg];
    snprintf(text, sizeof text, "%02X", value);
    answer(b, text);
    if (b->inFrame) nextReg(b);
}

static void command(struct board *b, char c)
{
    char text[80];
    if (b->pending) {
        b->arg[b->argCount++] = c;
        if (b->pending == 'M') {
            b->pending = 0;
        } else if (b->argCount == 2) {
            b->pending = 0;
            sendByte(b, (unsigned char)strtol((char[]){b->arg[0], b->arg[1], 0}, NULL, 16));
        }
        return;
    }
    switch (c) {
    case 'i':
        /* the sixth field names the board */
        answer(b, "STUB,FTD2XX,0,0,STAND-IN,DC590,STUB590 D2XX stand-in\n");
        break;
    case 'I':
        /* the ID text of the board carrying the chip, its part name first */
        if (part >= 1 && part <= 4) snprintf(text, sizeof text, "ELLALOR-%d,DC590 STUB,%s\n", part, b->serial);
        else snprintf(text, sizeof text, "NO PART,DC590 STUB,%s\n", b->serial);
        answer(b, text);
        break;
    case 'M':
    case 'S':
        b->pending = c;
        b->argCount = 0;
        break;
    case 'x':
        b->inFrame = 1;
        b->addressNext = 1;
        b->reg = -1;
        break;
    case 'X':
        b->inFrame = 0;
        b->reg = -1;
        break;
    case 'R':
        readByte(b);
        break;
    default:
        /* carriage returns end a command and are otherwise ignored */
        break;
    }
}

int FT_ListDevices(intptr_t arg1, char *arg2, unsigned flags)
{
    int index = (int)arg1;
    if (flags & FT_LIST_NUMBER_ONLY) {
        *(int *)arg1 = boardCount;
        return FT_OK;
    }
    if (!(flags & FT_LIST_BY_INDEX) || arg2 == NULL) return FT_INVALID_PARAMETER;
    if (index < 0 || index >= boardCount) return FT_DEVICE_NOT_FOUND;
    if (flags & FT_OPEN_BY_DESCRIPTION) strcpy(arg2, "USB SERIAL CONTROLLER");
    else if (flags & FT_OPEN_BY_SERIAL_NUMBER) strcpy(arg2, boards[index].serial);
    else return FT_INVALID_PARAMETER;
    return FT_OK;
}

int FT_OpenEx(const char *arg, int flags, int *handle)
{
    if (flags != FT_OPEN_BY_SERIAL_NUMBER || arg == NULL) return FT_INVALID_PARAMETER;
    for (int i = 0; i < boardCount; i++) {
        if (strcmp(arg, boards[i].serial) == 0) {
            boards[i].open = 1;
            *handle = i + 1;
            return FT_OK;
        }
    }
    *handle = 0;
    return FT_DEVICE_NOT_FOUND;
}

int FT_Close(int handle)
{
    struct board *b = fromHandle(handle);
    if (!b) return FT_INVALID_HANDLE;
    b->open = 0;
    return FT_OK;
}

int FT_Purge(int handle, int mask)
{
    struct board *b = fromHandle(handle);
    if (!b) return FT_INVALID_HANDLE;
    if (mask & FT_PURGE_RX) b->queued = 0;
    return FT_OK;
}

static int setPort(int handle)
{
    return fromHandle(handle) ? FT_OK : FT_INVALID_HANDLE;
}

int FT_SetTimeouts(int handle, int readTimeout, int writeTimeout) { return setPort(handle); }
int FT_SetBaudRate(int handle, int baudRate) { return setPort(handle); }
int FT_SetDataCharacteristics(int handle, unsigned char wordLength, unsigned char stopBits, unsigned char parity) { return setPort(handle); }
int FT_SetFlowControl(int handle, int flowControl, unsigned char xon, unsigned char xoff) { return setPort(handle); }

int FT_Write(int handle, const char *buffer, int toWrite, int *written)
{
    struct board *b = fromHandle(handle);
    *written = 0;
    if (!b) return FT_INVALID_HANDLE;
    for (int i = 0; i < toWrite; i++) command(b, buffer[i]);
    *written = toWrite;
    return FT_OK;
}

int FT_GetQueueStatus(int handle, int *rxBytes)
{
    struct board *b = fromHandle(handle);
    if (!b) return FT_INVALID_HANDLE;
    *rxBytes = b->queued;
    return FT_OK;
}

int FT_Read(int handle, char *buffer, int toRead, int *returned)
{
    struct board *b = fromHandle(handle);
    *returned = 0;
    if (!b) return FT_INVALID_HANDLE;
    int count = toRead < b->queued ? toRead : b->queued;
    memcpy(buffer, b->queue, count);
    memmove(b->queue, b->queue + count, b->queued - count);
    b->queued -= count;
    *returned = count;
    return FT_OK;
}
