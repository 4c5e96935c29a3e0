/*
 * Stand-in for chrnob_32.dll, the native plant engine that RXMODEL calls through its Declare
 * statements. The real engine is not available; this plain stand-in lets the program run. It
 * holds the whole plant state in one table of floats, T[N], which RET_IC_DATA copies out and
 * SET_IC_DATA loads (an .ICD file is that table, N*4 bytes, little-endian IEEE singles).
 *
 * The table has four areas of H entries:
 *   T[i]        value   what the GET entry points return
 *   T[H + i]    target  what the SET entry points write; the value moves toward it
 *   T[2H + i]   kind    0 held as it is, 1 follows the target, 2 follows target * reactor power
 *   T[3H + i]   gate    0 none, else the value index whose value (0..1) multiplies the target
 * REACTRX(dt) steps every value of kind 1 or 2 toward its (gated, power-scaled) target with a
 * first-order lag of time constant TAU seconds, then derives the core values from power.
 *
 * Value blocks (index = block + the caller's index):
 *   HDR  0    time, units, parameters 1-3, budget, plot flag, xenon, list size, timers, ...
 *   CORE 64   power, setpoint, error, rates, mk, xenon/iodine, flux, rod moves, auto, maxima
 *   ROD  128  rods, fuel, bundles, thermal zones, profile, rupture, channel temps, isolation
 *   DRM  448  drum: pressure, temperature, level, steam flow, feed flow
 *   BYS  456  bypass      FED 464 feedwater     TRB 512 turbine (value), TRBM 576 (mode)
 *   DAR  640  deaerator (value), DARM 688 (mode)  CND 736 condensate/condenser
 *   IXCL 800  polishers   HEPA 832 filters      ECC 848 emergency cooling (8 groups of 26)
 *   SDP  1056 shutdown cooling temps/flows      SDC 1072 shutdown cooling pumps
 *   PMP  1088 main circulation pumps, CIRFLO 1094, VLV 1096 valves
 *   MAL  1112 malfunction states 1-100, MALC 1216 their repair costs
 *   PEN  1320 trend pens: variable, offset, colour (10 each)   CHN 1352 budget changes
 * Trend variables 1-30 (TVAR below) read value indices; the alarm list (ALARM below) watches them.
 */
#include <math.h>
#include <string.h>

#define H 2048
#define N (4 * H)
#define TAU 5.0f

#define HDR 0
#define CORE 64
#define ROD 128
#define FUL (ROD + 25)
#define BUN (ROD + 50)
#define THR (ROD + 75)
#define PRF (ROD + 100)
#define RUP (ROD + 125)
#define TEM (ROD + 150)
#define ISO (ROD + 225)
#define DRM 448
#define BYS 456
#define FED 464
#define TRB 512
#define TRBM 576
#define DAR 640
#define DARM 688
#define CND 736
#define IXCL 800
#define HEPA 832
#define ECC 848
#define SDP 1056
#define SDC 1072
#define PMP 1088
#define CIRF 1094
#define VLV 1096
#define MAL 1112
#define MALC 1216
#define PEN 1320
#define CHN 1352

/* Header slots */
#define TIME (HDR + 0)
#define UNITS (HDR + 1)
#define PAR (HDR + 2)     /* parameters 1..3 at PAR + 1..3 */
#define BUDGET (HDR + 6)
#define PLOT (HDR + 7)
#define XEON (HDR + 8)
#define LISTMAX (HDR + 9)
#define COST (HDR + 10)   /* cooldown timers 0..17 */
#define TIMS (HDR + 28)   /* STTIMS 2 x 8 */
#define SEED (HDR + 44)
/* Core slots */
#define POWER (CORE + 0)
#define SPT (CORE + 1)
#define ERR (CORE + 2)
#define RAT (CORE + 3)    /* 0..2 */
#define MK (CORE + 6)
#define XE (CORE + 6)     /* 1 xenon, 2 iodine */
#define FLX (CORE + 9)
#define MOV (CORE + 10)   /* 0..2 */
#define AUT (CORE + 13)   /* 0..3 */
#define TTCOR (CORE + 17)
#define TRM (CORE + 18)   /* 0..1 */
#define COR (CORE + 20)   /* 0..7 */
#define MAXP (CORE + 28)  /* 2 x 2 */

