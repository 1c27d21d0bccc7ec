/* Simulated stand-in for the P1602 card and its driver (libP1602.so, loaded as "P1602.dll").
 * No card is touched: see card.h for the board the programs see. The A/D is 16-bit over
 * +-10 V; the external trigger of a scan fires at once. */
#include "card.h"

struct entry {
    uint16_t channel;
    int16_t *buffer;
};

static struct entry table[32];
static int entries;
static uint32_t scan_count, scan_rate;
static uint16_t scan_status;

static int16_t ad_word(double volts)
{
    return (int16_t)(volts / 10.0 * 32767.0);
}

uint16_t P1602_DriverInit(uint16_t *total)
{
    entries = 0;
    scan_status = 0;
    return init_boards("P1602_BOARDS", total);
}

SHARED_ENTRY_POINTS(P1602)

uint16_t P1602_AdPolling(float *volts)
{
    *volts = (float)convert(&boards[active], boards[active].channel);
    return 0;
}

uint16_t P1602_AdsPolling(float *buffer, uint16_t count)
{
    int i;
    for (i = 0; i < count; i++) P1602_AdPolling(&buffer[i]);
    return 0;
}

uint16_t P1602_AdsPacer(float *buffer, uint16_t count, uint16_t divider)
{
    (void)divider;
    return P1602_AdsPolling(buffer, count);
}

/* D/A 0 plays the number codes of da_buffer wave times, then holds; A/D channel 0 takes one raw
 * word a D/A point. */
uint16_t P1602_M_FUN_2(uint16_t number, uint16_t wave, uint16_t *da_buffer, uint16_t ad_clock,
                       uint16_t ad_number, uint16_t ad_config, int16_t *ad_buffer)
{
    struct board *b = &boards[active];
    uint32_t i, played = (uint32_t)number * wave;
    (void)ad_clock; (void)ad_config;
    for (i = 0; i < ad_number; i++) {
        if (i < played) b->da[0] = da_volts(da_buffer[i % number]);
        ad_buffer[i] = ad_word(convert(b, 0));
    }
    return 0;
}

uint16_t P1602_ClearScan(void)
{
    entries = 0;
    return 0;
}

uint16_t P1602_AddToScan(uint16_t channel, uint16_t config, uint16_t average, uint16_t low_alarm,
                         uint16_t high_alarm, uint16_t alarm_type)
{
    (void)config; (void)average; (void)low_alarm; (void)high_alarm; (void)alarm_type;
    if (entries == 32) return 1;
    table[entries].channel = channel;
    table[entries++].buffer = NULL;
    return 0;
}

uint16_t P1602_SaveScan(uint16_t index, int16_t *buffer)
{
    if (index >= entries) return 1;
    table[index].buffer = buffer;
    return 0;
}

/* count samples for every entry; the first `before` of them come before the trigger and read
 * 0 V. */
static uint16_t scan(uint16_t divider, uint32_t count, uint32_t before)
{
    struct board *b = &boards[active];
    uint32_t s;
    int e;
    for (e = 0; e < entries; e++)
        if (table[e].buffer == NULL) return 1;
    for (s = 0; s < count; s++)
        for (e = 0; e < entries; e++) {
            double volts = convert(b, table[e].channel);
            table[e].buffer[s] = s < before ? 0 : ad_word(volts);
        }
    scan_count = count;
    scan_rate = divider ? 8000000u / divider : 0;
    scan_status = 0x80;
    return 0;
}

uint16_t P1602_StartScanPostTrg(uint16_t divider, uint32_t count, uint16_t priority)
{
    (void)priority;
    return scan(divider, count, 0);
}

uint16_t P1602_StartScanPreTrg(uint16_t divider, uint32_t count, uint16_t priority)
{
    (void)priority;
    return scan(divider, count, count);
}

uint16_t P1602_StartScanMiddleTrg(uint16_t divider, uint32_t count, uint32_t middle,
                                  uint16_t priority)
{
    (void)priority;
    return scan(divider, count, middle < count ? middle : count);
}

uint16_t P1602_ReadScanStatus(uint16_t *status, uint32_t *count, uint32_t *rate)
{
    *status = scan_status;
    *count = scan_count;
    *rate = scan_rate;
    return 0;
}

uint16_t P1602_StopMagicScan(void)
{
    scan_status = 0;
    return 0;
}
