/* Simulated stand-in for the data-acquisition cards: what the P1202 and P1602 stand-ins share.
 * No card is touched. Each board has a 16-bit digital output wired back to its input, two D/A
 * channels wired to A/D channels 0 and 1, and a sine of 4 V peak and period 10 x n samples on
 * every other A/D channel n. Every conversion advances the board's sample clock by one. */
#include <math.h>
#include <stdint.h>
#include <stdlib.h>
#include <time.h>

#define MAX_BOARDS 16

struct board {
    uint16_t digital;
    double da[2];        /* volts */
    uint64_t clock;      /* conversions so far */
    uint16_t channel;    /* the polled channel */
};

static struct board boards[MAX_BOARDS];
static int total_boards;
static int active;

/* Reads the board count from the environment (1 when unset) and powers the boards up. */
static uint16_t init_boards(const char *variable, uint16_t *total)
{
    const char *text = getenv(variable);
    int i;
    total_boards = text ? atoi(text) : 1;
    if (total_boards < 0) total_boards = 0;
    if (total_boards > MAX_BOARDS) total_boards = MAX_BOARDS;
    *total = (uint16_t)total_boards;
    for (i = 0; i < MAX_BOARDS; i++) {
        boards[i].digital = 0;
        boards[i].da[0] = boards[i].da[1] = 0.0;
        boards[i].clock = 0;
        boards[i].channel = 0;
    }
    active = 0;
    return total_boards == 0 ? 1 : 0;
}

static uint16_t select_board(uint16_t number)
{
    if (number >= total_boards) return 1;
    active = number;
    return 0;
}

/* D/A codes 0..4095 span -10 V..+10 V. */
static double da_volts(int code)
{
    return code / 4095.0 * 20.0 - 10.0;
}

/* One conversion of a channel of a board, in volts. */
static double convert(struct board *b, int channel)
{
    uint64_t t = b->clock++;
    if (channel == 0 || channel == 1) return b->da[channel];
    return 4.0 * sin(2.0 * M_PI * (double)(t % (uint64_t)(10 * channel)) / (10.0 * channel));
}

static void wait_us(unsigned us)
{
    struct timespec ts = { us / 1000000, (long)(us % 1000000) * 1000 };
    nanosleep(&ts, NULL);
}

/* The entry points both drivers have alike, each named with the card's prefix, as P1202_Do. */
#define SHARED_ENTRY_POINTS(card) \
uint16_t card##_DriverClose(void) { return 0; } \
\
uint16_t card##_ActiveBoard(uint16_t number) { return select_board(number); } \
\
uint16_t card##_Do(uint16_t word) \
{ \
    boards[active].digital = word; \
    return 0; \
} \
\
uint16_t card##_Di(uint16_t *word) \
{ \
    *word = boards[active].digital; \
    return 0; \
} \
\
uint16_t card##_Da(uint16_t channel, uint16_t code) \
{ \
    boards[active].da[channel & 1] = da_volts(code); \
    return 0; \
} \
\
uint16_t card##_SetChannelConfig(uint16_t channel, uint16_t config) \
{ \
    (void)config; \
    boards[active].channel = channel; \
    return 0; \
} \
\
uint16_t card##_DelayUs(uint16_t us) \
{ \
    wait_us(us); \
    return 0; \
}
