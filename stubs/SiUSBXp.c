/*
 * Stand-in for the SiUSBXp USB driver (a Windows DLL) and for the unit behind it, so that the
 * program runs on Linux: built as libSiUSBXp.so beside the .exe, where Mono finds the
 * "SiUSBXp.dll" that modUSBTest.vb declares. Only the SI_* functions that the program calls are
 * here, with the signatures and return codes that modUSBTest.vb declares.
 *
 * The unit answers each 24-byte packet written to it with one 24-byte reply whose byte 0 echoes
 * the packet's sequence number. Byte 1 of the packet is the command:
 *   'W'  store byte 4 at EEPROM address byte2*256 + byte3
 *   'R'  reply byte 4 = the byte at that address
 *   'A'  reply byte 1 = the application type
 *   'a'  reply byte 2 = the application id's length, its characters from byte 3
 *   'I'  the six input pulse widths, 'O' the eight output pulse widths: two bytes each, low
 *        byte first, from reply byte 2
 *
 * Settings, from the environment:
 *   SIUSBXP_APP_ID      the unit's application id; unset or empty: no unit is connected
 *   SIUSBXP_APP_TYPE    the application type, a number from 0 to 255 (unset: 0)
 *   SIUSBXP_EEPROM      the EEPROM image file, 4096 bytes, read at SI_Open and saved at each
 *                       'W'; while it is missing the unit starts erased (all bytes &HFF)
 *   SIUSBXP_PULSES      a text file of 14 pulse widths in microseconds: inputs A E R P 5 X,
 *                       front outputs Ep A E P, rear outputs Ep A E P; read at each 'I' and
 *                       'O', a missing number reads as 0
 */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define SI_SUCCESS 0
#define SI_DEVICE_NOT_FOUND 255
#define SI_INVALID_HANDLE 1
#define SI_INVALID_REQUEST_LENGTH 7
#define SI_READ_TIMED_OUT 13
#define SI_RX_QUEUE_EMPTY 0
#define SI_RX_QUEUE_READY 2

#define PACKET_SIZE 24
#define EEPROM_SIZE 4096
#define HANDLE 1
#define PULSE_COUNT 14
#define INPUT_COUNT 6
#define OUTPUT_COUNT 8

static unsigned char eeprom[EEPROM_SIZE];
static unsigned char reply[PACKET_SIZE];
static int32_t reply_length;
static int device_open;

static int is_open(uint32_t handle)
{
    return device_open && handle == HANDLE;
}

static const char *app_id(void)
{
    const char *id = getenv("SIUSBXP_APP_ID");
    return (id != NULL && *id != '\0') ? id : NULL;
}

static void save_eeprom(void)
{
    const char *path = getenv("SIUSBXP_EEPROM");
    FILE *file;
    if (path == NULL || (file = fopen(path, "wb")) == NULL)
        return;
    fwrite(eeprom, 1, EEPROM_SIZE, file);
    fclose(file);
}

/* Puts count pulse widths, starting with the first'th of the file, into the reply. */
static void reply_pulse_widths(int first, int count)
{
    const char *path = getenv("SIUSBXP_PULSES");
    FILE *file = path != NULL ? fopen(path, "r") : NULL;
    long widths[PULSE_COUNT] = {0};
    int i;
    for (i = 0; file != NULL && i < PULSE_COUNT && fscanf(file, "%ld", &widths[i]) == 1; i++)
        ;
    if (file != NULL)
        fclose(file);
    for (i = 0; i < count; i++) {
        reply[2 + 2 * i] = (unsigned char)(widths[first + i] & 0xFF);
        reply[3 + 2 * i] = (unsigned char)((widths[first + i] >> 8) & 0xFF);
    }
}

int32_t SI_GetNumDevices(int32_t *num_devices)
{
    *num_devices = app_id() != NULL ? 1 : 0;
    return SI_SUCCESS;
}

int32_t SI_Open(uint32_t device, uint32_t *handle)
{
    const char *path = getenv("SIUSBXP_EEPROM");
    FILE *file;
    if (app_id() == NULL || device != 0)
        return SI_DEVICE_NOT_FOUND;
    memset(eeprom, 0xFF, EEPROM_SIZE);
    if (path != NULL && (file = fopen(path, "rb")) != NULL) {
        size_t read = fread(eeprom, 1, EEPROM_SIZE, file);
        (void)read;
        fclose(file);
    }
    reply_length = 0;
    device_open = 1;
    *handle = HANDLE;
    return SI_SUCCESS;
}

int32_t SI_Close(uint32_t handle)
{
    if (!is_open(handle))
        return SI_INVALID_HANDLE;
    device_open = 0;
    return SI_SUCCESS;
}

int16_t SI_FlushBuffers(int32_t handle, unsigned char flush_tx, unsigned char flush_rx)
{
    (void)flush_tx;
    if (!is_open(handle))
        return SI_INVALID_HANDLE;
    if (flush_rx)
        reply_length = 0;
    return SI_SUCCESS;
}

int32_t SI_Write(uint32_t handle, unsigned char *buffer, int32_t length, int32_t *written, int32_t overlapped)
{
    const char *id;
    const char *type = getenv("SIUSBXP_APP_TYPE");
    unsigned address;
    size_t id_length;
    (void)overlapped;
    *written = 0;
    if (!is_open(handle))
        return SI_INVALID_HANDLE;
    if (length != PACKET_SIZE)
        return SI_INVALID_REQUEST_LENGTH;

    memset(reply, 0, PACKET_SIZE);
    reply[0] = buffer[0];
    /* The address lines wrap, as an EEPROM's do. */
    address = (buffer[2] * 256u + buffer[3]) % EEPROM_SIZE;
    switch (buffer[1]) {
    case 'W':
        eeprom[address] = buffer[4];
        save_eeprom();
        break;
    case 'R':
        reply[4] = eeprom[address];
        break;
    case 'A':
        reply[1] = (unsigned char)(type != NULL ? atoi(type) : 0);
        break;
    case 'a':
        id = app_id();
        id_length = id != NULL ? strlen(id) : 0;
        if (id_length > PACKET_SIZE - 3)
            id_length = PACKET_SIZE - 3;
        reply[2] = (unsigned char)id_length;
        if (id_length > 0)
            memcpy(reply + 3, id, id_length);
        break;
    case 'I':
        reply_pulse_widths(0, INPUT_COUNT);
        break;
    case 'O':
        reply_pulse_widths(INPUT_COUNT, OUTPUT_COUNT);
        break;
    }
    reply_length = PACKET_SIZE;
    *written = length;
    return SI_SUCCESS;
}

int32_t SI_CheckRXQueue(uint32_t handle, uint32_t *bytes_in_queue, uint32_t *queue_status)
{
    if (!is_open(handle))
        return SI_INVALID_HANDLE;
    *bytes_in_queue = (uint32_t)reply_length;
    *queue_status = reply_length > 0 ? SI_RX_QUEUE_READY : SI_RX_QUEUE_EMPTY;
    return SI_SUCCESS;
}

int32_t SI_Read(uint32_t handle, unsigned char *buffer, int32_t length, int32_t *bytes_read, int32_t overlapped)
{
    int32_t count = length < reply_length ? length : reply_length;
    (void)overlapped;
    *bytes_read = 0;
    if (!is_open(handle))
        return SI_INVALID_HANDLE;
    if (count <= 0)
        return SI_READ_TIMED_OUT;
    memcpy(buffer, reply, (size_t)count);
    memmove(reply, reply + count, (size_t)(reply_length - count));
    reply_length -= count;
    *bytes_read = count;
    return SI_SUCCESS;
}
