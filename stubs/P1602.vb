' Stand-in for the P1602 driver's Visual Basic declaration file: the calls the programs make,
' bound to the simulated card in libP1602.so (P1602.c). ByRef on an array's first element hands
' the driver the whole array.
Public Module P1602
    Declare Function P1602_DriverInit Lib "P1602.dll" (ByRef wTotalBoard As Short) As Short
    Declare Function P1602_DriverClose Lib "P1602.dll" () As Short
    Declare Function P1602_ActiveBoard Lib "P1602.dll" (ByVal wBoardNo As Short) As Short
    Declare Function P1602_Do Lib "P1602.dll" (ByVal wValue As UShort) As Short
    Declare Function P1602_Di Lib "P1602.dll" (ByRef wValue As Short) As Short
    Declare Function P1602_Da Lib "P1602.dll" (ByVal wChannel As Short, ByVal wValue As Short) As Short
    Declare Function P1602_SetChannelConfig Lib "P1602.dll" (ByVal wChannel As Short, ByVal wConfig As Short) As Short
    Declare Function P1602_DelayUs Lib "P1602.dll" (ByVal wDelayUs As Short) As Short
    Declare Function P1602_AdPolling Lib "P1602.dll" (ByRef fAdVal As Single) As Short
    Declare Function P1602_AdsPolling Lib "P1602.dll" (ByRef fAdVal As Single, ByVal wNum As Short) As Short
    Declare Function P1602_AdsPacer Lib "P1602.dll" (ByRef fAdVal As Single, ByVal wNum As Short, ByVal wSampleRateDiv As Short) As Short
    Declare Function P1602_M_FUN_2 Lib "P1602.dll" (ByVal wDaNumber As Short, ByVal wDaWave As Short, ByRef wDaBuffer As Short, ByVal wAdClock As Short, ByVal wAdNumber As Short, ByVal wAdConfig As Short, ByRef wAdBuffer As Short) As Short
End Module
