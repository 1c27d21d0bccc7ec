// Stand-in for the P1202 driver's C# declaration file: the calls the programs make, bound to the
// simulated card in libP1202.so (P1202.c). An out on an array's first element hands the driver
// the whole array.
using System.Runtime.InteropServices;

namespace P1202_Ns
{
    /// <summary>
    /// Binds each P1202 driver call by its entry-point name in the P1202 native library through
    /// DllImport; every call returns a ushort, and the calls that read data hand it back through
    /// out parameters.
    /// </summary>
    public class P1202
    {
        const string Driver = "P1202.dll";

        [DllImport(Driver, EntryPoint = "P1202_DriverInit")]
        public static extern ushort DriverInit(out ushort wTotalBoard);
        [DllImport(Driver, EntryPoint = "P1202_DriverClose")]
        public static extern ushort DriverClose();
        [DllImport(Driver, EntryPoint = "P1202_ActiveBoard")]
        public static extern ushort ActiveBoard(ushort wBoardNo);
        [DllImport(Driver, EntryPoint = "P1202_Do")]
        public static extern ushort Do(ushort wValue);
        [DllImport(Driver, EntryPoint = "P1202_Di")]
        public static extern ushort Di(out ushort wValue);
        [DllImport(Driver, EntryPoint = "P1202_Da")]
        public static extern ushort Da(ushort wChannel, ushort wValue);
        [DllImport(Driver, EntryPoint = "P1202_SetChannelConfig")]
        public static extern ushort SetChannelConfig(ushort wChannel, ushort wConfig);
        [DllImport(Driver, EntryPoint = "P1202_DelayUs")]
        public static extern ushort DelayUs(ushort wDelayUs);
        [DllImport(Driver, EntryPoint = "P1202_AdsPolling")]
        public static extern ushort AdsPolling(out float fAdVal, ushort wNum);
        [DllImport(Driver, EntryPoint = "P1202_Card0_StartScan")]
        public static extern ushort Card0_StartScan(uint dwSampleRate, out ushort wChannelStatus, out ushort wChannelConfig, ushort wCount);
        [DllImport(Driver, EntryPoint = "P1202_Card1_StartScan")]
        public static extern ushort Card1_StartScan(uint dwSampleRate, out ushort wChannelStatus, out ushort wChannelConfig, ushort wCount);
        [DllImport(Driver, EntryPoint = "P1202_Card0_ReadStatus")]
        public static extern ushort Card0_ReadStatus(out ushort wRawData, out ushort wBuffer, out uint dwBufferSize, out uint dwSampleRate, out ushort wStatus);
        [DllImport(Driver, EntryPoint = "P1202_Card1_ReadStatus")]
        public static extern ushort Card1_ReadStatus(out ushort wRawData, out ushort wBuffer, out uint dwBufferSize, out uint dwSampleRate, out ushort wStatus);
    }
}