static float T[N];
#define VAL(i) T[i]
#define TGT(i) T[H + (i)]
#define KIND(i) T[2 * H + (i)]
#define GATE(i) T[3 * H + (i)]

static float clampf(float x, float lo, float hi) { return x < lo ? lo : x > hi ? hi : x; }
static void set_target(int i, float x) { if (i >= 0 && i < H) TGT(i) = x; }
/* A switch acts at once: its value and its target both take x. */
static void set_now(int i, float x) { VAL(i) = x; set_target(i, x); }

/* ---- the table ---- */
int GET_DATA_CNT(short *i) { (void)i; return N; }

int RET_IC_DATA(float *a, int *n)
{
    int k = *n < N ? *n : N;
    memcpy(a, T, k * sizeof(float));
    return k;
}

int SET_IC_DATA(float *a, int *n)
{
    if (*n != N)
        return -1;
    memcpy(T, a, N * sizeof(float));
    return N;
}

/* ---- the step ---- */
static unsigned int next_random(void)
{
    unsigned int s = (unsigned int)VAL(SEED) * 1103515245u + 12345u;
    VAL(SEED) = (float)(s % 16777216u);
    return s % 16777216u;
}

void REACTRX(float *dt_s)
{
    float dt = *dt_s, a = clampf(dt / TAU, 0, 1), p0 = VAL(POWER);
    int i;
    VAL(TIME) += dt;
    TGT(POWER) = VAL(SPT);
    for (i = 0; i < H; i++) {
        float t = TGT(i);
        if (KIND(i) < 0.5f)
            continue;
        if (KIND(i) > 1.5f)
            t *= VAL(POWER);
        if (GATE(i) >= 1 && GATE(i) < H)
            t *= clampf(VAL((int)GATE(i)), 0, 1);
        VAL(i) += (t - VAL(i)) * a;
    }
    /* The core: error, rate, reactivity and flux follow power; xenon follows it slowly. */
    VAL(ERR) = VAL(SPT) - VAL(POWER);
    VAL(RAT + 2) = dt > 0 ? (VAL(POWER) - p0) / dt : 0;
    VAL(MK) = VAL(ERR) * 10;
    VAL(FLX) = VAL(POWER);
    if (VAL(XEON) != 0) {
        VAL(XE + 2) += (VAL(POWER) - VAL(XE + 2)) * clampf(dt / 600, 0, 1);
        VAL(XE + 1) += (VAL(XE + 2) - VAL(XE + 1)) * clampf(dt / 900, 0, 1);
    }
    for (i = 0; i < 25; i++)
        VAL(THR + i) = VAL(POWER) * VAL(PRF + i);
    for (i = 0; i < 18; i++)
        if (VAL(COST + i) > 0)
            VAL(COST + i) = VAL(COST + i) > dt ? VAL(COST + i) - dt : 0;
    /* Random malfunctions: parameter 2 is their frequency (0 off .. 3 frequent), per hour. */
    if (VAL(PAR + 2) > 0 && next_random() % 3600000u < (unsigned int)(VAL(PAR + 2) * 1000 * dt)) {
        int m = 1 + (int)(next_random() % 100);
        if (VAL(MALC + m) > 0 && VAL(MAL + m) == 0)
            VAL(MAL + m) = 1;
    }
}

/* ---- plain families: value by index ---- */
#define GETTER(name, base, size) \
    float name(short *i) { return *i >= 0 && *i < (size) ? VAL((base) + *i) : 0; }
