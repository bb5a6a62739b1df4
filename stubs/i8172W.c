/*
 * Stand-in for the card's driver library i8172W.dll, which these machines lack: a loopback test
 * bench, not the driver. Built as libi8172W.so; Mono loads it for DllImport("i8172W.dll") when
 * LD_LIBRARY_PATH holds stubs/. It exports the entry points that XPAC_IO.i8172W declares.
 * Per slot 1-7 and port 0-1: input group g reads output group g; analog in channel c of group g
 * reads analog out channel c of output group g (channels 4-15 read 0 V). Voltages are held as
 * 12-bit codes over -10..10 V. Initial clears a slot and makes it ready; a call on a slot that is
 * not ready, or with anything out of range, returns non-zero and changes nothing.
 */
#include <stdint.h>
#include <string.h>

#define SLOTS 7
#define PORTS 2
#define GROUPS 8
#define AO_CHANNELS 4
#define AI_CHANNELS 16
#define BIT_12 12          /* _i8172W.BitMode.Bit_12 */
#define MINUS10_10V 0      /* _i8172W.FR2024_Type and FR2017_Type .minus10_10V */

enum { OK = 0, ERR_SLOT = 1, ERR_NOT_READY = 2, ERR_PORT = 3, ERR_GROUP = 4, ERR_CHANNEL = 5,
       ERR_BIT_MODE = 6, ERR_RANGE = 7 };

static int ready[SLOTS + 1];
static uint32_t words[SLOTS + 1][PORTS][GROUPS];
static int16_t codes[SLOTS + 1][PORTS][GROUPS][AO_CHANNELS];

static int check(int slot, int port, int group)
{
    if (slot < 1 || slot > SLOTS) return ERR_SLOT;
    if (!ready[slot]) return ERR_NOT_READY;
    if (port < 0 || port >= PORTS) return ERR_PORT;
    if (group < 0 || group >= GROUPS) return ERR_GROUP;
    return OK;
}

/* The checks of an analog call, on a module with the given number of channels. */
static int check_analog(int slot, int port, int group, int bitMode, int type, short ch, int channels)
{
    int err = check(slot, port, group);
    if (err != OK) return err;
    if (ch < 0 || ch >= channels) return ERR_CHANNEL;
    if (bitMode != BIT_12) return ERR_BIT_MODE;
    if (type != MINUS10_10V) return ERR_RANGE;
    return OK;
}

int Initial(int slot)
{
    if (slot < 1 || slot > SLOTS) return ERR_SLOT;
    memset(words[slot], 0, sizeof words[slot]);
    memset(codes[slot], 0, sizeof codes[slot]);
    ready[slot] = 1;
    return OK;
}

int WriteDOGroup(int slot, int port, int group, uint32_t data)
{
    int err = check(slot, port, group);
    if (err == OK) words[slot][port][group] = data;
    return err;
}

uint32_t ReadDIGroup(int slot, int port, int group)
{
    return check(slot, port, group) == OK ? words[slot][port][group] : 0;
}

int WriteDOGroupInDIO(int slot, int port, int group, uint32_t data)
{
    return WriteDOGroup(slot, port, group, data);
}

uint32_t ReadDIGroupInDIO(int slot, int port, int group)
{
    return ReadDIGroup(slot, port, group);
}

int WriteAOFloat(int slot, int port, int group, int bitMode, short ch, int type, float value, int upDownMode)
{
    double code;
    int err = check_analog(slot, port, group, bitMode, type, ch, AO_CHANNELS);
    (void)upDownMode;
    if (err != OK) return err;
    code = value * 2047.0 / 10.0;
    code = (double)(long)(code < 0 ? code - 0.5 : code + 0.5);   /* to the nearest */
    if (code > 2047) code = 2047;
    if (code < -2048) code = -2048;
    codes[slot][port][group][ch] = (int16_t)code;
    return OK;
}

int ReadAI(int slot, int port, int group, int bitMode, int type, short ch, float *value)
{
    int err = check_analog(slot, port, group, bitMode, type, ch, AI_CHANNELS);
    if (err != OK) return err;
    *value = ch < AO_CHANNELS ? (float)(codes[slot][port][group][ch] * 10.0 / 2047.0) : 0.0f;
    return OK;
}
