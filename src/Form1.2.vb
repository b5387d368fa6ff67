' Handles the form's file and device commands: it saves and opens .zee text files, programs and
' reads a device's EEPROM, and polls the connection on a timer. Save and Program both call
' CollectData and work from the shared avrDataString. Open and Read replace that string and call
' ShowDataString to refresh the display. Program and Read stop Timer1 and disable the UI through
' EnableAllFunctions for the length of a transfer, then restore both. The timer tick keeps
' ftConnectStatus and avrConnectStatus current and uses the device identity to decide whether Read
' and Program stay enabled.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '************************************************************************************
    Private Sub SaveToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        Dim SWmyfile As StreamWriter

        CollectData()

        ' With =, VB treats Nothing as an empty string, so an empty result after CollectData also
        ' stops the save, not only a null one.
        If avrDataString = Nothing Then
            MsgBox("Nothing to save!", , "Error!")
            Exit Sub
        End If

        With SaveFileDialog1
            .DefaultExt = "zee"
            .FileName = "*.zee"
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .OverwritePrompt = True
            .Title = "Save zee File"
            .RestoreDirectory = True
        End With
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            strFilename = SaveFileDialog1.FileName
            ' False opens the file for overwrite rather than append, so the saved file holds
            ' exactly avrDataString and nothing from an earlier save.
            SWmyfile = New StreamWriter(strFilename, False)
            Try
                SWmyfile.Write(avrDataString)
            Finally
                ' Finally closes the writer even when Write throws, so the file handle is released
                ' before the exception leaves the handler.
                SWmyfile.Close()
            End Try
            SWmyfile = Nothing
        End If
    End Sub
    '************************************************************************************


    '******************************************************************************************
    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        Dim SRmyfile As StreamReader
        Dim iPosition, iDataLength As UInt32

        ' Both strings are cleared before the dialog. If the dialog is cancelled, avrDataString
        ' stays empty and the length check below returns without touching the display.
        avrDataString = ""
        flashDataString = ""
        OpenFileDialog1.FileName = "*.zee"
        With OpenFileDialog1
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Open zee File"
            .RestoreDirectory = True
        End With
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            strFilename = OpenFileDialog1.FileName
            SRmyfile = New StreamReader(strFilename)
            Try
                avrDataString = SRmyfile.ReadToEnd
            Finally
                SRmyfile.Close()
            End Try
            SRmyfile = Nothing
        End If
        'check right file
        If avrDataString.Length = 0 Then
            Exit Sub
        Else
            ' The "01:" field must read exactly "PSR-R01", the same identity the timer tick
            ' requires from a connected device, so files for other devices are refused before
            ' anything is shown.
            iPosition = GetDataPosition(avrDataString, "01:", 0)
            iDataLength = GetDataLength(avrDataString, iPosition)
            If avrDataString.Substring(iPosition, iDataLength) <> "PSR-R01" Then
                MsgBox("Incompatible data!", , "Error!")
                Exit Sub
            End If
        End If

        TabControl1.Enabled = True
        ShowDataString()

    End Sub
    '******************************************************************************************

    '********************************************************************************************
    Private Sub ButtonProgram_Click(sender As System.Object, e As System.EventArgs) Handles ButtonProgram.Click
        Dim i As UInt32
        Dim eepString As String
        Dim testData(2048) As Byte
        Dim u As UInt32
        Dim j As UInt32

        ' With no adapter this jumps past all device work, but done still hides the progress bar
        ' and leaves Timer1 running.
        If ftConnectStatus = FT_DEVICE_NOT_CONNECTED Then
            GoTo done
        End If

        ' Timer1 is stopped so that its polling of the adapter and device cannot run through
        ' Application.DoEvents in the middle of a transfer.
        Timer1.Enabled = False
        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        CollectData()
        ConvertAvrStringToEepData(avrDataString)

        LabelProgram.BackColor = Color.Khaki
        LabelProgram.Text = "programming"
        Application.DoEvents()

        AVR_SetAddress(7)
        i = 0
        ' Bytes are written one call at a time. The first call that leaves comErr at AVR_ERROR
        ' jumps to finished, which skips both verification and AVR_ApplyNewSettings.
        Do While i < dataArraySize
            AVR_WriteEeprom(dataArray(i))
            If comErr = AVR_ERROR Then
                GoTo finished
            End If
            i += 1
            ' / gives a Double that VB rounds into the Integer Value; for example, with
            ' dataArraySize at 512, the bar shows 50 after 256 writes.
            ProgressBar.Value = (i / dataArraySize) * 100
        Loop

        LabelProgram.BackColor = Color.Gold
        LabelProgram.Text = "verifying"
        Application.DoEvents()

        ' Verification reads the EEPROM back, converts it to text and parses that text again. A
        ' byte that does not survive the whole write, read and convert path therefore counts as a
        ' mismatch.
        eepString = ConvertAvrEepDataToString(ReadAllEep(168))

        ' The written bytes are copied aside first because the parse below refills dataArray, and
        ' the comparison needs the original values.
        For u = 0 To 2047
            testData(u) = dataArray(u)
        Next
        ConvertAvrStringToEepData(eepString)
        For j = 0 To dataArraySize - 1
            If testData(j) <> dataArray(j) Then
                comErr = AVR_ERROR
                GoTo finished
            End If
        Next

        ' New settings are applied only after every byte has compared equal.
        AVR_ApplyNewSettings()
