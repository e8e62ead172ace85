Imports System.Runtime.InteropServices
Imports System.IO

Namespace TorsaRel
    ''' <summary>
    ''' Each EntryPoint must match an export name in BMS1.dll exactly, including case, as in
    ''' "getcolours", while the VB member names can change freely. No CharSet is given, so
    ''' ScriptName and path go across as ANSI strings. The Boolean results are read as 4-byte Win32
    ''' BOOL values. The default calling convention is used. The IntPtr results from
    ''' GetPlayerCoordinates and getcolours carry no type or length, so their layout is set by
    ''' BMS1.dll, and callers must read them with Marshal methods that match it. Single is a 4-byte
    ''' float and Integer is 32-bit, so the native signatures must use the same sizes. Without this,
    ''' arguments shift and the values read back are garbage. SetLastError is not set, so
    ''' Marshal.GetLastWin32Error says nothing about these calls. The DLL is found at first call,
    ''' and it must match the process bitness.
    ''' </summary>
    Module ImportedMethods
     
        ''' <summary>
        ''' Set the player coordinates
        ''' </summary>
        ''' <param name="PosX">SPAWN_POINT_X</param>
        ''' <param name="PosY">SPAWN_POINT_Y</param>
        ''' <param name="PosZ">SPAWN_POINT_Z(1-10)</param>
        <DllImport("BMS1.dll", EntryPoint:="SetPCoords")> _
        Sub SetPCoords(ByVal PosX As Single, ByVal PosY As Single, ByVal PosZ As Single)
        End Sub

        ''' <summary>
        ''' Open the pc.exe path and start the game
        ''' </summary>
        ''' <param name="path">THIS_PART_IS_NOT_WORKING_ATM</param>
        ''' <returns>Return's false if wasn't able to open pc.exe file else return true</returns>
        <DllImport("BMS1.dll", EntryPoint:="OpenGame")> _
        Function OpenGame(ByVal path As String, ByVal game As Integer) As Boolean
        End Function

        ''' <summary>
        ''' Check if game is started
        ''' </summary>
        ''' <returns>Return's true if game is started else return false</returns>
        <DllImport("BMS1.dll", EntryPoint:="IsGameStarted")> _
        Function IsGameStarted() As Boolean
        End Function

        ''' <summary>
        ''' Reads player coordinates and return's X, Y and Z in Chars find them in a specific ways
        ''' </summary>
        ''' <returns>Return's player X, Y and Z coordinates</returns>
        <DllImport("BMS1.dll", EntryPoint:="GetPlayerCoordinates")> _
        Function GetPlayerCoordinates() As IntPtr
        End Function

        ''' <summary>
        ''' Reads colours and returns a pointer to the colour list
        ''' </summary>
        ''' <returns>Return's the colour list's</returns>
        <DllImport("BMS1.dll", EntryPoint:="getcolours")> _
        Function getcolours() As IntPtr
        End Function

        ''' <summary>
        ''' Create a parked car with the parameters entered by users
        ''' </summary>
        ''' <param name="ScriptName">SetStartName(ScriptName)</param>
        ''' <param name="CarX">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="CarY">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="Carz">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="CarAngle">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="ModelID">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="Color1">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="Color2">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="ForceSpawn">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="Alarm">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="Doorlock">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="MinDelay">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        ''' <param name="MaxDelay">MakeParkedCar(CarX, CarY, carz, CarAngle, ModelID, _Color1, _Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay)</param>
        <DllImport("BMS1.dll", EntryPoint:="CreateParkedCar")> _
        Function CreateParkedCar(ByVal ScriptName As String, ByVal CarX As Single, ByVal CarY As Single, ByVal Carz As Single, ByVal CarAngle As Single, ByVal ModelID As Integer, ByVal Color1 As Integer, ByVal Color2 As Integer, ByVal ForceSpawn As Integer, ByVal Alarm As Integer, ByVal Doorlock As Integer, ByVal MinDelay As Integer, ByVal MaxDelay As Integer) As Integer
        End Function

        ''' <summary>
        ''' Create a new weapon Pick up with the parameters entered by the user
        ''' </summary>
        ''' <param name="ScriptName">SetStartName(ScriptName)</param>
        ''' <param name="WeaponX">MakeWeaponPickUp(WeaponX, WeaponY, WeaponZ, ModelID)</param>
        ''' <param name="WeaponY">MakeWeaponPickUp(WeaponX, WeaponY, WeaponZ, ModelID)</param>
        ''' <param name="WeaponZ">MakeWeaponPickUp(WeaponX, WeaponY, WeaponZ, ModelID)</param>
        ''' <param name="ModelID">MakeWeaponPickUp(WeaponX, WeaponY, WeaponZ, ModelID)</param>
        <DllImport("BMS1.dll", EntryPoint:="CreateWeaponPickUp")> _
        Function CreateWeaponPickUp(ByVal ScriptName As String, ByVal WeaponX As Single, ByVal WeaponY As Single, ByVal WeaponZ As Single, ByVal ModelID As Integer) As Integer
        End Function

    End Module
End Namespace
