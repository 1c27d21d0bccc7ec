using System;

/// <summary>
/// What the simulated P1602 reads (stubs/card.h): A/D channel n of 2 or more carries a 4 V
/// sine of period 10 x n conversions, counted from the driver's start.
/// </summary>
static class Card1602
{
    public static double Volts(int channel, long conversion)
    {
        return 4.0 * Math.Sin(2.0 * Math.PI * (conversion % (10 * channel)) / (10.0 * channel));
    }

    /// <summary>The raw 16-bit word of a reading, as the unsigned buffers hold it.</summary>
    public static ushort Raw(double volts)
    {
        return (ushort)(short)(volts / 10.0 * 32767.0);
    }
}
