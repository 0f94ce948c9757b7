/*
 * STAND-IN for the evaluation board and FTDI's FTD2XX driver, written from the program's
 * callers (src/FTDI_Module_Layer0_V1p2.vb, src/RW_Regs_USB_V1p2.vb) alone.  It is not FTDI's
 * code and not the board: it lets the program's own USB code run on a machine without them.
 *
 * Modelled:
 *  - One FT2232H listed as two devices: channel A (serial <serial>A) at index 0, channel B
 *    (<serial>B) at index 1; further devices (BELNODEX_STUB_DEVICES > 2) are other adapters.
 *  - MPSSE mode: each command is parsed and answered at once with exactly the reply bytes the
 *    real engine gives (81/83 -> 1 byte, shifting commands with the read bit -> their length,
 *    80/82/86/8A... -> nothing, an unknown opcode such as AA -> FA AA).
 *  - Channel A wiring: ADBUS0 SCK, ADBUS1 SDI, ADBUS2 SDO (from the chip), ADBUS3 SEN,
 *    ADBUS4-7 GPIO AD4-AD7, ACBUS0 the chip's CE/RSTB.  Pin levels persist and read back.
 *  - The chip's serial port: 64 registers of 24 bits, register 0 reads the chip ID.
 *    TALDAVEX mode: 32 bits while SEN is high: R/W, A5-A0, D23-D0, spare; a write is stored
 *    when SEN falls (register 0 keeps the ID), a read shifts D23-D0 out during bits 24-1.
 *    Open mode: 32 bits while SEN is low: D23-D0, A4-A0, chip address C2-C0 (000), latched
 *    when SEN rises; register 0 takes the read address, whose data the next frame shifts out
 *    in its first 24 bits.
 *  Nothing more: no timing, no analog behaviour.
 *
 * Settings (environment variables, read at FT_ListDevices and FT_OpenEx; each open starts
 * the board afresh with all registers 0 but the presets and the ID):
 *  BELNODEX_STUB_CHIP_ID  chip ID in hex read from register 0 (default 97375)
 *  BELNODEX_STUB_SERIAL   serial of the FT2232H without the channel letter (default FT7B0D1X)
 *  BELNODEX_STUB_DEVICES  number of devices listed (default 2; 0, 1 or 3 make the open fail)
 *  BELNODEX_STUB_REGS     preset registers, "addr=value,..." with decimal address and hex
 *                         value, e.g. "5=1234,31=2"
 */
#include <stdint.h>
#include <stdlib.h>
#include <string.h>
#include <stdio.h>

#define FT_OK 0
#define FT_INVALID_HANDLE 1
#define FT_DEVICE_NOT_FOUND 2
#define FT_DEVICE_NOT_OPENED 3
#define FT_INVALID_PARAMETER 6
#define FT_OTHER_ERROR 18

#define FT_LIST_NUMBER_ONLY 0x80000000u
#define FT_LIST_BY_INDEX 0x40000000u
#define FT_OPEN_BY_SERIAL_NUMBER 1
#define FT_OPEN_BY_DESCRIPTION 2

#define MAXDEV 8
#define SCK 0x01
#define SDI 0x02
#define SDO 0x04
#define SEN 0x08

typedef struct {
    int open, mpsse;
    uint8_t lo, lodir, hi, hidir;      /* pin levels and directions */
    uint8_t rx[65536 + 16];            /* bytes waiting for FT_Read */
    int nrx;
    uint8_t pend[65536 + 16];          /* written bytes not yet a whole command */
    int npend;
} channel;

static channel ch[MAXDEV];

/* the chip on channel A */
static uint32_t reg[64];
static uint64_t shift;                 /* bits clocked in this frame */
static int nbits;
static uint32_t tal_out;               /* TALDAVEX mode data shifted out on a read */
static uint32_t open_addr, open_out;   /* Open mode read address and the data shifted out */

static const char *env(const char *name, const char *def)
{
    const char *s = getenv(name);
    return s && *s ? s : def;
}

static int devices(void)
{
    int n = atoi(env("BELNODEX_STUB_DEVICES", "2"));
    return n < 0 ? 0 : n > MAXDEV ? MAXDEV : n;
}

static void serial(int i, char *out)
{
    if (i < 2)
        snprintf(out, 50, "%s%c", env("BELNODEX_STUB_SERIAL", "FT7B0D1X"), 'A' + i);
    else
        snprintf(out, 50, "FTOTHER%d", i);
}

static void description(int i, char *out)
{
    if (i < 2)
        snprintf(out, 50, "Dual RS232-HS %c", 'A' + i);
    else
        snprintf(out, 50, "USB Serial Converter");
}

