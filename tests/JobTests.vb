''' <summary>
''' The program's jobs, each through its own window and controls, on the adapter stand-in.
''' </summary>
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes each test's instance after it runs, so every form a test left open is closed
    ''' before the next test starts.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to a list first, because closing one removes it from
        ' Application.OpenForms while the collection is being walked.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub Start_OpensMainWindowWithNoAdapter()
        Dim shown As String = ""
        ' No memory file is named here, and the window must then show neither the adapter nor the
        ' controller as connected.
        Environment.SetEnvironmentVariable("FTD2XX_STUB_MEMORY", Nothing)
        ftConnectStatus = FT_DEVICE_NOT_CONNECTED
        avrConnectStatus = AVR_DEVICE_NOT_CONNECTED
        ' MyApplication.Main blocks in the message loop until the main window closes, so the
        ' checks run inside Shown: Pump lets the timer ticks through, then Close ends Main, and
        ' the assertion below reads the captured text.
        AddHandler Main.Shown,
            Sub()
                Pump(1300)
                shown = String.Join("|", Main.TabControl1.SelectedTab.Text, Main.PictureBox1.Image.Size, Main.TextBoxFTconnect.Text, Main.TextBoxAVRconnect.Text, Main.TextBoxSoftwareVer.Text)
                Main.Close()
            End Sub
        DalveLin.My.MyApplication.Main(New String() {})
        Assert.Equal("Ignition Parameters|{Width=200, Height=105}|not connected|not connected|", shown)
    End Sub

    <Fact>
    Public Sub Status_ShowsModelAndVersionOnlyForTheSupportedModel()
        ' The default model bytes "09 02", read low byte first, give 0x0209 = 521, the supported
        ' model, so Read, Program and the monitor item are enabled.
        Start(Settings())
        Assert.Equal("connected", Main.TextBoxFTconnect.Text)
        Assert.Equal("PSR-R01", Main.TextBoxAVRconnect.Text)
        Assert.Equal("1.05", Main.TextBoxSoftwareVer.Text)
        Assert.True(Main.ButtonRead.Enabled And Main.ButtonProgram.Enabled And Main.ConnectToolStripMenuItem.Enabled)

        ' "f5 01" gives 0x01F5 = 501, a model the window reports as unsupported, and all three
        ' controls are disabled.
        Start(Settings("f5 01"))
        Assert.Equal("not supported", Main.TextBoxAVRconnect.Text)
        Assert.False(Main.ButtonRead.Enabled Or Main.ButtonProgram.Enabled Or Main.ConnectToolStripMenuItem.Enabled)

        ' With an empty memory file the adapter still opens but the controller never answers, so
        ' no model or software version is shown.
        Start(New String() {})
        Assert.Equal("connected", Main.TextBoxFTconnect.Text)
        Assert.Equal("not connected", Main.TextBoxAVRconnect.Text)
        Assert.Equal("", Main.TextBoxSoftwareVer.Text)
    End Sub

    <Fact>
    Public Sub Read_FillsEveryField()
        Dim memory As List(Of String) = Settings()
        ' Index 167 is the last byte, power jet off; 0xBE = 190 reads as 19000 rpm, which shows
        ' that the read reaches the final address.
        memory(167) = "be"
        Start(memory)
        Main.ButtonRead.PerformClick()
        Assert.Equal("ok", Main.LabelRead.Text)
        ' The static angle bytes 7D 00 at address 9 give 125, shown as 12.5; rpm points are a byte
        ' times 100, so 0x1E = 30 at point 2 gives 3000.
        Assert.Equal(12.5D, Main.StaticAngle.Value)
        Assert.Equal(12500D, Main.RevLimit.Value)
        Assert.Equal(10D, Main.IgnAnglePoint16Map2.Value)
        Assert.Equal(3000D, Main.IgnRpmPoint2Map1.Value)
        Assert.Equal(17000D, Main.IgnRpmPoint16Map2.Value)
        Assert.Equal(9000D, Main.ShiftLight.Value)
        Assert.Equal(-2.5D, Main.Advance.Value)
        Assert.Equal(19000D, Main.PowerJetOffRpm.Value)
    End Sub

    <Fact>
    Public Sub Program_WritesTheFieldsFromAddress7AndVerifies()
        Dim file As String = Start(Settings())
        ' After programming, 20.5 is stored as 205 = CD 00 at address 9, and map 2 point 3 as 75 =
        ' 4B at 7 + 76, since map 2's angles start at 7 + 72 with two bytes a point. Advance -1.5
        ' is stored as -15 = F1 at 7 + 158.
        Main.StaticAngle.Value = 20.5D
        Main.IgnAnglePoint3Map2.Value = 7.5D
        Main.Advance.Value = -1.5D
        Main.ButtonProgram.PerformClick()
        Assert.Equal("ok", Main.LabelProgram.Text)
        ' The first line of the memory file holds the controller memory after the writes, so it
        ' shows what Program sent.
        Dim memory As String() = Harness.Memory(file)
        Assert.Equal({"cd", "00"}, memory.Skip(9).Take(2))
        Assert.Equal({"4b", "00"}, memory.Skip(7 + 76).Take(2))
        Assert.Equal("f1", memory(7 + 158))
    End Sub

    <Fact>
    Public Sub ReadAndProgram_ShowErrorWhenTheControllerStopsAnswering()
        ' Only addresses 0 to 99 answer, so both the read loop and the program step fail part way
        ' and each label shows "error".
        Start(Settings().Take(100))
        Main.ButtonRead.PerformClick()
        Assert.Equal("error", Main.LabelRead.Text)
        Main.ButtonProgram.PerformClick()
        Assert.Equal("error", Main.LabelProgram.Text)
    End Sub

    <Fact>
    Public Sub ReadThenSave_WritesTheFieldsAsTaggedText()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".zee")
        Start(Settings())
        Main.ButtonRead.PerformClick()
        ' The field is changed after the read, which shows that the save takes the window's values
        ' and not the controller's memory.
        Main.RevLimit.Value = 11000
        Answer(Sub() Main.SaveToolStripMenuItem1.PerformClick(), Main.SaveFileDialog1, file)
        Dim lines As String() = IO.File.ReadAllLines(file)
        Assert.Contains("01: PSR-R01 <device ver>", lines)
        Assert.Contains("06: 11000 <rev limit>", lines)
        Assert.Contains("10: 50 <kill time>", lines)
        Assert.Contains("13: 8000 10000 <power jet>", lines)
    End Sub

    ''' <summary>
    ''' This is tagged text with CRLF line ends; the rpm lines carry two spaces before the label,
    ''' which GetDataPosition skips.
    ''' </summary>
    Private Const Zee As String =
        "00: " & vbCrLf & "01: PSR-R01 <device ver>" & vbCrLf & "02: 1.02 <boot ver>" & vbCrLf & "03: 1.05 <software ver>" & vbCrLf & "04: 0102 <data ver>" & vbCrLf &
        "05: 15.5 <static angle>" & vbCrLf & "06: 12500 <rev limit>" & vbCrLf & "07: 150 <delay comp>" & vbCrLf & "08: 2 <pulse per rev>" & vbCrLf & "09: 1 <ign setting nr>" & vbCrLf &
        "0a: 1 2 3 4 5 6 7 8 9 10 11 12 13 14 15 16.5 <ign angle #1>" & vbCrLf & "0b: 1 2 3 4 5 6 7 8 9 10 11 12 13 14 15 16 <ign angle #2>" & vbCrLf &
        "0c: 1000 2000 3000 4000 5000 6000 7000 8000 9000 10000 11000 12000 13000 14000 15000 16000  <ign rev #1>" & vbCrLf &
        "0d: 1000 2000 3000 4000 5000 6000 7000 8000 9000 10000 11000 12000 13000 14000 15000 16000  <ign rev #2>" & vbCrLf &
        "0e: 16 12 <nr ign points>" & vbCrLf & "0f: 9000 <shift light>" & vbCrLf & "10: 50 <kill time>" & vbCrLf & "11: 1 <ign sw>" & vbCrLf & "12: -2.5 <advance>" & vbCrLf & "13: 8000 10000 <power jet>" & vbCrLf

    ''' <summary>
    ''' Writes the text to a temp file, opens it through the Open dialog, and returns the text of
    ''' any message box, or "" when none appears.
    ''' </summary>
    Private Function Open(ByVal text As String) As String
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllText(file, text)
        Return Answer(Sub() Main.OpenToolStripMenuItem.PerformClick(), Main.OpenFileDialog1, file)
    End Function

    <Fact>
    Public Sub Open_FillsTheFieldsFromAZeeFile()
        Start(Settings())
        Assert.Equal("", Open(Zee))
        Assert.Equal(15.5D, Main.StaticAngle.Value)
        Assert.Equal(16.5D, Main.IgnAnglePoint16Map1.Value)
        Assert.Equal(16000D, Main.IgnRpmPoint16Map2.Value)
        Assert.Equal(12D, Main.NrIgnPoints2.Value)
        Assert.True(Main.IgnMapSw.Checked)
        Assert.Equal(10000D, Main.PowerJetOffRpm.Value)
    End Sub

    <Fact>
    Public Sub Open_RefusesAnotherModelAndReportsAMissingValue()
        Start(Settings())
        Assert.Equal("Incompatible data!", Open(Zee.Replace("PSR-R01", "PSR-S01")))
        Assert.Equal(34D, Main.StaticAngle.Value)
        ' Without its sixteenth value, the map 1 line makes GetDataPosition set dataError; fields
        ' read before it still change, such as StaticAngle to 15.5.
        Assert.Equal("Data error!", Open(Zee.Replace(" 16.5 <ign", " <ign")))
        Assert.Equal(15.5D, Main.StaticAngle.Value)
    End Sub

    <Fact>
    Public Sub Monitor_ShowsTheLiveValuesUntilExit()
        Start(Settings())
        Main.ConnectToolStripMenuItem.PerformClick()
        Pump(500)
        Dim monitor As FormMonitor = DalveLin.My.MyProject.Forms.FormMonitor
        ' The live bytes "ac 0d", read low byte first, give 0x0DAC = 3500 rpm, and "7d 00" gives
        ' 12.5 degrees.
        Assert.Equal("3500|12.5|#1|ON|OFF|REV LIMIT", String.Join("|", monitor.LabelRpm.Text, monitor.LabelIgnAngle.Text, monitor.LabelIgnMap.Text, monitor.LabelPowerJet.Text, monitor.LabelShiftLight.Text, monitor.LabelRevLimit.Text))
        Assert.False(Main.Enabled)
        monitor.Button_Exit.PerformClick()
        Assert.True(Main.Enabled And monitor.IsDisposed)
    End Sub

    <Fact>
    Public Sub Monitor_ClosesItselfWhenTheControllerStopsAnswering()
        ' Only four live bytes are given, so the monitor's later reads go unanswered.
        Start(Settings(), "ac 0d 7d 00")
        Main.ConnectToolStripMenuItem.PerformClick()
        Pump(500)
        ' m_FormMonitor is checked instead of Forms.FormMonitor, because that getter would create
        ' a new form when the field is Nothing.
        Assert.True(DalveLin.My.MyProject.Forms.m_FormMonitor Is Nothing OrElse DalveLin.My.MyProject.Forms.m_FormMonitor.IsDisposed)
        Assert.True(Main.Enabled And Main.Timer1.Enabled)
    End Sub

    ''' <summary>
    ''' These are the 32 angle boxes of both maps, map 1 first, in the order their group boxes hold
    ''' them.
    ''' </summary>
    Private Function Angles() As IEnumerable(Of NumericUpDown)
        Return Main.GroupBox_IgnMap1.Controls.OfType(Of NumericUpDown).Concat(Main.GroupBox_IgnMap2.Controls.OfType(Of NumericUpDown)).Where(Function(box) box.Name.StartsWith("IgnAnglePoint"))
    End Function

    <Fact>
    Public Sub MapButtons_ShiftAllSixteenAnglesAfterARead()
        Dim file As String = Start(Settings())
        Main.ButtonRead.PerformClick()
        ' Each press moves all 16 angles of its map by 0.1, so two presses turn 10.0 into 10.2 on
        ' map 1 and into 9.8 on map 2.
        Main.ButtonPlusIgn1.PerformClick()
        Main.ButtonPlusIgn1.PerformClick()
        Main.ButtonMinusIgn2.PerformClick()
        Main.ButtonMinusIgn2.PerformClick()
        Assert.Equal(Enumerable.Repeat("10.2", 16).Concat(Enumerable.Repeat("9.8", 16)), Angles().Select(Function(box) box.Text))
        Main.ButtonProgram.PerformClick()
        ' Angles are stored in tenths, low byte first: 102 = 66 00 for map 1 and 98 = 62 00 for
        ' map 2, which fill the 64 bytes from address 47.
        Assert.Equal(Enumerable.Repeat({"66", "00"}, 16).SelectMany(Function(b) b).Concat(Enumerable.Repeat({"62", "00"}, 16).SelectMany(Function(b) b)), Harness.Memory(file).Skip(7 + 40).Take(64))
    End Sub

    <Fact>
    Public Sub About_DisablesTheMainWindowUntilItCloses()
        Start(Settings())
        Main.AboutToolStripMenuItem.PerformClick()
        Assert.True(DalveLin.My.MyProject.Forms.FormAbout.Visible)
        Assert.False(Main.Enabled)
        DalveLin.My.MyProject.Forms.FormAbout.Close()
        Assert.True(Main.Enabled)
    End Sub

    <Fact>
    Public Sub Conversion_KeepsANegativeAngleThroughTheByteImage()
        ConvertAvrStringToEepData(Zee.Replace("15.5 <static", "-5.5 <static"))
        ' -5.5 is stored as -55, the 16-bit value FFC9, low byte first, at data bytes 2 and 3
        ' (address 9).
        Assert.Equal(New Byte() {&HC9, &HFF}, dataArray.Skip(2).Take(2))
        ' The 159 bytes from data byte 2 match what ReadAllEep returns for the 168-byte memory of
        ' Settings, addresses 9 to 167.
        Dim text As String = ConvertAvrEepDataToString(BitConverter.ToString(dataArray, 2, 159).Replace("-", ""))
        Assert.Contains("05: -5.5 <static angle>", text)
        Assert.Contains("12: -2.5 <advance>", text)
    End Sub
End Class
