/* Stand-in for the U421 USB interface board and its Windows DLL, USBm.dll: neither can be had
 * here. Built with gcc into libUSBm.so, which Mono loads for "USBm.dll". It holds only the
 * functions that Form1 calls, each returning 1 on success and 0 when it fails.
 *
 * The board is plugged in when the environment variable USBM_ADC names a file that exists. That
 * file stands in for the MAX1168's eight inputs: eight whole numbers, the 16-bit codes (0 to
 * 65535) of channels 0 to 7, read again at the start of every SPI frame. The identity strings
 * and IDs are the stand-in's own. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

static int found;                   /* boards counted by USBm_FindDevices */
static unsigned char latch[2];      /* port A (bits 0-7) and port B (bits 8-15) */
static int frame_pos;               /* bytes exchanged since the chip select went low */
static unsigned short codes[8];

#define CHIP_SELECT_HIGH (latch[1] & 1) /* bit 8, the MAX1168's chip select, active low */

static int valid(unsigned char device) { return device < found; }

static short fill(unsigned char device, char *buffer, const char *text)
{
    if (!valid(device)) return 0;
    snprintf(buffer, 256, "%s", text);
    return 1;
}

short USBm_Version(char *versionstring)
{
    snprintf(versionstring, 256, "USBm stand-in version 1");
    return 1;
}

short USBm_FindDevices(void)
{
    const char *path = getenv("USBM_ADC");
    found = path && access(path, F_OK) == 0;
    return found;
}

short USBm_DeviceValid(unsigned char device) { return valid(device); }
short USBm_DeviceVID(unsigned char device) { return valid(device) ? 0x5354 : 0; }
short USBm_DevicePID(unsigned char device) { return valid(device) ? 0x421 : 0; }
short USBm_DeviceDID(unsigned char device) { return valid(device) ? 0x100 : 0; }

short USBm_DeviceMfr(unsigned char device, char *manufacturer)
{
    return fill(device, manufacturer, "Stand-in maker");
}

short USBm_DeviceProd(unsigned char device, char *product)
{
    return fill(device, product, "U421 stand-in");
}

short USBm_DeviceSer(unsigned char device, char *serial)
{
    return fill(device, serial, "STAND-IN-0001");
}

short USBm_WriteA(unsigned char device, unsigned char data)
{
    if (!valid(device)) return 0;
    latch[0] = data;
    return 1;
}

short USBm_WriteB(unsigned char device, unsigned char data)
{
    if (!valid(device)) return 0;
    latch[1] = data;
    return 1;
}

/* No pin is driven here, so the directions are only accepted. */
short USBm_DirectionA(unsigned char device, unsigned char dir0, unsigned char dir1) { return valid(device); }
short USBm_DirectionB(unsigned char device, unsigned char dir0, unsigned char dir1) { return valid(device); }
short USBm_InitSPI(unsigned char device, unsigned char data) { return valid(device); }

short USBm_SetBit(unsigned char device, unsigned char bit)
{
    if (!valid(device) || bit > 15) return 0;
    latch[bit / 8] |= 1 << (bit % 8);
    if (bit == 8) frame_pos = 0; /* raising the chip select ends the frame */
    return 1;
}

short USBm_ResetBit(unsigned char device, unsigned char bit)
{
    if (!valid(device) || bit > 15) return 0;
    latch[bit / 8] &= ~(1 << (bit % 8));
    return 1;
}

static int read_codes(void)
{
    FILE *f = fopen(getenv("USBM_ADC"), "r");
    long value;
    int i;
    memset(codes, 0, sizeof codes);
    if (!f) return 0;
    for (i = 0; i < 8 && fscanf(f, "%ld", &value) == 1; i++)
        codes[i] = (unsigned short)value;
    fclose(f);
    return 1;
}

/* Exchanges *count bytes in place: each byte sent is replaced by the byte the ADC answers. The
 * first byte of a frame is the command, on which the inputs are read; after it and one more
 * byte come channels 0 to 7, high byte first. */
short USBm_SPIMaster(unsigned char device, unsigned char *count, unsigned char *data)
{
    int i, k, ok = 1;
    if (!valid(device)) return 0;
    for (i = 0; i < *count; i++) {
        if (CHIP_SELECT_HIGH) {
            data[i] = 0;
            continue;
        }
        if (frame_pos == 0) ok = read_codes();
        k = frame_pos++ - 2;
        data[i] = k < 0 || k >= 16 ? 0 : k % 2 ? codes[k / 2] & 0xFF : codes[k / 2] >> 8;
    }
    return ok;
}
