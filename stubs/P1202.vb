' Stand-in for the P1202 driver's Visual Basic declaration file: the calls the programs make,
' bound to the simulated card in libP1202.so (P1202.c). ByRef on an array's first element hands
' the driver the whole array. GetTickCount and Sleep stand in for Windows' own.
Public Module P1202
    Declare Function P1202_DriverInit Lib "P1202.dll" (ByRef wTotalBoard As Short) As Short
    Declare Function P1202_DriverClose Lib "P1202.dll" () As Short
    Declare Function P1202_ActiveBoard Lib "P1202.dll" (ByVal wBoardNo As Short) As Short
    Declare Function P1202_Do Lib "P1202.dll" (ByVal wValue As Short) As Short
    Declare Function P1202_Di Lib "P1202.dll" (ByRef wValue As Short) As Short
    Declare Function P1202_Da Lib "P1202.dll" (ByVal wChannel As Short, ByVal wValue As Short) As Short
    Declare Function P1202_Card0_Stop Lib "P1202.dll" () As Short
    Declare Function P1202_FunB_Start Lib "P1202.dll" (ByVal wDelay As Short, ByRef wChannelStatus As Short, ByRef wChannelConfig As Short, ByRef wBuffer As Short, ByVal dwCount As Integer, ByRef wState As Short) As Short
    Declare Function P1202_FunB_ReadStatus Lib "P1202.dll" () As Short
    Declare Function P1202_FunB_Stop Lib "P1202.dll" () As Short
    Declare Function P1202_M_FUN_1 Lib "P1202.dll" (ByVal wDaFrequency As Short, ByVal wDaWave As Short, ByVal wDaAmplitude As Short, ByVal wAdClock As Short, ByVal wAdNumber As Short, ByVal wAdConfig As Short, ByRef fAdBuffer As Single, ByVal fLowAlarm As Single, ByVal fHighAlarm As Single) As Short

    Public Function GetTickCount() As Integer
        Return Environment.TickCount
    End Function

    Public Sub Sleep(ByVal dwMilliseconds As Integer)
        Threading.Thread.Sleep(dwMilliseconds)
    End Sub
End Module