static void chip_power_up(void)
{
    const char *p = env("BELNODEX_STUB_REGS", "");
    memset(reg, 0, sizeof reg);
    while (*p) {
        char *e;
        long a = strtol(p, &e, 10);
        if (*e == '=') {
            unsigned long v = strtoul(e + 1, &e, 16);
            if (a >= 0 && a < 64)
                reg[a] = v & 0xFFFFFF;
        }
        p = strchr(e, ',') ? strchr(e, ',') + 1 : "";
    }
    reg[0] = strtoul(env("BELNODEX_STUB_CHIP_ID", "97375"), NULL, 16) & 0xFFFFFF;
    shift = 0;
    nbits = 0;
    open_addr = 0;
    open_out = reg[0];
}

/* SEN changed level: a frame ends and the next one starts. */
static void chip_sen(int level)
{
    if (level) {
        /* Open mode frame ends: D23-D0, A4-A0, C2-C0 */
        if (nbits == 32 && (shift & 7) == 0) {
            uint32_t a = (shift >> 3) & 0x1F, d = (shift >> 8) & 0xFFFFFF;
            if (a == 0)
                open_addr = d & 0x3F;
            else
                reg[a] = d;
        }
    } else {
        /* TALDAVEX mode frame ends: R/W, A5-A0, D23-D0, spare */
        if (nbits == 32 && !(shift >> 31)) {
            uint32_t a = (shift >> 25) & 0x3F;
            if (a != 0)
                reg[a] = (shift >> 1) & 0xFFFFFF;
        }
        open_out = reg[open_addr];
    }
    shift = 0;
    nbits = 0;
}

/* One SCK pulse with the given SDI level; returns the SDO level the chip drives. */
static int chip_clock(int sen, int sdi)
{
    int i = nbits, sdo = 0;
    if (nbits < 32) {
        shift = (shift << 1) | (sdi & 1);
        nbits++;
    }
    if (sen) {
        if (i == 6)     /* R/W and A5-A0 are in: a read shifts the register out from bit 24 */
            tal_out = (shift >> 6 & 1) ? reg[shift & 0x3F] : 0;
        if (i >= 7 && i <= 30)
            sdo = tal_out >> (30 - i) & 1;
    } else if (i < 24) {
        sdo = open_out >> (23 - i) & 1;
    }
    return sdo;
}

static uint8_t sdo_level;              /* SDO as the chip last drove it */

static int sen_of(channel *c)
{
    return (c->lo & c->lodir & SEN) != 0;
}

static void reply(channel *c, uint8_t b)
{
    if (c->nrx < (int)sizeof c->rx)
        c->rx[c->nrx++] = b;
}

/* Length of the command at p (n bytes at hand), or 0 when more bytes must come first. */
static int command_length(const uint8_t *p, int n)
{
    uint8_t op = p[0];
    if (op == 0x80 || op == 0x82 || op == 0x86)
        return 3;
    if (op < 0x80 && !(op & 0x40) && (op & 0x30)) {
        if (op & 0x02)
            return 2 + ((op & 0x10) ? 1 : 0);
        if (n < 3)
            return 0;
        return 3 + ((op & 0x10) ? p[1] + p[2] * 256 + 1 : 0);
    }
    return 1;
}

/* Clocks nbit bits of data (MSB or LSB first as the opcode says); returns the bits read. */
static uint8_t shift_byte(channel *c, uint8_t op, uint8_t data, int nbit)
{
    uint8_t in = 0;
    for (int k = 0; k < nbit; k++) {
        int out = (op & 0x08) ? data >> k & 1 : data >> (7 - k) & 1;
        if (op & 0x10)
            c->lo = (c->lo & ~SDI) | (out ? SDI : 0);
        if (c == &ch[0] && (c->lodir & SCK))
            sdo_level = chip_clock(sen_of(c), (c->lo & SDI) != 0);
        if (op & 0x08)
            in = (in >> 1) | (sdo_level ? 0x80 : 0);
        else
            in = (in << 1) | sdo_level;
    }
    return in;
}

static void mpsse_command(channel *c, const uint8_t *p)
{
    uint8_t op = p[0];
    int old;
    switch (op) {
    case 0x80:
        old = sen_of(c);
        c->lo = p[1];
        c->lodir = p[2];
        if (c == &ch[0] && sen_of(c) != old)
            chip_sen(sen_of(c));
        return;
    case 0x82:
        c->hi = p[1];
        c->hidir = p[2];
        return;
    case 0x81:
        reply(c, (c->lo & c->lodir) | (c == &ch[0] && !(c->lodir & SDO) && sdo_level ? SDO : 0));
        return;
    case 0x83:
        reply(c, c->hi & c->hidir);
        return;
    case 0x84: case 0x85: case 0x86: case 0x87: case 0x8A: case 0x8B: case 0x8C: case 0x8D:
    case 0x96: case 0x97:
        return;
    }
    if (op < 0x80 && !(op & 0x40) && (op & 0x30)) {
        if (op & 0x02) {
            uint8_t in = shift_byte(c, op, (op & 0x10) ? p[2] : 0, (p[1] & 7) + 1);
            if (op & 0x20)
                reply(c, in);
        } else {
            int n = p[1] + p[2] * 256 + 1;
            for (int k = 0; k < n; k++) {
                uint8_t in = shift_byte(c, op, (op & 0x10) ? p[3 + k] : 0, 8);
                if (op & 0x20)
                    reply(c, in);
            }
        }
        return;
    }
    reply(c, 0xFA);                    /* bad command: FA and the opcode */
    reply(c, op);
}

