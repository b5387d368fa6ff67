''' <summary>
''' The link to the controller behind the FTDI adapter. A command is a letter, some with bytes
''' after it; the controller answers with the same letter, a read with the byte after it:
''' "A" low high sets the address pointer, "E" reads a byte of settings memory, "W" byte writes
''' one, "D" reads a byte of live data and "S" takes the settings just written. Each read and
''' write moves the pointer on by one.
''' Settings memory holds the model code (bytes 0 and 1, low byte first), the boot version (2 and
''' 3) and the software version (4 and 5), and from address 7 the data bytes, the first two of
''' which are the data version.
''' </summary>
Module AVRcommand_mod
    Public Const AVR_OK As Byte = 0
    Public Const AVR_ERROR As Byte = 1
    Public Const AVR_DEVICE_NOT_CONNECTED As Byte = 0
    Public Const AVR_DEVICE_CONNECTED As Byte = 1
    Public Const FT_DEVICE_NOT_CONNECTED As Byte = 0
    Public Const FT_DEVICE_CONNECTED As Byte = 1

    Public comErr As Byte
    Public avrConnectStatus As Byte
    Public ftConnectStatus As Byte
    Public ftHandle As IntPtr

    Public AvrDeviceVerTxt As String = ""
    Public AvrBootVer As String = ""
    Public AvrSoftwareVer As String = ""
    Public AvrDataVer As String = ""


    ''' <summary>
    ''' Opens the first adapter at 38400 baud, 8 data bits, 1 stop bit and no parity; a read
    ''' waits 100 ms at most for its answer.
    ''' </summary>
    Public Sub AVR_FT_Connect()
        comErr = AVR_ERROR
        ftConnectStatus = FT_DEVICE_NOT_CONNECTED
        If FT_Open(0, ftHandle) <> FT_STATUS.FT_OK Then Exit Sub
        If FT_SetBaudRate(ftHandle, 38400) <> FT_STATUS.FT_OK Then Exit Sub
        If FT_SetDataCharacteristics(ftHandle, 8, 0, 0) <> FT_STATUS.FT_OK Then Exit Sub
        If FT_SetTimeouts(ftHandle, 100, 100) <> FT_STATUS.FT_OK Then Exit Sub
        ftConnectStatus = FT_DEVICE_CONNECTED
        comErr = AVR_OK
    End Sub

    ''' <summary>
    ''' A controller on the line holds the adapter's CTS (bit 4 of the modem status).
    ''' </summary>
    Public Function AVR_GetCTS() As Byte
        Dim modemStatus As UInteger
        If FT_GetModemStatus(ftHandle, modemStatus) = FT_STATUS.FT_OK AndAlso (modemStatus And &H10) <> 0 Then
            Return AVR_DEVICE_CONNECTED
        End If
        Return AVR_DEVICE_NOT_CONNECTED
    End Function

    ''' <summary>
    ''' Sends a command and waits for an answer of AnswerLength bytes that starts with the
    ''' command's letter; returns the byte after it. Any failure sets comErr to AVR_ERROR.
    ''' </summary>
    Private Function AVR_Command(ByVal Command() As Byte, ByVal AnswerLength As UInteger) As Byte
        Dim answer(1) As Byte
        Dim count As UInteger

        comErr = AVR_ERROR
        If FT_Write(ftHandle, Command, Command.Length, count) <> FT_STATUS.FT_OK OrElse count <> Command.Length Then Return 0
        If FT_Read(ftHandle, answer, AnswerLength, count) <> FT_STATUS.FT_OK OrElse count <> AnswerLength Then Return 0
        If answer(0) <> Command(0) Then Return 0
        comErr = AVR_OK
        Return answer(1)
    End Function

    Public Sub AVR_SetAddress(ByVal Address As UInt32)
        AVR_Command(New Byte() {AscW("A"), Address And &HFF, (Address >> 8) And &HFF}, 1)
    End Sub

    ''' <summary>
    ''' One byte of live data at the pointer, as two hex digits.
    ''' </summary>
    Public Function avr_ReadData() As String
        Return AVR_Command(New Byte() {AscW("D")}, 2).ToString("X2")
    End Function

    Public Sub AVR_WriteEeprom(ByVal Data As Byte)
        AVR_Command(New Byte() {AscW("W"), Data}, 1)
    End Sub

    Public Sub AVR_ApplyNewSettings()
        AVR_Command(New Byte() {AscW("S")}, 1)
    End Sub

    ''' <summary>
    ''' Reads settings memory from address 0 to Size - 1, moving Form1's progress bar. After an
    ''' error the rest stays 0.
    ''' </summary>
    Private Function AVR_ReadEeprom(ByVal Size As UInt32) As Byte()
        Dim eep(Size - 1) As Byte
        Dim i As UInt32

        AVR_SetAddress(0)
        For i = 0 To Size - 1
            If comErr = AVR_ERROR Then Exit For
            eep(i) = AVR_Command(New Byte() {AscW("E")}, 2)
            Form1.ProgressBar.Value = ((i + 1) / Size) * 100
        Next
        Return eep
    End Function

    Public Sub AVR_ReadDeviceIdent()
        Dim eep() As Byte = AVR_ReadEeprom(9)

        If comErr = AVR_ERROR Then Exit Sub
        AvrDeviceVerTxt = GetDeviceName(eep(0) + eep(1) * 256)
        AvrBootVer = eep(2) & "." & eep(3).ToString("00")
        AvrSoftwareVer = eep(4) & "." & eep(5).ToString("00")
        AvrDataVer = eep(7).ToString("00") & eep(8).ToString("00")
    End Sub

    ''' <summary>
    ''' Settings memory up to address Size - 1 as hex text, two digits a byte, from address 9
    ''' (data byte 2) on, as ConvertAvrEepDataToString takes it.
    ''' </summary>
    Public Function ReadAllEep(ByVal Size As UInt32) As String
        Return BitConverter.ToString(AVR_ReadEeprom(Size), 9).Replace("-", "")
    End Function
End Module
