/*
 * Stand-in for the FTDI D2XX driver (libftd2xx.so, FTD2XX.DLL on Windows) and its chips.
 * It is not the driver: it simulates devices so that Bit Banging Test runs without FTDI
 * hardware. Only the functions the program declares are here.
 *
 * FTD2XX_STUB_DEVICES  the simulated devices, entries split by ';', each
 *                      "type,description,serial,id" (type as FT_GetDeviceInfo numbers it,
 *                      id in hex). Unset: one FT232R. Empty: no device.
 * FTD2XX_STUB_INPUTS   the levels, in hex, that the outside world puts on the eight data pins
 *                      while they are inputs. Unset: FF (all high).
 *
 * Build: gcc -shared -fPIC -o libftd2xx.so ftd2xx_stub.c
 */
#include <stdint.h>
#include <stdlib.h>
#include <string.h>

#define FT_OK 0
#define FT_INVALID_HANDLE 1
#define FT_DEVICE_NOT_FOUND 2
#define FT_DEVICE_NOT_OPENED 3
#define FT_INVALID_PARAMETER 6
#define FT_INVALID_BAUD_RATE 7

#define FT_LIST_NUMBER_ONLY 0x80000000u
#define FT_LIST_BY_INDEX 0x40000000u
#define FT_OPEN_BY_SERIAL_NUMBER 1u
#define FT_OPEN_BY_DESCRIPTION 2u
#define FT_PURGE_RX 1u

#define MAX_DEVICES 16
#define QUEUE_SIZE 65536

typedef unsigned int DWORD;
typedef uint32_t FT_STATUS;

struct device {
    int type;
    char description[64];
    char serial[16];
    DWORD id;
    int open;
    unsigned char mask;       /* 1 = output */
    unsigned char mode;       /* 0 reset, 1 asynchronous, 4 synchronous bit bang */
    unsigned char driven;     /* levels the chip drives on its outputs */
    DWORD baud;
    unsigned char latency;
    unsigned char queue[QUEUE_SIZE]; /* bytes waiting for FT_Read */
    DWORD queued;
};

static struct device devices[MAX_DEVICES];
static int device_count;

static void copy_field(char *dst, size_t size, const char *src, size_t len)
{
    if (len >= size)
        len = size - 1;
    memcpy(dst, src, len);
    dst[len] = 0;
}

/* Reads the device list from the environment; open devices keep their state. */
static void load_devices(void)
{
    const char *list = getenv("FTD2XX_STUB_DEVICES");
    if (list == NULL)
        list = "5,FT232R USB UART,FT000001,04036001";
    device_count = 0;
    while (*list && device_count < MAX_DEVICES) {
        const char *end = strchr(list, ';');
        size_t len = end ? (size_t)(end - list) : strlen(list);
        const char *field[4] = { list, "", "", "" };
        size_t flen[4] = { len, 0, 0, 0 };
        int f = 0;
        for (size_t i = 0; i < len && f < 3; i++) {
            if (list[i] == ',') {
                flen[f] = (size_t)(list + i - field[f]);
                f++;
                field[f] = list + i + 1;
                flen[f] = (size_t)(list + len - field[f]);
            }
        }
        struct device *d = &devices[device_count++];
        d->type = atoi(field[0]);
        copy_field(d->description, sizeof d->description, field[1], flen[1]);
        copy_field(d->serial, sizeof d->serial, field[2], flen[2]);
        d->id = (DWORD)strtoul(field[3], NULL, 16);
        list += len;
        if (*list == ';')
            list++;
    }
}

static unsigned char external_inputs(void)
{
    const char *levels = getenv("FTD2XX_STUB_INPUTS");
    return levels ? (unsigned char)strtoul(levels, NULL, 16) : 0xFF;
}

/* The level of each pin now: outputs as driven, inputs as the outside world sets them. */
static unsigned char pins(const struct device *d)
{
    return (unsigned char)((d->driven & d->mask) | (external_inputs() & ~d->mask));
}

static struct device *from_handle(void *handle)
{
    for (int i = 0; i < MAX_DEVICES; i++)
        if (handle == (void *)&devices[i] && devices[i].open)
            return &devices[i];
    return NULL;
}