GETTER(GETBYS, BYS, 8)
GETTER(GETCND, CND, 64)
GETTER(GETFED, FED, 48)
GETTER(GETDRM, DRM, 8)
GETTER(IXCLGT, IXCL, 32)
GETTER(HEPAGT, HEPA, 16)
GETTER(GETTRM, TRM, 2)
GETTER(GETMOV, MOV, 3)
GETTER(GETRAT, RAT, 3)
GETTER(GETXE, XE, 3)

float GETSPT(void) { return VAL(SPT); }
float GETERR(void) { return VAL(ERR); }
float GETMK(void) { return VAL(MK); }
float GETFLX(void) { return VAL(FLX); }
short GETXEF(void) { return VAL(XEON) != 0 ? -1 : 0; }
void XEONOF(short *i) { VAL(XEON) = *i; }
short GTTCOR(void) { return (short)VAL(TTCOR); }
short GETAUT(short *j) { return *j >= 0 && *j < 4 ? (short)VAL(AUT + *j) : 0; }
float GETCOR(short *i, short *j, short *d) { (void)i; (void)j; return *d >= 0 && *d < 8 ? VAL(COR + *d) : 0; }
short GETMAX(short *p, short *i) { return *p >= 0 && *p < 2 && *i >= 1 && *i <= 2 ? (short)VAL(MAXP + *p * 2 + *i - 1) : 0; }

/* The 5 x 5 channel grid: I is the column and j the row. */
static int cell(short *i, short *j) { return *i >= 0 && *i < 5 && *j >= 0 && *j < 5 ? *j * 5 + *i : -1; }
float GETROD(short *i, short *j) { int c = cell(i, j); return c < 0 ? 0 : VAL(ROD + c); }
float GETFUL(short *i, short *j) { int c = cell(i, j); return c < 0 ? 0 : VAL(FUL + c); }
float GETPRF(short *i, short *j) { int c = cell(i, j); return c < 0 ? 0 : VAL(PRF + c); }
float GETTEM(short *i, short *j, short *d) { int c = cell(i, j); return c < 0 || *d < 0 || *d > 2 ? 0 : VAL(TEM + *d * 25 + c); }
float GETISO(short *i, short *j) { return *i >= 0 && *i < 3 && *j >= 0 && *j < 2 ? VAL(ISO + *j * 3 + *i) : 0; }

/* GETBUN(-1, -1) is the fuel remaining over the whole core. */
float GETBUN(short *i, short *j)
{
    int c = cell(i, j), k;
    float s = 0;
    if (c >= 0)
        return VAL(BUN + c);
    for (k = 0; k < 25; k++)
        s += VAL(FUL + k);
    return s / 25;
}

void GETTHR(float *zones) { memcpy(zones, &VAL(THR), 25 * sizeof(float)); }
float GETRUP(float *rup) { int k; float m = 0; for (k = 0; k < 25; k++) { rup[k] = VAL(RUP + k); if (rup[k] > m) m = rup[k]; } return m; }

/* Turbine and deaerator: the value goes to X, the mode is returned. */
short GETTRB(float *x, short *i) { if (*i < 0 || *i >= 64) return 0; *x = VAL(TRB + *i); return (short)VAL(TRBM + *i); }
short GETDAR(float *x, short *i) { if (*i < 0 || *i >= 48) return 0; *x = VAL(DAR + *i); return (short)VAL(DARM + *i); }

/* Deaerator controls: 1 is the level control mode, 8 and 15 are stepped by the spins, 3 is the
 * level setpoint, which value 1 shows. */
void SETDAR(float *x, short *i)
{
    if (*i == 1)
        VAL(DARM + 1) = *x;
    else if (*i == 8 || *i == 15)
        set_target(DAR + *i, TGT(DAR + *i) + *x);
    else if (*i >= 0 && *i < 48)
        set_target(DAR + *i, *x);
    if (*i == 3)
        set_now(DAR + 1, *x);
}

