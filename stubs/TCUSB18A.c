/*
 * Stand-in for the module's Windows driver TCUSB18A.dll, built as libTCUSB18A.so so that
 * Mono's DllImport of "TCUSB18A.dll" loads it. It simulates one TC/USB-18A module on a test
 * bench; it is not the real driver and talks to no device.
 *
 * The module is plugged in when TCUSB18A_SERIAL holds its serial number. Wiring of the bench:
 * S1-S4 drive E1-E4 and E5-E8, analog outputs 1-2 drive analog inputs 1-2 and 3-4. Each counter
 * counts the rising edges of its input. Outputs take effect, and inputs are read, on Refresh.
 *
 * Error codes: 1 wrong serial, 2 wrong module number, 3 no module, 4 module not open,
 * 5 channel out of range.
 */
#include <stdint.h>
#include <stdlib.h>
#include <string.h>

#define STUB_FIRMWARE_VERSION 2
#define STUB_DLL_VERSION 1

static struct {
    int opened;
    uint8_t outputs;
    uint32_t inputs;
    uint8_t counters[8];
    double ana_out[2], ana_in[4];
} module;

static int check(int badr)
{
    if (badr != 1)
        return 2;
    return module.opened ? 0 : 4;
}

int TCUSB18A_OpenN(int badr, uint32_t serial)
{
    const char *plugged = getenv("TCUSB18A_SERIAL");
    if (plugged == NULL || *plugged == '\0')
        return 3;
    if (badr != 1)
        return 2;
    if (strtoul(plugged, NULL, 10) != serial)
        return 1;
    memset(&module, 0, sizeof module);
    module.opened = 1;
    return 0;
}

int TCUSB18A_Close(int badr)
{
    int err = check(badr);
    if (err == 0)
        module.opened = 0;
    return err;
}

int TCUSB18A_Refresh(int badr)
{
    int err = check(badr);
    if (err != 0)
        return err;
    uint32_t outputs = module.outputs & 0x0F;
    uint32_t inputs = outputs | outputs << 4;
    for (int n = 0; n < 8; n++)
        if ((inputs & ~module.inputs) & (1u << n))
            module.counters[n]++;
    module.inputs = inputs;
    for (int n = 0; n < 4; n++)
        module.ana_in[n] = module.ana_out[n % 2];
    return 0;
}

int TCUSB18A_Output(int badr, uint8_t outputs)
{
    int err = check(badr);
    if (err == 0)
        module.outputs = outputs;
    return err;
}

int TCUSB18A_Input(int badr, uint32_t *inputs)
{
    int err = check(badr);
    if (err == 0)
        *inputs = module.inputs;
    return err;
}

int TCUSB18A_Counter(int badr, int n, uint8_t *value)
{
    int err = check(badr);
    if (err != 0)
        return err;
    if (n < 1 || n > 8)
        return 5;
    *value = module.counters[n - 1];
    return 0;
}

int TCUSB18A_AnaInVolts(int badr, int n, double *volts)
{
    int err = check(badr);
    if (err != 0)
        return err;
    if (n < 1 || n > 4)
        return 5;
    *volts = module.ana_in[n - 1];
    return 0;
}

int TCUSB18A_AnaOutVolts(int badr, int n, double volts)
{
    int err = check(badr);
    if (err != 0)
        return err;
    if (n < 1 || n > 2)
        return 5;
    module.ana_out[n - 1] = volts;
    return 0;
}

int TCUSB18A_Version(int badr, uint8_t *firmware, uint8_t *dll)
{
    int err = check(badr);
    if (err != 0)
        return err;
    *firmware = STUB_FIRMWARE_VERSION;
    *dll = STUB_DLL_VERSION;
    return 0;
}
