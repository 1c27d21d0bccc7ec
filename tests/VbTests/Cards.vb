''' <summary>
''' What the simulated cards read (stubs/card.h): A/D channels 0 and 1 are wired to the D/A
''' outputs, whose codes 0..4095 span -10..10 V; channel n of 2 or more carries a 4 V sine of
''' period 10 x n conversions, counted from the driver's start.
''' </summary>
Module Cards
    Function Sine(ByVal channel As Integer, ByVal conversion As Long) As Double
        Return 4.0 * Math.Sin(2.0 * Math.PI * (conversion Mod (10 * channel)) / (10.0 * channel))
    End Function

    Function DaVolts(ByVal code As Integer) As Double
        Return code / 4095.0 * 20.0 - 10.0
    End Function

    ''' <summary>The P1202's 12-bit code of a reading over +-5 V.</summary>
    Function Code1202(ByVal volts As Double) As Integer
        Return Math.Truncate((Math.Max(-5.0, Math.Min(5.0, volts)) + 5.0) / 10.0 * 4095.0)
    End Function

    ''' <summary>The P1602's signed 16-bit word of a reading over +-10 V.</summary>
    Function Raw1602(ByVal volts As Double) As Short
        Return CShort(Math.Truncate(volts / 10.0 * 32767.0))
    End Function
End Module