finished:
        If comErr = AVR_OK Then
            LabelProgram.BackColor = Color.LightGreen
            LabelProgram.Text = "ok"
        End If
        If comErr = AVR_ERROR Then
            LabelProgram.BackColor = Color.Salmon
            LabelProgram.Text = "error"
        End If

        ' This turns Read and Program back on without checking the device; the next timer tick
        ' resets them from the connection state.
        EnableAllFunctions(True)

done:
        ProgressBar.Visible = False
        Timer1.Enabled = True
    End Sub
    '********************************************************************************************

    '********************************************************************************************
    Private Sub ButtonRead_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRead.Click

        If ftConnectStatus = FT_DEVICE_NOT_CONNECTED Then
            GoTo done
        End If

        Timer1.Enabled = False
        EnableAllFunctions(False)
        ProgressBar.Value = 0
        ProgressBar.Visible = True

        LabelRead.BackColor = Color.Khaki
        LabelRead.Text = "reading"
        Application.DoEvents()

        ' The EEPROM is read twice and the two strings are compared. Only a matching pair replaces
        ' avrDataString, so an unstable read leaves the loaded data untouched.
        avrEepDataString = ReadAllEep(168)
        If comErr = AVR_ERROR Then
            GoTo finished
        End If

        LabelRead.BackColor = Color.Gold
        LabelRead.Text = "verifying"
        Application.DoEvents()

        If avrEepDataString <> ReadAllEep(168) Then
            comErr = AVR_ERROR
        End If
        If comErr = AVR_ERROR Then
            GoTo finished
        End If

        LabelRead.BackColor = Color.LightGreen
        LabelRead.Text = "ok"

        avrDataString = ConvertAvrEepDataToString(avrEepDataString)
        ShowDataString()

finished:
        If comErr = AVR_ERROR Then
            LabelRead.BackColor = Color.Salmon
            LabelRead.Text = "error"
        End If
        EnableAllFunctions(True)

done:
        ProgressBar.Visible = False
        Timer1.Enabled = True
    End Sub
    '********************************************************************************************

    '********************************************************************************************
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Static keeps the count across ticks. It rises once per tick while either label is not
        ' Gainsboro, so status text is cleared after ten such ticks.
        Static intClear As Byte

        If LabelRead.BackColor <> Color.Gainsboro Or LabelProgram.BackColor <> Color.Gainsboro Then
            intClear += 1
        End If
        If intClear >= 10 Then
            LabelRead.Text = "---"
            LabelRead.BackColor = Color.Gainsboro
            LabelProgram.Text = "---"
            LabelProgram.BackColor = Color.Gainsboro
            intClear = 0
        End If

        ' Without an adapter, each tick tries to connect. With one, FT_GetStatus serves as a
        ' liveness check, and a failure marks both adapter and device as disconnected.
        If ftConnectStatus = FT_DEVICE_NOT_CONNECTED Then
            AVR_FT_Connect()
            If comErr = AVR_ERROR Then
                GoTo finished
            End If
        Else
            If FT_GetStatus(ftHandle, rxSize, txSize, bW) <> FT_STATUS.FT_OK Then
                ftConnectStatus = FT_DEVICE_NOT_CONNECTED
                avrConnectStatus = AVR_DEVICE_NOT_CONNECTED
                GoTo finished
            End If
        End If

        If AVR_GetCTS = AVR_DEVICE_NOT_CONNECTED Then
            avrConnectStatus = AVR_DEVICE_NOT_CONNECTED
            GoTo finished
        End If

        ' Identification runs once per connection; later ticks only refresh the display until the
        ' device drops.
        If avrConnectStatus = AVR_DEVICE_CONNECTED Then
            GoTo finished
        End If

        ' Purging both buffers discards stale bytes so they cannot be taken as the identity reply.
        ' On failure the handler returns before the display block.
        If FT_Purge(ftHandle, FT_PURGE_RX Or FT_PURGE_TX) <> FT_STATUS.FT_OK Then
            comErr = AVR_ERROR
            Exit Sub
        End If
        EnableAllFunctions(False)
        AVR_ReadDeviceIdent()
        EnableAllFunctions(True)
        If comErr = AVR_ERROR Then
            avrConnectStatus = AVR_DEVICE_NOT_CONNECTED
        Else
            avrConnectStatus = AVR_DEVICE_CONNECTED
        End If

