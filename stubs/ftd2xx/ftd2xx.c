/*
 * Stand-in for FTDI's D2XX library (libftd2xx.so, FTD2XX.DLL on Windows) with a PDCIS-32T
 * ignition unit behind the adapter, for running DalveLin without the hardware. It has only the
 * FT_ functions that src/AVR_mod.vb declares, and its unit answers the byte protocol described
 * at the top of that file.
 *
 * The unit has:
 *   - an EEPROM of 1024 bytes, 0xFF at first. When FTD2XX_STUB_EEPROM names a file, FT_Open
 *     loads the EEPROM from it if it exists, and every write saves it there.
 *   - device code 0x1B2 and firmware version 1.3.
 *   - 1024 bytes of live data, from the hex text in FTD2XX_STUB_DATA ("0BB800FA" gives 0x0B,
 *     0xB8, 0x00, 0xFA at addresses 0 to 3), zeros elsewhere and when it is not set.
 * When FTD2XX_STUB_ABSENT is set, FT_Open fails as with no adapter plugged in, and FT_GetStatus
 * fails as with an adapter pulled out. Each apply and
 * each command received prints one line to stderr.
 *
 * FT_Write hands the bytes to the unit, which queues its answers. FT_Read returns the queued
 * bytes at once; fewer than asked is what a read timeout gives on the real adapter.
 *
 * Build, from the repository root:
 *   gcc -shared -fPIC -O2 -o stubs/ftd2xx/libftd2xx.so stubs/ftd2xx/ftd2xx.c
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

typedef void *FT_HANDLE;
typedef unsigned int FT_STATUS;
typedef unsigned int DWORD;

#define FT_OK 0
#define FT_INVALID_HANDLE 1
#define FT_DEVICE_NOT_FOUND 2
#define FT_DEVICE_NOT_OPENED 3
#define FT_IO_ERROR 4
#define FT_INVALID_PARAMETER 6

#define FT_PURGE_RX 1
#define FT_PURGE_TX 2

#define ACK 0x06
#define NAK 0x15
#define MEM_SIZE 1024
#define DEVICE_CODE 0x1B2
#define VERSION_MAJOR 1
#define VERSION_MINOR 3

static struct {
    int open;
    unsigned char eeprom[MEM_SIZE];
    unsigned char data[MEM_SIZE];
    unsigned int pointer;
    unsigned char in[16];      /* command bytes not yet complete */
    size_t in_len;
    unsigned char out[4096];   /* answer bytes not yet read */
    size_t out_len;
} unit;

static void say(const char *what)
{
    fprintf(stderr, "ftd2xx stand-in: %s\n", what);
}

static void answer(const unsigned char *bytes, size_t n)
{
    if (unit.out_len + n > sizeof unit.out)
        return; /* the receive buffer is full: the bytes are lost, as on the adapter */
    memcpy(unit.out + unit.out_len, bytes, n);
    unit.out_len += n;
}

static void answer_byte(unsigned char b)
{
    answer(&b, 1);
}

static void load_eeprom(void)
{
    const char *path = getenv("FTD2XX_STUB_EEPROM");
    FILE *f;

    memset(unit.eeprom, 0xFF, MEM_SIZE);
    if (path == NULL || *path == '\0')
        return;
    f = fopen(path, "rb");
    if (f == NULL)
        return;
    if (fread(unit.eeprom, 1, MEM_SIZE, f) != MEM_SIZE)
        say("EEPROM file shorter than 1024 bytes; the rest reads as 0xFF");
    fclose(f);
}

static void save_eeprom(void)
{
    const char *path = getenv("FTD2XX_STUB_EEPROM");
    FILE *f;

    if (path == NULL || *path == '\0')
        return;
    f = fopen(path, "wb");
    if (f == NULL || fwrite(unit.eeprom, 1, MEM_SIZE, f) != MEM_SIZE)
        say("cannot save the EEPROM file");
    if (f != NULL)
        fclose(f);
}

static int hex_digit(char c)
{
    if (c >= '0' && c <= '9')
        return c - '0';
    if (c >= 'a' && c <= 'f')
        return c - 'a' + 10;
    if (c >= 'A' && c <= 'F')
        return c - 'A' + 10;
    return -1;
}

static void load_data(void)
{
    const char *hex = getenv("FTD2XX_STUB_DATA");
    size_t i;

    memset(unit.data, 0, MEM_SIZE);
    if (hex == NULL)
        return;
    for (i = 0; i < MEM_SIZE && hex[2 * i] != '\0'; i++) {
        int hi = hex_digit(hex[2 * i]);
        int lo = hi < 0 ? -1 : hex_digit(hex[2 * i + 1]);
        if (lo < 0) {
            say("FTD2XX_STUB_DATA is not pairs of hex digits; the rest reads as 0");
            return;
        }
        unit.data[i] = (unsigned char)(hi * 16 + lo);
    }
}

/* Bytes a command takes, with its command byte; 1 for an unknown one, which gets NAK. */
static size_t command_length(unsigned char c)
{
    switch (c) {
    case 'A':
        return 3;
    case 'W':
    case 'C':
        return 2;
    default:
        return 1;
    }
}

static void next_address(void)
{
    unit.pointer = (unit.pointer + 1) % MEM_SIZE;
}