/* SETCND(x, i) switches condenser item i (0 circulating water on, 1 the breaker), whose state is
 * condensate value 21 + i. */
short SETCND(float *x, short *i)
{
    if (*i < 0 || *i > 10)
        return -1;
    set_now(CND + 21 + *i, *x);
    return 0;
}
short HEPAST(float *x, short *i) { if (*i < 0 || *i >= 16) return -1; set_target(HEPA + *i, *x); return 0; }

/* Polishers 1 and 2: 100 in service, 0 out, negative regenerating; 13/14 hold the state and
 * 3/4 the flow, which the state gates. */
short IXCLST(float *x, short *i)
{
    if (*i < 1 || *i > 2)
        return -1;
    set_now(IXCL + 12 + *i, *x);
    return 0;
}

/* Pumps 11..13 are the condensate pumps, whose states are condensate values 12..14. */
void SETPMP(short *i, short *on)
{
    if (*i >= 11 && *i <= 13)
        set_now(CND + 1 + *i, *on);
    else if (*i >= 0 && *i < 6)
        VAL(PMP + *i) = *on;
}

void GETPMP(short *state, float *flow)
{
    int k;
    for (k = 0; k < 6; k++)
        state[k] = (short)VAL(PMP + k);
    flow[0] = VAL(CIRF);
    flow[1] = VAL(CIRF + 1);
}

void GETVLV(float *v) { memcpy(v, &VAL(VLV), 12 * sizeof(float)); }

/* Emergency core cooling: group id holds 26 values; group 2 is the 5 x 5 seal table, group 4
 * the flows and valves (10 read). Group 6 gives one value: one caller passes a single Short for
 * it, and writing more would overrun that caller's variable. */
void GETECC(short *id, short *i, short *j, float *out)
{
    int n = *id == 2 ? 25 : *id == 4 ? 10 : *id == 6 ? 1 : 5;
    (void)i; (void)j;
    if (*id >= 0 && *id < 8)
        memcpy(out, &VAL(ECC + *id * 26), n * sizeof(float));
}

short SETECC(float *v, short *id, short *i, short *j)
{
    int k = *i * 5 + *j;
    if (*id < 0 || *id >= 8 || k < 0 || k >= 26)
        return -1;
    set_target(ECC + *id * 26 + k, *v);
    return 0;
}

/* Shutdown cooling: GETSDP(1 temperatures / 2 flows, out, loop 1/2) gives 3 values. */
void GETSDP(short *j, float *out, short *i)
{
    if (*j >= 1 && *j <= 2 && *i >= 1 && *i <= 2)
        memcpy(out, &VAL(SDP + (*j - 1) * 6 + (*i - 1) * 3), 3 * sizeof(float));
}

void GETSDC(short *j, float *out)
{
    if (*j >= 1 && *j <= 2)
        memcpy(out, &VAL(SDC + (*j - 1) * 6), 6 * sizeof(float));
}

/* ---- parameters, units, timers, budget and malfunctions ---- */
short GETPAR(short *i) { return *i >= 1 && *i <= 3 ? (short)VAL(PAR + *i) : 0; }
void SETPAR(short *i, short *v) { if (*i >= 1 && *i <= 3) VAL(PAR + *i) = *v; }
short GETUNI(void) { return (short)VAL(UNITS); }
void SETUNI(short *i) { VAL(UNITS) = *i; }
void COSTST(float *x, short *i) { if (*i >= 0 && *i < 18) VAL(COST + *i) = *x; }
void STTIMS(short *i, short *id) { if (*i >= 0 && *i < 2 && *id >= 0 && *id < 8) VAL(TIMS + *i * 8 + *id) = VAL(TIME); }
float CHNGET(float *x, short *i) { (void)x; return *i >= 1 && *i <= 16 ? VAL(CHN + *i - 1) : 0; }