finished:
        '*************************************************************************************
        If ftConnectStatus = FT_DEVICE_NOT_CONNECTED Then
            TabControl1.Enabled = False
            FileToolStripMenuItem.Enabled = False
            TextBoxFTconnect.BackColor = Color.Salmon
            TextBoxFTconnect.Text = "not connected"
        End If
        If ftConnectStatus = FT_DEVICE_CONNECTED Then
            TabControl1.Enabled = True
            FileToolStripMenuItem.Enabled = True
            TextBoxFTconnect.BackColor = Color.LightGreen
            TextBoxFTconnect.Text = "connected"
        End If

        If avrConnectStatus = AVR_DEVICE_NOT_CONNECTED Then
            TextBoxAVRconnect.BackColor = Color.Salmon
            TextBoxAVRconnect.Text = "not connected"
            TextBoxSoftwareVer.BackColor = Color.Gainsboro
            TextBoxSoftwareVer.Text = ""
            ButtonRead.Enabled = False
            ButtonProgram.Enabled = False
            ConnectToolStripMenuItem.Enabled = False
            AvrDeviceVerTxt = ""
            AvrSoftwareVer = ""
        End If
        If avrConnectStatus = AVR_DEVICE_CONNECTED Then
            TextBoxAVRconnect.BackColor = Color.SkyBlue
            ' Only a device reporting "PSR-R01" enables Read, Program and the monitor menu. Any
            ' other identity is shown as not supported, with those controls disabled.
            If AvrDeviceVerTxt = "PSR-R01" Then
                TextBoxAVRconnect.Text = AvrDeviceVerTxt
                ButtonRead.Enabled = True
                ButtonProgram.Enabled = True
                ConnectToolStripMenuItem.Enabled = True
            End If
            If AvrDeviceVerTxt <> "PSR-R01" Then
                TextBoxAVRconnect.Text = "not supported"
                ButtonRead.Enabled = False
                ButtonProgram.Enabled = False
                ConnectToolStripMenuItem.Enabled = False
            End If
            TextBoxSoftwareVer.BackColor = Color.SkyBlue
            TextBoxSoftwareVer.Text = AvrSoftwareVer
        End If
        '*************************************************************************************
    End Sub

    ''' <summary>
    ''' The two If blocks cover both Boolean values, so every call sets all six controls together.
    ''' </summary>
    Private Sub EnableAllFunctions(ByVal _Enable As Boolean)
        If _Enable = False Then
            ButtonProgram.Enabled = False
            ButtonRead.Enabled = False
            TabControl1.Enabled = False
            FileToolStripMenuItem.Enabled = False
            ConnectToolStripMenuItem.Enabled = False
            AboutToolStripMenuItem.Enabled = False
        End If
        If _Enable = True Then
            ButtonProgram.Enabled = True
            ButtonRead.Enabled = True
            TabControl1.Enabled = True
            FileToolStripMenuItem.Enabled = True
            ConnectToolStripMenuItem.Enabled = True
            AboutToolStripMenuItem.Enabled = True
        End If
    End Sub
    '********************************************************************************************

    Private Sub ConnectToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConnectToolStripMenuItem.Click
        ' Show opens the monitor without blocking, so the main form and its timer keep running
        ' while it is open.
        FormMonitor.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        FormAbout.Show()
    End Sub
End Class