static void run_command(const unsigned char *cmd)
{
    char line[80];
    unsigned int address;

    switch (cmd[0]) {
    case 'T':
        answer_byte(ACK);
        break;
    case 'I': {
        unsigned char ident[5] = {ACK, DEVICE_CODE >> 8, DEVICE_CODE & 0xFF,
                                  VERSION_MAJOR, VERSION_MINOR};
        answer(ident, sizeof ident);
        break;
    }
    case 'A':
        address = cmd[1] * 256u + cmd[2];
        if (address >= MEM_SIZE) {
            answer_byte(NAK);
            break;
        }
        unit.pointer = address;
        answer_byte(ACK);
        break;
    case 'R':
        answer_byte(ACK);
        answer_byte(unit.eeprom[unit.pointer]);
        next_address();
        break;
    case 'W':
        unit.eeprom[unit.pointer] = cmd[1];
        save_eeprom();
        next_address();
        answer_byte(ACK);
        break;
    case 'D':
        answer_byte(ACK);
        answer_byte(unit.data[unit.pointer]);
        next_address();
        break;
    case 'S':
        say("apply settings (new calibration taken from EEPROM)");
        answer_byte(ACK);
        break;
    case 'C':
        if (cmd[1] == 0) {
            say("command 0 (ignition test)");
            answer_byte(ACK);
        } else {
            snprintf(line, sizeof line, "command %u (unknown, answered NAK)", cmd[1]);
            say(line);
            answer_byte(NAK);
        }
        break;
    default:
        answer_byte(NAK);
        break;
    }
}

static int valid(FT_HANDLE handle)
{
    return unit.open && handle == (FT_HANDLE)&unit;
}

FT_STATUS FT_Open(int deviceNumber, FT_HANDLE *pHandle)
{
    if (pHandle == NULL)
        return FT_INVALID_PARAMETER;
    if (getenv("FTD2XX_STUB_ABSENT") != NULL || deviceNumber != 0)
        return FT_DEVICE_NOT_FOUND;
    if (unit.open)
        return FT_DEVICE_NOT_OPENED;
    load_eeprom();
    load_data();
    unit.pointer = 0;
    unit.in_len = 0;
    unit.out_len = 0;
    unit.open = 1;
    *pHandle = (FT_HANDLE)&unit;
    return FT_OK;
}

FT_STATUS FT_Close(FT_HANDLE ftHandle)
{
    if (!valid(ftHandle))
        return FT_INVALID_HANDLE;
    unit.open = 0;
    return FT_OK;
}

FT_STATUS FT_SetBaudRate(FT_HANDLE ftHandle, DWORD dwBaudRate)
{
    (void)dwBaudRate;
    return valid(ftHandle) ? FT_OK : FT_INVALID_HANDLE;
}

FT_STATUS FT_SetTimeouts(FT_HANDLE ftHandle, DWORD dwReadTimeout, DWORD dwWriteTimeout)
{
    (void)dwReadTimeout;
    (void)dwWriteTimeout;
    return valid(ftHandle) ? FT_OK : FT_INVALID_HANDLE;
}

FT_STATUS FT_Purge(FT_HANDLE ftHandle, DWORD dwMask)
{
    if (!valid(ftHandle))
        return FT_INVALID_HANDLE;
    if (dwMask & FT_PURGE_RX)
        unit.out_len = 0;
    if (dwMask & FT_PURGE_TX)
        unit.in_len = 0;
    return FT_OK;
}

FT_STATUS FT_Write(FT_HANDLE ftHandle, void *lpBuffer, DWORD dwBytesToWrite,
                   DWORD *lpBytesWritten)
{
    const unsigned char *bytes = lpBuffer;
    DWORD i;

    if (!valid(ftHandle))
        return FT_INVALID_HANDLE;
    if (lpBytesWritten == NULL || (lpBuffer == NULL && dwBytesToWrite > 0))
        return FT_INVALID_PARAMETER;
    /* A command may come in pieces: it runs once all its bytes are in. */
    for (i = 0; i < dwBytesToWrite; i++) {
        unit.in[unit.in_len++] = bytes[i];
        if (unit.in_len == command_length(unit.in[0])) {
            run_command(unit.in);
            unit.in_len = 0;
        }
    }
    *lpBytesWritten = dwBytesToWrite;
    return FT_OK;
}

FT_STATUS FT_Read(FT_HANDLE ftHandle, void *lpBuffer, DWORD dwBytesToRead,
                  DWORD *lpBytesReturned)
{
    size_t n;

    if (!valid(ftHandle))
        return FT_INVALID_HANDLE;
    if (lpBytesReturned == NULL || (lpBuffer == NULL && dwBytesToRead > 0))
        return FT_INVALID_PARAMETER;
    n = dwBytesToRead < unit.out_len ? dwBytesToRead : unit.out_len;
    memcpy(lpBuffer, unit.out, n);
    memmove(unit.out, unit.out + n, unit.out_len - n);
    unit.out_len -= n;
    *lpBytesReturned = (DWORD)n;
    return FT_OK;
}

FT_STATUS FT_GetStatus(FT_HANDLE ftHandle, DWORD *lpdwAmountInRxQueue,
                       DWORD *lpdwAmountInTxQueue, DWORD *lpdwEventStatus)
{
    if (!valid(ftHandle))
        return FT_INVALID_HANDLE;
    if (getenv("FTD2XX_STUB_ABSENT") != NULL)
        return FT_IO_ERROR;
    if (lpdwAmountInRxQueue != NULL)
        *lpdwAmountInRxQueue = (DWORD)unit.out_len;
    if (lpdwAmountInTxQueue != NULL)
        *lpdwAmountInTxQueue = 0;
    if (lpdwEventStatus != NULL)
        *lpdwEventStatus = 0;
    return FT_OK;
}
