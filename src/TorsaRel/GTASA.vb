Imports System.Runtime.InteropServices

Namespace TorsaRel
    ''' <summary>
    ''' Reads the memory of the game's process, gta_sa (version 1.0), through kernel32.dll:
    ''' OpenProcess, ReadProcessMemory and CloseHandle. Addresses are 32-bit.
    ''' </summary>
    Module GTASA
        Const PROCESS_VM_READ As Integer = &H10
        ''' <summary>Pointer to the vehicle the player is in, 0 on foot</summary>
        Const PlayerVehicle As Integer = &HBA18FC
        ''' <summary>Offset of the model id (16-bit) in a vehicle</summary>
        Const VehicleModel As Integer = &H22

        <DllImport("kernel32.dll", EntryPoint:="OpenProcess")> _
        Function OpenProcess(ByVal Access As Integer, ByVal Inherit As Boolean, ByVal ProcessId As Integer) As IntPtr
        End Function

        <DllImport("kernel32.dll", EntryPoint:="ReadProcessMemory")> _
        Function ReadProcessMemory(ByVal Process As IntPtr, ByVal Address As IntPtr, ByVal Buffer As Byte(), ByVal Size As Integer, ByRef BytesRead As Integer) As Boolean
        End Function

        <DllImport("kernel32.dll", EntryPoint:="CloseHandle")> _
        Function CloseHandle(ByVal Handle As IntPtr) As Boolean
        End Function

        Private Function Read(ByVal Game As IntPtr, ByVal Address As Integer, ByVal Size As Integer) As Byte()
            Dim Buffer(Size - 1) As Byte
            ReadProcessMemory(Game, New IntPtr(Address), Buffer, Size, 0)
            Return Buffer
        End Function

        ''' <summary>
        ''' Reads the model id of the player's vehicle
        ''' </summary>
        ''' <returns>Return's the model id, 0 on foot</returns>
        Function GetVehicleID() As Integer
            Dim Game As IntPtr = OpenProcess(PROCESS_VM_READ, False, Process.GetProcessesByName("gta_sa")(0).Id)
            Dim Vehicle As Integer = BitConverter.ToInt32(Read(Game, PlayerVehicle, 4), 0)
            GetVehicleID = BitConverter.ToInt16(Read(Game, Vehicle + VehicleModel, 2), 0)
            CloseHandle(Game)
        End Function
    End Module
End Namespace