/* GETMAL(n, 0) is the state (1 broken), GETMAL(n, 1) the repair cost. */
short GETMAL(short *n, short *id)
{
    if (*n < 1 || *n > 100)
        return 0;
    return (short)(*id == 1 ? VAL(MALC + *n) : VAL(MAL + *n));
}

/* SETMAL(n, 0) repairs: a broken item costs its repair price, refused (-1) when the budget is
 * short. */
short SETMAL(short *n, short *id)
{
    if (*n < 1 || *n > 100)
        return -1;
    if (*id == 0 && VAL(MAL + *n) != 0) {
        if (VAL(BUDGET) < VAL(MALC + *n))
            return -1;
        VAL(BUDGET) -= VAL(MALC + *n);
    }
    VAL(MAL + *n) = *id;
    return 0;
}

/* There are no video clips: the search for one always ends at once. */
short GETAVI(void *name, short *n) { (void)name; (void)n; return -1; }

/* ---- alarms ---- */
typedef struct { const char *text; int index; float limit; int high; } alarm_t;
static const alarm_t ALARM[] = {
    { "REACTOR POWER HIGH", POWER, 1.05f, 1 },
    { "POWER ERROR LARGE", ERR, 0.10f, 1 },
    { "DRUM LEVEL LOW", DRM + 2, 20.0f, 0 },
    { "DRUM LEVEL HIGH", DRM + 2, 80.0f, 1 },
    { "DRUM PRESSURE HIGH", DRM + 0, 7500.0f, 1 },
    { "DEAERATOR LEVEL LOW", DAR + 3, 20.0f, 0 },
    { "DEAERATOR LEVEL HIGH", DAR + 3, 80.0f, 1 },
    { "HOTWELL LEVEL LOW", CND + 34, 20.0f, 0 },
    { "HOTWELL LEVEL HIGH", CND + 34, 80.0f, 1 },
    { "CONDENSER VACUUM LOW", CND + 0, 90.0f, 1 },
    { "CONDUCTIVITY HIGH", IXCL + 15, 0.01f, 1 },
    { "STACK RADIATION HIGH", HEPA + 5, 0.01f, 1 },
};
#define NALARM ((int)(sizeof ALARM / sizeof ALARM[0]))
static int list[NALARM];          /* alarm numbers, in the order they came in */
static int active[NALARM], acked[NALARM], listed, newcount;

/* ALARST(n, 1) sets the number of list lines; ALARST(0, 0) acknowledges every alarm. */
void ALARST(short *v, short *i)
{
    int k;
    if (*i == 1)
        VAL(LISTMAX) = *v;
    else
        for (k = 0; k < NALARM; k++)
            acked[k] = 1;
    newcount = 0;
}

void DOALAR(void)
{
    int k, m;
    for (k = 0; k < NALARM; k++) {
        float v = VAL(ALARM[k].index);
        int on = ALARM[k].high ? v > ALARM[k].limit : v < ALARM[k].limit;
        if (on && !active[k]) {
            active[k] = 1, acked[k] = 0, newcount++;
            list[listed++] = k;
        } else if (!on && active[k]) {
            active[k] = 0;
            for (m = 0; m < listed; m++)
                if (list[m] == k) {
                    memmove(&list[m], &list[m + 1], (listed - m - 1) * sizeof(int));
                    listed--;
                    break;
                }
        }
    }
}

/* The list has at most LINES lines; ALARST sets how many are shown. */
#define LINES 30
static int lines(void) { int mx = (int)VAL(LISTMAX); return mx < 0 ? 0 : mx > LINES ? LINES : mx; }

/* 0: nonzero while an alarm is unacknowledged; -1: the list's lines; -2: the alarms in;
 * line n (1-based): its colour, 12 red unacknowledged, 14 yellow acknowledged, 0 empty. */
short ALARMS_COLR(short *n)
{
    if (*n == 0)
        return (short)newcount;
    if (*n == -1)
        return (short)lines();
    if (*n == -2)
        return (short)(listed < lines() ? listed : lines());
    if (*n >= 1 && *n <= listed)
        return acked[list[*n - 1]] ? 14 : 12;
    return 0;
}

