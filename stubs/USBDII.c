/* Stand-in for the Windows USB HID driver DLL USBDII and the one lab board behind it.
 * Not the real driver: it keeps the board's state in this process. The board sits at S2
 * position 0. Its input pins (JP3-In) come from the environment variable USBDII_IN (0 to 255),
 * its eight ADC channels from USBDII_ADC (eight whole numbers separated by spaces); both are
 * read at each call, and unset or missing values read as 0. Each output byte (JP3-Out) is
 * printed to standard error. Form1 calls these under the decorated names, which
 * FunctionTest.exe.config maps to the plain ones. BOOL is int, as in Windows. */
#include <stdio.h>
#include <stdlib.h>

#define BOARD_HANDLE 1

static int board_open;
static unsigned char out_pins;

static int is_board(int handle)
{
    return board_open && handle == BOARD_HANDLE;
}

int hid_OpenDevice(int card_type, int card_id)
{
    (void)card_type;
    if (card_id != 0)
        return -1;
    board_open = 1;
    return BOARD_HANDLE;
}

int hid_CloseDevice(int handle)
{
    if (!is_board(handle))
        return 0;
    board_open = 0;
    return 1;
}

int hid_GetDigitalByte(int handle, int address, int *data)
{
    const char *in = getenv("USBDII_IN");
    (void)address;
    if (!is_board(handle))
        return 0;
    *data = in ? atoi(in) & 0xFF : 0;
    return 1;
}

int hid_SetDigitalByte(int handle, int address, unsigned char data)
{
    (void)address;
    if (!is_board(handle))
        return 0;
    out_pins = data;
    fprintf(stderr, "USBDII: JP3-Out = %d\n", out_pins);
    return 1;
}

int hid_GetAnalogChannel(int handle, int channel, int *data)
{
    const char *adc = getenv("USBDII_ADC");
    char *end;
    long value = 0;
    int i;
    if (!is_board(handle) || channel < 0 || channel > 7)
        return 0;
    for (i = 0; adc && i <= channel; i++) {
        value = strtol(adc, &end, 10);
        if (end == adc) {
            value = 0;
            break;
        }
        adc = end;
    }
    *data = (int)value;
    return 1;
}
