''' <summary>
''' The calls of the FTDI D2XX driver that the program uses, and their codes.
''' </summary>
Module FTD2XX_mod
    ''' <summary>
    ''' Only FT_OK is named; every caller compares a status with it, so any other status counts as a
    ''' failure.
    ''' </summary>
    Public Enum FT_STATUS
        FT_OK = 0
    End Enum

    ''' <summary>
    ''' These are masks for FT_Purge and may be combined with Or: 1 empties the receive queue and 2
    ''' empties the transmit queue.
    ''' </summary>
    Public Const FT_PURGE_RX As UInteger = 1
    Public Const FT_PURGE_TX As UInteger = 2

    ''' <summary>
    ''' Device index 0 is the first adapter found; the handle comes back ByRef, and every later call
    ''' takes it.
    ''' </summary>
    Public Declare Function FT_Open Lib "FTD2XX.DLL" (ByVal iDevice As Integer, ByRef ftHandle As IntPtr) As FT_STATUS
    Public Declare Function FT_SetBaudRate Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal BaudRate As UInteger) As FT_STATUS
    ''' <summary>
    ''' AVR_FT_Connect passes 8, 0, 0, which in the driver's codes means eight data bits, one stop
    ''' bit and no parity.
    ''' </summary>
    Public Declare Function FT_SetDataCharacteristics Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal WordLength As Byte, ByVal StopBits As Byte, ByVal Parity As Byte) As FT_STATUS
    ''' <summary>
    ''' Both timeouts are in milliseconds.
    ''' </summary>
    Public Declare Function FT_SetTimeouts Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal ReadTimeout As UInteger, ByVal WriteTimeout As UInteger) As FT_STATUS
    Public Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal Buffer() As Byte, ByVal BytesToWrite As UInteger, ByRef BytesWritten As UInteger) As FT_STATUS
    ''' <summary>
    ''' A read may return fewer than BytesToRead bytes when the timeout ends it; AVR_Command treats
    ''' any shortfall as an error.
    ''' </summary>
    Public Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal Buffer() As Byte, ByVal BytesToRead As UInteger, ByRef BytesReturned As UInteger) As FT_STATUS
    ''' <summary>
    ''' Bit &amp;H10 of ModemStatus is CTS, which AVR_GetCTS tests.
    ''' </summary>
    Public Declare Function FT_GetModemStatus Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByRef ModemStatus As UInteger) As FT_STATUS
    Public Declare Function FT_GetStatus Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByRef AmountInRxQueue As UInteger, ByRef AmountInTxQueue As UInteger, ByRef EventStatus As UInteger) As FT_STATUS
    Public Declare Function FT_Purge Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal Mask As UInteger) As FT_STATUS
End Module