static void fill(char *buf, const char *text)
{
    size_t len = strlen(buf), k;
    for (k = 0; k < len; k++)
        buf[k] = *text ? *text++ : ' ';
}

void ALARMS_GET(char *buf, short *n) { fill(buf, *n >= 1 && *n <= listed ? ALARM[list[*n - 1]].text : ""); }

/* ---- trends ---- */
typedef struct { const char *name, *metric, *american; int index; float lo, hi; } tvar_t;
static const tvar_t TVAR[30] = {
    { "REACTOR POWER", "%", "%", POWER, 0, 1.2f },
    { "POWER SETPOINT", "%", "%", SPT, 0, 1.2f },
    { "NEUTRON FLUX", "%", "%", FLX, 0, 1.2f },
    { "POWER ERROR", "%", "%", ERR, -0.2f, 0.2f },
    { "XENON", "%", "%", XE + 1, 0, 1.2f },
    { "IODINE", "%", "%", XE + 2, 0, 1.2f },
    { "DRUM PRESSURE", "KPA", "PSIG", DRM + 0, 0, 8000 },
    { "DRUM TEMPERATURE", "DEG C", "DEG F", DRM + 1, 0, 320 },
    { "DRUM LEVEL", "CM", "IN", DRM + 2, 0, 100 },
    { "STEAM FLOW", "KG/S", "KLB/H", DRM + 3, 0, 1500 },
    { "FEED FLOW", "KG/S", "KLB/H", DRM + 4, 0, 1500 },
    { "TURBINE STEAM FLOW", "KG/S", "KLB/H", TRB + 10, 0, 1500 },
    { "GENERATOR LOAD", "MW", "MW", TRB + 15, 0, 1200 },
    { "TURBINE VALVE", "%", "%", TRB + 2, 0, 1 },
    { "STEAM DUMP VALVE", "%", "%", BYS + 2, 0, 1 },
    { "DEAERATOR LEVEL", "CM", "IN", DAR + 3, 0, 100 },
    { "DEAERATOR PRESSURE", "KPA", "PSIG", DAR + 5, 0, 1000 },
    { "HOTWELL LEVEL", "CM", "IN", CND + 34, 0, 100 },
    { "CONDENSER VACUUM", "KPA", "IN HG", CND + 0, 0, 101 },
    { "CONDENSATE FLOW", "KG/S", "KLB/H", CND + 28, 0, 1500 },
    { "CIRC WATER FLOW", "KG/S", "GPM", CND + 23, 0, 5000 },
    { "COND INLET TEMP", "DEG C", "DEG F", CND + 4, 0, 100 },
    { "COND OUTLET TEMP", "DEG C", "DEG F", CND + 5, 0, 100 },
    { "LOOP 1 FLOW", "KG/S", "KLB/H", CIRF + 0, 0, 8000 },
    { "LOOP 2 FLOW", "KG/S", "KLB/H", CIRF + 1, 0, 8000 },
    { "ECC FLOW", "KG/S", "KLB/H", ECC + 4 * 26, 0, 500 },
    { "POLISHER 1 FLOW", "KG/S", "KLB/H", IXCL + 3, 0, 800 },
    { "POLISHER 2 FLOW", "KG/S", "KLB/H", IXCL + 4, 0, 800 },
    { "CONDUCTIVITY", "%", "%", IXCL + 15, 0, 0.05f },
    { "STACK RADIATION", "%", "%", HEPA + 5, 0, 0.05f },
};
#define PENS 10
#define POINTS 101
static float hist[PENS][POINTS];
static int count[PENS];
static short xmax = 100, ytop = 300, xdot = 3;

