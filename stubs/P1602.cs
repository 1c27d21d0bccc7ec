// Stand-in for the P1602 driver's C# declaration file: the calls the programs make, bound to the
// simulated card in libP1602.so (P1602.c). An out on an array's first element hands the driver
// the whole array.
using System.Runtime.InteropServices;

namespace P1602_Ns
{
    /// <summary>
    /// Binds each P1602 driver call by its entry-point name in the P1602 native library through
    /// DllImport; every call returns a ushort, and scan setup, data and status come back through
    /// out parameters.
    /// </summary>
    public class P1602
    {
        const string Driver = "P1602.dll";

        [DllImport(Driver, EntryPoint = "P1602_DriverInit")]
        public static extern ushort DriverInit(out ushort wTotalBoard);
        [DllImport(Driver, EntryPoint = "P1602_DriverClose")]
        public static extern ushort DriverClose();
        [DllImport(Driver, EntryPoint = "P1602_ActiveBoard")]
        public static extern ushort ActiveBoard(ushort wBoardNo);
        [DllImport(Driver, EntryPoint = "P1602_M_FUN_2")]
        public static extern ushort M_FUN_2(ushort wDaNumber, ushort wDaWave, out ushort wDaBuffer, ushort wAdClock, ushort wAdNumber, ushort wAdConfig, out ushort wAdBuffer);
        [DllImport(Driver, EntryPoint = "P1602_ClearScan")]
        public static extern ushort ClearScan();
        [DllImport(Driver, EntryPoint = "P1602_AddToScan")]
        public static extern ushort AddToScan(ushort wChannel, ushort wConfig, ushort wAverage, ushort wLowAlarm, ushort wHighAlarm, ushort wAlarmType);
        [DllImport(Driver, EntryPoint = "P1602_SaveScan")]
        public static extern ushort SaveScan(ushort wIndex, out ushort wBuffer);
        [DllImport(Driver, EntryPoint = "P1602_StartScanPostTrg")]
        public static extern ushort StartScanPostTrg(ushort wSampleRateDiv, uint dwCount, ushort wPriority);
        [DllImport(Driver, EntryPoint = "P1602_StartScanPreTrg")]
        public static extern ushort StartScanPreTrg(ushort wSampleRateDiv, uint dwCount, ushort wPriority);
        [DllImport(Driver, EntryPoint = "P1602_StartScanMiddleTrg")]
        public static extern ushort StartScanMiddleTrg(ushort wSampleRateDiv, uint dwCount, uint dwMiddle, ushort wPriority);
        [DllImport(Driver, EntryPoint = "P1602_ReadScanStatus")]
        public static extern ushort ReadScanStatus(out ushort wStatus, out uint dwCount, out uint dwRate);
        [DllImport(Driver, EntryPoint = "P1602_StopMagicScan")]
        public static extern ushort StopMagicScan();
    }
}
