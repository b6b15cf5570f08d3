/*
 * Stand-in for the USB-I2C/SPI adapter library (I2CSPI.dll on Windows), for running the
 * program and its tests where that library and its device can't be had. It is not the real
 * library: it keeps, in this process, one bus for each adapter ever selected, with a
 * 256-byte EEPROM answering at address A0 on it.
 *
 * The adapters attached are those whose serial numbers I2CSPI_ADAPTERS lists, comma-separated
 * (e.g. "1001,1002"); none when it is unset, and the first five at most.
 *
 * Build: gcc -shared -fPIC -o libI2CSPI.so I2CSPI.c
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define STATUS_OK 0x00
#define STATUS_NO_ACKNOWLEDGE 0x01 /* nothing answered at the address */
#define STATUS_NO_ADAPTER 0x02     /* no adapter is selected */

#define VERSION 0x1000 /* 1.0.0.0, one hex digit a part */
#define MAX_ADAPTERS 5
#define EEPROM_ADDRESS 0xA0
#define START_FREQUENCY 100000

struct bus {
    int serial;
    int frequency;
    unsigned char eeprom[256];
    unsigned char pointer; /* the EEPROM's address pointer, wrapping at 256 */
    struct bus *next;
};

static struct bus *buses;
static struct bus *selected;

/* Reads the serial numbers listed in I2CSPI_ADAPTERS into serials; returns their count. */
static int listed_adapters(int *serials)
{
    const char *p = getenv("I2CSPI_ADAPTERS");
    char *end;
    int count = 0;

    while (p != NULL && *p != '\0' && count < MAX_ADAPTERS) {
        long serial = strtol(p, &end, 10);
        if (end == p)
            break;
        serials[count++] = (int)serial;
        p = *end == ',' ? end + 1 : end;
    }
    return count;
}

/* The bus of the adapter with this serial number, made on its first selection. */
static struct bus *bus_of(int serial)
{
    struct bus *b;

    for (b = buses; b != NULL; b = b->next)
        if (b->serial == serial)
            return b;
    b = malloc(sizeof *b);
    b->serial = serial;
    b->frequency = START_FREQUENCY;
    memset(b->eeprom, 0xFF, sizeof b->eeprom);
    b->pointer = 0;
    b->next = buses;
    buses = b;
    return b;
}

/* The status of addressing a device on the selected adapter's bus; the read/write bit is ignored. */
static unsigned char address_device(unsigned char address)
{
    if (selected == NULL)
        return STATUS_NO_ADAPTER;
    if ((address & 0xFE) != EEPROM_ADDRESS)
        return STATUS_NO_ACKNOWLEDGE;
    return STATUS_OK;
}

int Get_DLL_Version(void)
{
    return VERSION;
}

int GetSerialNumbers(int *serial_numbers)
{
    return listed_adapters(serial_numbers);
}

int SelectBySerialNumber(int serial_number)
{
    int serials[MAX_ADAPTERS];
    int count = listed_adapters(serials);
    int i;

    selected = NULL;
    for (i = 0; i < count; i++)
        if (serials[i] == serial_number) {
            selected = bus_of(serial_number);
            return STATUS_OK;
        }
    return STATUS_NO_ADAPTER;
}

int I2C_GetFrequency(void)
{
    return selected == NULL ? 0 : selected->frequency;
}

int I2C_SetFrequency(int frequency)
{
    if (selected == NULL)
        return STATUS_NO_ADAPTER;
    selected->frequency = frequency;
    return STATUS_OK;
}

/* Writes or reads count bytes from subaddress on, leaving the pointer after the last one. */
static unsigned char transfer(unsigned char address, short subaddress, short count, unsigned char *data, int writing)
{
    unsigned char status = address_device(address);
    int i;

    if (status != STATUS_OK)
        return status;
    selected->pointer = (unsigned char)subaddress;
    for (i = 0; i < count; i++, selected->pointer++)
        if (writing)
            selected->eeprom[selected->pointer] = data[i];
        else
            data[i] = selected->eeprom[selected->pointer];
    return STATUS_OK;
}

unsigned char I2C_WriteArray(unsigned char address, short subaddress, short count, unsigned char *data)
{
    return transfer(address, subaddress, count, data, 1);
}

unsigned char I2C_ReadArray(unsigned char address, short subaddress, short count, unsigned char *data)
{
    return transfer(address, subaddress, count, data, 0);
}

unsigned char I2C_WriteByte(unsigned char address, unsigned char subaddress, unsigned char data)
{
    return I2C_WriteArray(address, subaddress, 1, &data);
}

unsigned char I2C_ReadByte(unsigned char address, unsigned char subaddress, unsigned char *data)
{
    return I2C_ReadArray(address, subaddress, 1, data);
}

unsigned char I2C_SendByte(unsigned char address, unsigned char data)
{
    unsigned char status = address_device(address);

    if (status == STATUS_OK)
        selected->pointer = data;
    return status;
}

unsigned char I2C_ReceiveByte(unsigned char address, unsigned char *data)
{
    unsigned char status = address_device(address);

    if (status == STATUS_OK)
        *data = selected->eeprom[selected->pointer++];
    return status;
}

void ShutdownProcedure(void)
{
    if (selected != NULL)
        fprintf(stderr, "I2CSPI stand-in: adapter %d closed\n", selected->serial);
    selected = NULL;
}