FT_STATUS FT_ListDevices(void *arg1, void *arg2, DWORD flags)
{
    load_devices();
    if (flags & FT_LIST_NUMBER_ONLY) {
        *(DWORD *)arg1 = (DWORD)device_count;
        return FT_OK;
    }
    if (flags & FT_LIST_BY_INDEX) {
        DWORD index = (DWORD)(uintptr_t)arg1;
        if (index >= (DWORD)device_count)
            return FT_DEVICE_NOT_FOUND;
        if (flags & FT_OPEN_BY_SERIAL_NUMBER)
            strcpy((char *)arg2, devices[index].serial);
        else if (flags & FT_OPEN_BY_DESCRIPTION)
            strcpy((char *)arg2, devices[index].description);
        else
            return FT_INVALID_PARAMETER;
        return FT_OK;
    }
    return FT_INVALID_PARAMETER;
}

FT_STATUS FT_Open(int index, void **handle)
{
    load_devices();
    if (index < 0 || index >= device_count)
        return FT_DEVICE_NOT_FOUND;
    struct device *d = &devices[index];
    if (d->open)
        return FT_DEVICE_NOT_OPENED;
    d->open = 1;
    d->mask = 0;
    d->mode = 0;
    d->driven = 0;
    d->queued = 0;
    d->baud = 9600;
    d->latency = 16;
    *handle = d;
    return FT_OK;
}

FT_STATUS FT_GetDeviceInfo(void *handle, DWORD *type, DWORD *id, char *serial,
                           char *description, void *dummy)
{
    struct device *d = from_handle(handle);
    (void)dummy;
    if (d == NULL)
        return FT_INVALID_HANDLE;
    *type = (DWORD)d->type;
    *id = d->id;
    strcpy(serial, d->serial);
    strcpy(description, d->description);
    return FT_OK;
}

FT_STATUS FT_Close(void *handle)
{
    struct device *d = from_handle(handle);
    if (d == NULL)
        return FT_INVALID_HANDLE;
    d->open = 0;
    return FT_OK;
}

FT_STATUS FT_ResetDevice(void *handle)
{
    struct device *d = from_handle(handle);
    if (d == NULL)
        return FT_INVALID_HANDLE;
    d->queued = 0;
    return FT_OK;
}

FT_STATUS FT_SetBaudRate(void *handle, DWORD baud)
{
    struct device *d = from_handle(handle);
    if (d == NULL)
        return FT_INVALID_HANDLE;
    if (baud == 0)
        return FT_INVALID_BAUD_RATE;
    d->baud = baud;
    return FT_OK;
}

FT_STATUS FT_SetLatencyTimer(void *handle, unsigned char latency)
{
    struct device *d = from_handle(handle);
    if (d == NULL)
        return FT_INVALID_HANDLE;
    if (latency < 2)
        return FT_INVALID_PARAMETER;
    d->latency = latency;
    return FT_OK;
}

FT_STATUS FT_Purge(void *handle, DWORD mask)
{
    struct device *d = from_handle(handle);
    if (d == NULL)
        return FT_INVALID_HANDLE;
    if (mask & FT_PURGE_RX)
        d->queued = 0;
    return FT_OK;
}

FT_STATUS FT_SetBitMode(void *handle, unsigned char mask, unsigned char mode)
{
    struct device *d = from_handle(handle);
    if (d == NULL)
        return FT_INVALID_HANDLE;
    d->mask = mask;
    d->mode = mode;
    return FT_OK;
}

FT_STATUS FT_GetBitMode(void *handle, unsigned char *levels)
{
    struct device *d = from_handle(handle);
    if (d == NULL)
        return FT_INVALID_HANDLE;
    *levels = pins(d);
    return FT_OK;
}

/* Each byte drives the output pins; in synchronous mode the pins are sampled just before. */
FT_STATUS FT_Write(void *handle, const unsigned char *buffer, DWORD count, DWORD *written)
{
    struct device *d = from_handle(handle);
    if (d == NULL)
        return FT_INVALID_HANDLE;
    for (DWORD i = 0; i < count; i++) {
        if (d->mode == 4 && d->queued < QUEUE_SIZE)
            d->queue[d->queued++] = pins(d);
        d->driven = buffer[i];
    }
    *written = count;
    return FT_OK;
}

FT_STATUS FT_Read(void *handle, unsigned char *buffer, DWORD count, DWORD *returned)
{
    struct device *d = from_handle(handle);
    if (d == NULL)
        return FT_INVALID_HANDLE;
    if (count > d->queued)
        count = d->queued;
    memcpy(buffer, d->queue, count);
    memmove(d->queue, d->queue + count, d->queued - count);
    d->queued -= count;
    *returned = count;
    return FT_OK;
}
