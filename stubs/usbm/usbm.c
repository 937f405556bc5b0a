/* Stand-in for USBm.dll, the board's Windows driver DLL, which is not to be had here: only the
   entry points that Form1 calls. The board is the key=value file named by USBM_BOARD (product,
   serial, pid, did, porta); with no such variable or file there is no board. Each call reads the
   file afresh. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

/* Copies the value of key from the board file into out (size bytes), empty when the file has no
   such key; returns 0 when there is no board. */
static int board_value(const char *key, char *out, size_t size)
{
    const char *path = getenv("USBM_BOARD");
    char line[256];
    size_t keylen = strlen(key);
    FILE *file = path ? fopen(path, "r") : NULL;
    if (!file)
        return 0;
    out[0] = '\0';
    while (fgets(line, sizeof line, file))
        if (strncmp(line, key, keylen) == 0 && line[keylen] == '=') {
            line[strcspn(line, "\r\n")] = '\0';
            snprintf(out, size, "%s", line + keylen + 1);
        }
    fclose(file);
    return 1;
}

/* A number in decimal or 0x hex. */
static long number_of(const char *text)
{
    return strncmp(text, "0x", 2) == 0 || strncmp(text, "0X", 2) == 0
        ? strtol(text + 2, NULL, 16) : strtol(text, NULL, 10);
}

static long board_number(const char *key)
{
    char text[256];
    board_value(key, text, sizeof text);
    return number_of(text);
}

short USBm_FindDevices(void)
{
    char text[256];
    return (short)board_value("product", text, sizeof text);
}

short USBm_DeviceProd(unsigned char device, char *product)
{
    return (short)(device == 0 && board_value("product", product, 256));
}

short USBm_DeviceSer(unsigned char device, char *serial)
{
    return (short)(device == 0 && board_value("serial", serial, 256));
}

short USBm_DevicePID(unsigned char device)
{
    return (short)(device == 0 ? board_number("pid") : 0);
}

short USBm_DeviceDID(unsigned char device)
{
    return (short)(device == 0 ? board_number("did") : 0);
}

short USBm_InitPorts(unsigned char device)
{
    return USBm_FindDevices() && device == 0;
}

short USBm_ReadA(unsigned char device, unsigned char *data)
{
    char text[256];
    if (device != 0 || !board_value("porta", text, sizeof text))
        return 0;
    *data = (unsigned char)number_of(text);
    return 1;
}