static int pen(short *n) { return *n >= 1 && *n <= PENS ? *n - 1 : -1; }
short GETPPX(short *n) { int p = pen(n); return p < 0 ? 0 : (short)VAL(PEN + p); }
void SETPPX(short *n, short *v) { int p = pen(n); if (p >= 0 && *v >= 0 && *v <= 30) { VAL(PEN + p) = *v; count[p] = 0; } }

/* The pen's offset moves its trace by a tenth of the width a step; 0 puts it back. */
void SETYOF(short *n, short *v) { int p = pen(n); if (p >= 0) VAL(PEN + 10 + p) = *v == 0 ? 0 : VAL(PEN + 10 + p) + *v; }

/* Pen colours are QuickBASIC colour numbers; a pen without its own colour gets 9 + pen mod 7. */
short GETPCL(short *n) { int p = pen(n); return p < 0 ? 15 : VAL(PEN + 20 + p) > 0 ? (short)VAL(PEN + 20 + p) : (short)(9 + p % 7); }

int GETRGB(int *c)
{
    static const int rgb[16] = { 0x000000, 0x800000, 0x008000, 0x808000, 0x000080, 0x800080, 0x008080, 0xC0C0C0,
                                 0x808080, 0xFF0000, 0x00FF00, 0xFFFF00, 0x0000FF, 0xFF00FF, 0x00FFFF, 0xFFFFFF };
    return rgb[*c & 15];
}

static void name_of(short *n, char *buf, int units)
{
    const tvar_t *v = *n >= 1 && *n <= 30 ? &TVAR[*n - 1] : 0;
    fill(buf, !v ? "" : units < 0 ? v->name : units ? v->american : v->metric);
}
void GTPNAM(short *n, char *buf) { name_of(n, buf, -1); }
void GTPUNI(short *n, char *buf) { name_of(n, buf, (int)VAL(UNITS)); }

void SETPLT(short *i) { VAL(PLOT) = *i; }
short GETPLT(void) { return (short)VAL(PLOT); }
void GRFMAX(short *xm, short *yt, short *xd) { xmax = *xm; ytop = *yt; xdot = *xd > 0 ? *xd : 1; }
void GRINIT(void) { memset(count, 0, sizeof count); }

/* GRAPHS samples every pen's variable; the newest point is last. */
void GRAPHS(void)
{
    int p, limit = xmax / xdot < POINTS ? xmax / xdot : POINTS;
    for (p = 0; p < PENS; p++) {
        int v = (int)VAL(PEN + p);
        if (v < 1 || v > 30)
            continue;
        if (count[p] == limit && limit > 0)
            memmove(hist[p], hist[p] + 1, (limit - 1) * sizeof(float)), count[p]--;
        if (limit > 0)
            hist[p][count[p]++] = VAL(TVAR[v - 1].index);
    }
}

void GRAFIT(void) {}

short GETLOC(short *n) { int p = pen(n); return p < 0 ? 0 : (short)count[p]; }

/* A value's position across the plot, 0..ytop, with the pen's offset. */
static short scale(int p, float x)
{
    const tvar_t *v = &TVAR[(int)VAL(PEN + p) - 1];
    float f = (x - v->lo) / (v->hi - v->lo) + VAL(PEN + 10 + p) / 10;
    return (short)(clampf(f, 0, 1) * ytop);
}

/* Segment k runs from point k (LY1) to point k + 1 (LY2). */
short GETYS(short *n, short *xd, short *xm, short *ly1, short *ly2)
{
    int p = pen(n), k;
    *xd = xdot;
    *xm = xmax;
    if (p < 0)
        return xdot;
    for (k = 0; k < count[p]; k++) {
        ly1[k] = scale(p, hist[p][k]);
        ly2[k] = scale(p, hist[p][k + 1 < count[p] ? k + 1 : k]);
    }
    return xdot;
}

/* The pens' marks: each pen's newest position. */
void GETPEN(short *ind)
{
    int p;
    for (p = 0; p < PENS; p++)
        ind[p] = count[p] ? scale(p, hist[p][count[p] - 1]) : 0;
}
