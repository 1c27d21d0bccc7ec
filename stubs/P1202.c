/* Simulated stand-in for the P1202 card and its driver (libP1202.so, loaded as "P1202.dll").
 * No card is touched: see card.h for the board the programs see. The A/D is 12-bit over
 * +-5 V. */
#include "card.h"

/* The two scan slots, Card0_... and Card1_... */
struct scan {
    int running, board, channels[32], enabled;
    uint16_t count;
    uint32_t rate;
};

static struct scan scans[2];
static double funb_start, funb_seconds;

/* The channels whose status entry is 1, in ascending order; returns how many. */
static int enabled_channels(const uint16_t *status, int *channels)
{
    int n = 0, c;
    for (c = 0; c < 32; c++)
        if (status[c] == 1) channels[n++] = c;
    return n;
}

static double seconds_now(void)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return ts.tv_sec + ts.tv_nsec / 1e9;
}

static double ad_volts(struct board *b, int channel)
{
    double v = convert(b, channel);
    return v > 5.0 ? 5.0 : v < -5.0 ? -5.0 : v;
}

static uint16_t ad_code(struct board *b, int channel)
{
    return (uint16_t)((ad_volts(b, channel) + 5.0) / 10.0 * 4095.0);
}

uint16_t P1202_DriverInit(uint16_t *total)
{
    scans[0].running = scans[1].running = 0;
    return init_boards("P1202_BOARDS", total);
}

SHARED_ENTRY_POINTS(P1202)

uint16_t P1202_AdsPolling(float *buffer, uint16_t count)
{
    int i;
    for (i = 0; i < count; i++) buffer[i] = (float)ad_volts(&boards[active], boards[active].channel);
    return 0;
}

static uint16_t start_scan(struct scan *s, uint32_t rate, uint16_t *status, uint16_t count)
{
    s->enabled = enabled_channels(status, s->channels);
    if (s->enabled == 0) return 1;
    s->board = active;
    s->count = count;
    s->rate = rate;
    s->running = 1;
    return 0;
}

/* Three blocks of count samples; the enabled channels take the blocks in turn. */
static uint16_t read_scan(struct scan *s, uint16_t *raw, uint16_t *buffer, uint32_t *size,
                          uint32_t *rate, uint16_t *status)
{
    int block, i;
    *status = 0;
    if (!s->running) return 1;
    for (block = 0; block < 3; block++)
        for (i = 0; i < s->count; i++) {
            int n = block * s->count + i;
            raw[n] = buffer[n] = ad_code(&boards[s->board], s->channels[block % s->enabled]);
        }
    *size = 3u * s->count;
    *rate = s->rate;
    return 0;
}

uint16_t P1202_Card0_StartScan(uint32_t rate, uint16_t *status, uint16_t *config, uint16_t count)
{
    (void)config;
    return start_scan(&scans[0], rate, status, count);
}

uint16_t P1202_Card1_StartScan(uint32_t rate, uint16_t *status, uint16_t *config, uint16_t count)
{
    (void)config;
    return start_scan(&scans[1], rate, status, count);
}

uint16_t P1202_Card0_ReadStatus(uint16_t *raw, uint16_t *buffer, uint32_t *size, uint32_t *rate,
                                uint16_t *status)
{
    return read_scan(&scans[0], raw, buffer, size, rate, status);
}

uint16_t P1202_Card1_ReadStatus(uint16_t *raw, uint16_t *buffer, uint32_t *size, uint32_t *rate,
                                uint16_t *status)
{
    return read_scan(&scans[1], raw, buffer, size, rate, status);
}

uint16_t P1202_Card0_Stop(void)
{
    scans[0].running = 0;
    return 0;
}

/* High-speed capture: count codes, the enabled channels in turn, at 8,000,000 / delay a second. */
uint16_t P1202_FunB_Start(uint16_t delay, uint16_t *status, uint16_t *config, uint16_t *buffer,
                          uint32_t count, uint16_t *state)
{
    int channels[32], enabled = enabled_channels(status, channels);
    uint32_t i;
    (void)config;
    *state = 0;
    if (enabled == 0 || delay == 0) return 1;
    for (i = 0; i < count; i++) buffer[i] = ad_code(&boards[active], channels[i % enabled]);
    funb_start = seconds_now();
    funb_seconds = count / (8000000.0 / delay);
    return 0;
}

uint16_t P1202_FunB_ReadStatus(void)
{
    return seconds_now() - funb_start < funb_seconds ? 1 : 0x80;
}

uint16_t P1202_FunB_Stop(void) { return 0; }

/* D/A 0 plays wave periods of a sine of frequency points a period and amplitude volts peak, then
 * holds; A/D channel 0 takes one reading a D/A point. */
uint16_t P1202_M_FUN_1(uint16_t frequency, uint16_t wave, uint16_t amplitude, uint16_t ad_clock,
                       uint16_t ad_number, uint16_t ad_config, float *ad_buffer, float low,
                       float high)
{
    struct board *b = &boards[active];
    uint32_t i, played = (uint32_t)frequency * wave;
    (void)ad_clock; (void)ad_config; (void)low; (void)high;
    for (i = 0; i < ad_number; i++) {
        if (i < played) b->da[0] = (int16_t)amplitude * sin(2.0 * M_PI * (i % frequency) / frequency);
        ad_buffer[i] = (float)ad_volts(b, 0);
    }
    return 0;
}
