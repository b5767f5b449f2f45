''' <summary>
''' The FTDI D2XX driver (FTD2XX.DLL) of the FT232R in the USB programmer: only the functions
''' that the program calls. Compiled on Windows; elsewhere stubs/FTD2XX stands in for it.
''' </summary>
Public Module ModuleFTD2XX

    ''' <summary>
    ''' Only the codes the program names, numbered as the driver numbers them; callers compare only
    ''' with FT_OK, so any other code counts as a failure.
    ''' </summary>
    Public Enum FT_STATUS As Integer
        FT_OK = 0
        FT_INVALID_HANDLE = 1
        FT_DEVICE_NOT_FOUND = 2
        FT_DEVICE_NOT_OPENED = 3
        FT_IO_ERROR = 4
    End Enum

    ''' <summary>
    ''' Opens the device at this index (the program passes 0) and returns through ftHandle the
    ''' handle that every later call passes back.
    ''' </summary>
    Public Declare Function FT_Open Lib "FTD2XX.DLL" (ByVal intDeviceNumber As Integer, ByRef ftHandle As IntPtr) As FT_STATUS
    ''' <summary>
    ''' Timeouts are in milliseconds; a read that times out returns fewer bytes than asked, which
    ''' Transfer counts as a failed answer.
    ''' </summary>
    Public Declare Function FT_SetTimeouts Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal ReadTimeout As UInt32, ByVal WriteTimeout As UInt32) As FT_STATUS
    Public Declare Function FT_Purge Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal Mask As UInt32) As FT_STATUS
    ''' <summary>
    ''' A Declare without Ansi or Unicode marshals this String as ANSI, one byte a character;
    ''' ModuleAvr uses the Byte array form.
    ''' </summary>
    Public Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal lpszBuffer As String, ByVal BytesToWrite As UInt32, ByRef BytesWritten As UInt32) As FT_STATUS
    Public Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal lpBuffer() As Byte, ByVal BytesToWrite As UInt32, ByRef BytesWritten As UInt32) As FT_STATUS
    Public Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal lpBuffer() As Byte, ByVal BytesToRead As UInt32, ByRef BytesReturned As UInt32) As FT_STATUS
    Public Declare Function FT_GetStatus Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByRef RxQueue As UInt32, ByRef TxQueue As UInt32, ByRef EventStatus As UInt32) As FT_STATUS
    ''' <summary>
    ''' Bit &amp;H10 of ModemStatus is CTS, the bit AVR_GetCTS tests.
    ''' </summary>
    Public Declare Function FT_GetModemStatus Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByRef ModemStatus As UInt32) As FT_STATUS
    Public Declare Function FT_SetRts Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr) As FT_STATUS
    Public Declare Function FT_ClrRts Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr) As FT_STATUS

End Module