static channel *get(int h)
{
    return h >= 1 && h <= MAXDEV && ch[h - 1].open ? &ch[h - 1] : NULL;
}

int FT_ListDevices(void *arg1, void *arg2, int dwFlags)
{
    unsigned flags = (unsigned)dwFlags;
    if (flags & FT_LIST_NUMBER_ONLY) {
        if (atoi(env("BELNODEX_STUB_DEVICES", "2")) < 0)
            return FT_OTHER_ERROR;     /* a negative setting: the driver fails to count */
        *(int32_t *)arg1 = devices();
        return FT_OK;
    }
    if (flags & FT_LIST_BY_INDEX) {
        int i = (int)(intptr_t)arg1;
        if (i < 0 || i >= devices())
            return FT_DEVICE_NOT_FOUND;
        if (flags & FT_OPEN_BY_DESCRIPTION)
            description(i, arg2);
        else
            serial(i, arg2);
        return FT_OK;
    }
    return FT_INVALID_PARAMETER;
}

int FT_OpenEx(const char *name, int flags, int32_t *handle)
{
    char s[64];
    for (int i = 0; i < devices(); i++) {
        if (flags == FT_OPEN_BY_DESCRIPTION)
            description(i, s);
        else
            serial(i, s);
        if (strcmp(s, name) == 0) {
            if (ch[i].open)
                return FT_DEVICE_NOT_OPENED;
            memset(&ch[i], 0, sizeof ch[i]);
            ch[i].open = 1;
            if (i == 0) {
                chip_power_up();
                sdo_level = 0;
            }
            *handle = i + 1;
            return FT_OK;
        }
    }
    return FT_DEVICE_NOT_FOUND;
}

int FT_Close(int handle)
{
    channel *c = get(handle);
    if (!c)
        return FT_INVALID_HANDLE;
    c->open = 0;
    return FT_OK;
}

int FT_GetQueueStatus(int handle, int32_t *rx)
{
    channel *c = get(handle);
    if (!c)
        return FT_INVALID_HANDLE;
    *rx = c->nrx;
    return FT_OK;
}

int FT_Write(int handle, const uint8_t *buf, int n, int32_t *written)
{
    channel *c = get(handle);
    int pos = 0, len;
    if (!c)
        return FT_INVALID_HANDLE;
    *written = n;
    if (!c->mpsse)
        return FT_OK;                  /* not in MPSSE mode: the bytes go out unanswered */
    if (n > (int)sizeof c->pend - c->npend)
        return FT_INVALID_PARAMETER;
    memcpy(c->pend + c->npend, buf, n);
    c->npend += n;
    while (pos < c->npend && (len = command_length(c->pend + pos, c->npend - pos)) != 0
           && pos + len <= c->npend) {
        mpsse_command(c, c->pend + pos);
        pos += len;
    }
    memmove(c->pend, c->pend + pos, c->npend - pos);
    c->npend -= pos;
    return FT_OK;
}

int FT_Read(int handle, uint8_t *buf, int n, int32_t *got)
{
    channel *c = get(handle);
    if (!c)
        return FT_INVALID_HANDLE;
    *got = n < c->nrx ? n : c->nrx;
    memcpy(buf, c->rx, *got);
    memmove(c->rx, c->rx + *got, c->nrx - *got);
    c->nrx -= *got;
    return FT_OK;
}

int FT_SetBitMode(int handle, uint8_t mask, uint8_t mode)
{
    channel *c = get(handle);
    if (!c)
        return FT_INVALID_HANDLE;
    c->mpsse = mode == 2;
    c->npend = 0;
    return FT_OK;
}

int FT_ResetDevice(int handle)
{
    channel *c = get(handle);
    if (!c)
        return FT_INVALID_HANDLE;
    c->nrx = 0;
    c->npend = 0;
    return FT_OK;
}

int FT_GetDeviceInfo(int handle, int64_t *type, int64_t *id, char *sn, char *desc, void *unused)
{
    channel *c = get(handle);
    if (!c)
        return FT_INVALID_HANDLE;
    *type = 6;                         /* FT2232H */
    *id = 0x04036010;                  /* VID 0403, PID 6010 */
    serial(c - ch, sn);
    description(c - ch, desc);
    return FT_OK;
}

int FT_SetLatencyTimer(int handle, uint8_t latency)
{
    return get(handle) ? FT_OK : FT_INVALID_HANDLE;
}
