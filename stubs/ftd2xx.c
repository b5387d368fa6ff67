/*
 * Stand-in for the FTDI D2XX driver (FTD2XX.DLL), with one USB adapter and one ignition
 * controller on its line. It is not the driver and not the controller: it holds only the FT_
 * calls that src/FTD2XX_mod.vb declares, and answers the commands of src/AVRcommand_mod.vb
 * from the controller's memory, so that the program's own code runs unchanged.
 *
 * The memory is the file that the environment variable FTD2XX_STUB_MEMORY names: a line of
 * settings memory, then a line of live values, each a list of two-digit hex bytes separated by
 * spaces. The file is loaded when the adapter is opened and written back after each write to
 * settings memory. With the variable unset, or the file unreadable, there is no adapter; with
 * an empty first line no controller is on the line (CTS low). An address beyond the bytes that
 * the file holds gets no answer.
 *
 * Build: gcc -shared -fPIC -o FTD2XX.DLL ftd2xx.c
 */
#include <stdio.h>
#include <stdlib.h>

typedef unsigned int DWORD;
typedef DWORD FT_STATUS;
enum { FT_OK = 0, FT_INVALID_HANDLE = 1, FT_DEVICE_NOT_FOUND = 2 };

static struct {
    int open;
    unsigned char settings[2048];
    DWORD settings_size;
    unsigned char live[256];
    DWORD live_size;
    unsigned char command[3];
    DWORD command_size;
    unsigned char answer[64];
    DWORD answer_size;
    DWORD pointer;
} the;

static DWORD load_line(char **text, unsigned char *memory, DWORD capacity)
{
    DWORD size = 0;
    char *end;

    for (;;) {
        while (**text == ' ' || **text == '\t' || **text == '\r')
            (*text)++;
        if (**text == '\0' || **text == '\n' || size == capacity)
            break;
        memory[size++] = (unsigned char)strtoul(*text, &end, 16);
        if (end == *text)
            break;
        *text = end;
    }
    while (**text != '\0' && *(*text)++ != '\n')
        ;
    return size;
}

static int load(void)
{
    static char text[16384];
    const char *path = getenv("FTD2XX_STUB_MEMORY");
    FILE *file = path ? fopen(path, "r") : NULL;
    char *next = text;

    if (!file)
        return 0;
    text[fread(text, 1, sizeof text - 1, file)] = '\0';
    fclose(file);
    the.settings_size = load_line(&next, the.settings, sizeof the.settings);
    the.live_size = load_line(&next, the.live, sizeof the.live);
    return 1;
}

static void save_line(FILE *file, const unsigned char *memory, DWORD size)
{
    DWORD i;

    for (i = 0; i < size; i++)
        fprintf(file, i ? " %02x" : "%02x", memory[i]);
    fputc('\n', file);
}

static void save(void)
{
    FILE *file = fopen(getenv("FTD2XX_STUB_MEMORY"), "w");

    if (!file)
        return;
    save_line(file, the.settings, the.settings_size);
    save_line(file, the.live, the.live_size);
    fclose(file);
}

static void answer(unsigned char letter, int with_byte, unsigned char byte)
{
    the.answer[the.answer_size++] = letter;
    if (with_byte)
        the.answer[the.answer_size++] = byte;
}

/* Runs the command gathered so far once it is whole. */
static void controller(void)
{
    const unsigned char *c = the.command;
    DWORD whole = c[0] == 'A' ? 3 : c[0] == 'W' ? 2 : 1;

    if (the.command_size < whole)
        return;
    the.command_size = 0;
    if (the.answer_size > sizeof the.answer - 2)
        return;
    switch (c[0]) {
    case 'A':
        the.pointer = c[1] | c[2] << 8;
        answer('A', 0, 0);
        break;
    case 'E':
        if (the.pointer < the.settings_size)
            answer('E', 1, the.settings[the.pointer++]);
        break;
    case 'W':
        if (the.pointer < the.settings_size) {
            the.settings[the.pointer++] = c[1];
            save();
            answer('W', 0, 0);
        }
        break;
    case 'D':
        if (the.pointer < the.live_size)
            answer('D', 1, the.live[the.pointer++]);
        break;
    case 'S':
        answer('S', 0, 0);
        break;
    }
}

static int valid(void *handle)
{
    return handle == (void *)&the && the.open;
}

FT_STATUS FT_Open(int device, void **handle)
{
    if (device != 0 || !load())
        return FT_DEVICE_NOT_FOUND;
    the.open = 1;
    the.command_size = the.answer_size = the.pointer = 0;
    *handle = &the;
    return FT_OK;
}

FT_STATUS FT_SetBaudRate(void *handle, DWORD baud_rate)
{
    (void)baud_rate;
    return valid(handle) ? FT_OK : FT_INVALID_HANDLE;
}

FT_STATUS FT_SetDataCharacteristics(void *handle, unsigned char word_length, unsigned char stop_bits, unsigned char parity)
{
    (void)word_length, (void)stop_bits, (void)parity;
    return valid(handle) ? FT_OK : FT_INVALID_HANDLE;
}

FT_STATUS FT_SetTimeouts(void *handle, DWORD read_timeout, DWORD write_timeout)
{
    (void)read_timeout, (void)write_timeout;
    return valid(handle) ? FT_OK : FT_INVALID_HANDLE;
}

FT_STATUS FT_Write(void *handle, const unsigned char *buffer, DWORD size, DWORD *written)
{
    DWORD i;

    if (!valid(handle))
        return FT_INVALID_HANDLE;
    for (i = 0; i < size; i++) {
        the.command[the.command_size++] = buffer[i];
        controller();
    }
    *written = size;
    return FT_OK;
}

/* Hands over what the controller has answered; no wait, as if the read timeout had passed. */
FT_STATUS FT_Read(void *handle, unsigned char *buffer, DWORD size, DWORD *returned)
{
    DWORD i;

    if (!valid(handle))
        return FT_INVALID_HANDLE;
    *returned = size < the.answer_size ? size : the.answer_size;
    for (i = 0; i < the.answer_size; i++) {
        if (i < *returned)
            buffer[i] = the.answer[i];
        else
            the.answer[i - *returned] = the.answer[i];
    }
    the.answer_size -= *returned;
    return FT_OK;
}

FT_STATUS FT_GetModemStatus(void *handle, DWORD *modem_status)
{
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    *modem_status = the.settings_size > 0 ? 0x10 : 0;
    return FT_OK;
}

FT_STATUS FT_GetStatus(void *handle, DWORD *rx_queue, DWORD *tx_queue, DWORD *event_status)
{
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    *rx_queue = the.answer_size;
    *tx_queue = *event_status = 0;
    return FT_OK;
}

FT_STATUS FT_Purge(void *handle, DWORD mask)
{
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    if (mask & 1)
        the.answer_size = 0;
    if (mask & 2)
        the.command_size = 0;
    return FT_OK;
}
