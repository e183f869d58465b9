/*
 * Stand-in for the counter device and its Windows driver TUSBCNE1.DLL, which can't be had here.
 * It is not the real driver: it keeps each channel's settings in memory, counts at a fixed rate
 * while a channel runs, and writes every call with its arguments and result to standard error.
 * Which device IDs have a device attached is set by TUSBCNE1_IDS (a comma list, "0" when unset).
 * Build: gcc -shared -fPIC -o TUSBCNE1.DLL TUSBCNE1.c, and put it beside the program.
 */
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>

#define NDEV 16
#define NCH 3
#define RATE 100 /* pulses a second at multiplier 1 */

typedef struct {
    unsigned char inv[3], outinv[2], outmode[2], clear, mult, limmin, limmax, run;
    int preset[2];
    long long base; /* count when t0 was taken */
    double t0;
} channel;

static int opened[NDEV];
static channel chs[NDEV][NCH];

static double now(void)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return ts.tv_sec + ts.tv_nsec / 1e9;
}

static long long count(channel *c)
{
    if (!c->run) return c->base;
    long long pulses = (long long)((now() - c->t0) * RATE * (1 << c->mult));
    return c->inv[0] ? c->base - pulses : c->base + pulses;
}

/* Fixes the count so far before a change of what it depends on. */
static void settle(channel *c)
{
    c->base = count(c);
    c->t0 = now();
}

static short attached(short id)
{
    const char *ids = getenv("TUSBCNE1_IDS");
    char buf[256], *tok;
    snprintf(buf, sizeof buf, "%s", ids ? ids : "0");
    for (tok = strtok(buf, ","); tok; tok = strtok(NULL, ","))
        if (atoi(tok) == id) return 1;
    return 0;
}

/* 7 when id is not open, 8 when ch or a flag is out of range, else 0. */
static short check(short id, unsigned char ch, int flag, int maxflag)
{
    if (id < 0 || id >= NDEV || !opened[id]) return 7;
    if (ch >= NCH || flag > maxflag) return 8;
    return 0;
}

static short logret(short ret, const char *fmt, ...)
{
    va_list ap;
    va_start(ap, fmt);
    vfprintf(stderr, fmt, ap);
    va_end(ap);
    fprintf(stderr, " -> %d\n", ret);
    return ret;
}

short Tusbs03cne1_Device_Open(short id)
{
    short ret = 0;
    if (id < 0 || id >= NDEV) ret = 1;
    else if (!attached(id)) ret = 6;
    else if (opened[id]) ret = 3;
    else {
        opened[id] = 1;
        memset(chs[id], 0, sizeof chs[id]);
    }
    return logret(ret, "Device_Open(%d)", id);
}

void Tusbs03cne1_Device_Close(short id)
{
    if (id >= 0 && id < NDEV) opened[id] = 0;
    fprintf(stderr, "Device_Close(%d)\n", id);
}

short Tusbs03cne1_InputInverter(short id, unsigned char ch, unsigned char a, unsigned char b, unsigned char z)
{
    short ret = check(id, ch, a > b ? (a > z ? a : z) : (b > z ? b : z), 1);
    if (!ret) {
        channel *c = &chs[id][ch];
        settle(c);
        c->inv[0] = a; c->inv[1] = b; c->inv[2] = z;
    }
    return logret(ret, "InputInverter(%d, %d, A=%d, B=%d, Z=%d)", id, ch, a, b, z);
}

short Tusbs03cne1_OutputInverter(short id, unsigned char ch, unsigned char out1, unsigned char out2)
{
    short ret = check(id, ch, out1 > out2 ? out1 : out2, 1);
    if (!ret) { chs[id][ch].outinv[0] = out1; chs[id][ch].outinv[1] = out2; }
    return logret(ret, "OutputInverter(%d, %d, OUT1=%d, OUT2=%d)", id, ch, out1, out2);
}

short Tusbs03cne1_OutputMode(short id, unsigned char ch, unsigned char mode1, unsigned char mode2)
{
    short ret = check(id, ch, mode1 > mode2 ? mode1 : mode2, 1);
    if (!ret) { chs[id][ch].outmode[0] = mode1; chs[id][ch].outmode[1] = mode2; }
    return logret(ret, "OutputMode(%d, %d, MODE1=%d, MODE2=%d)", id, ch, mode1, mode2);
}

short Tusbs03cne1_SelClearEvent(short id, unsigned char ch, unsigned char eventtype)
{
    short ret = check(id, ch, eventtype, 2);
    if (!ret) chs[id][ch].clear = eventtype;
    return logret(ret, "SelClearEvent(%d, %d, %d)", id, ch, eventtype);
}

short Tusbs03cne1_SelMultiplier(short id, unsigned char ch, unsigned char multiple)
{
    short ret = check(id, ch, multiple, 2);
    if (!ret) { settle(&chs[id][ch]); chs[id][ch].mult = multiple; }
    return logret(ret, "SelMultiplier(%d, %d, %d)", id, ch, multiple);
}

short Tusbs03cne1_SetLimitter(short id, unsigned char ch, unsigned char minlim, unsigned char maxlim)
{
    short ret = check(id, ch, minlim > maxlim ? minlim : maxlim, 1);
    if (!ret) { chs[id][ch].limmin = minlim; chs[id][ch].limmax = maxlim; }
    return logret(ret, "SetLimitter(%d, %d, %d, %d)", id, ch, minlim, maxlim);
}

short Tusbs03cne1_WritePresetData(short id, unsigned char ch, int *data)
{
    short ret = check(id, ch, 0, 0);
    if (!ret) { chs[id][ch].preset[0] = data[0]; chs[id][ch].preset[1] = data[1]; }
    return logret(ret, "WritePresetData(%d, %d, {%d, %d})", id, ch, data[0], data[1]);
}

short Tusbs03cne1_ForcedClear(short id, unsigned char ch)
{
    short ret = check(id, ch, 0, 0);
    if (!ret) { chs[id][ch].base = 0; chs[id][ch].t0 = now(); }
    return logret(ret, "ForcedClear(%d, %d)", id, ch);
}

short Tusbs03cne1_RunStop(short id, unsigned char ch, unsigned char runstop)
{
    short ret = check(id, ch, runstop, 1);
    if (!ret) { settle(&chs[id][ch]); chs[id][ch].run = runstop; }
    return logret(ret, "RunStop(%d, %d, %d)", id, ch, runstop);
}

short Tusbs03cne1_ReadCountCh(short id, unsigned char ch, int *data, unsigned char *direction)
{
    short ret = check(id, ch, 0, 0);
    if (!ret) {
        *data = (int)count(&chs[id][ch]);
        *direction = chs[id][ch].inv[0] ? 0 : 1;
        return logret(ret, "ReadCountCh(%d, %d) = %d, direction %d", id, ch, *data, *direction);
    }
    return logret(ret, "ReadCountCh(%d, %d)", id, ch);
}
