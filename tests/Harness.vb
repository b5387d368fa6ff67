Imports System.Reflection

''' <summary>
''' Starts the program's main window on the adapter stand-in of stubs/ and answers its dialogs.
''' </summary>
Friend Module Harness
    Public Const LiveValues As String = "ac 0d 7d 00 00 00 01 00 00 01 00 00 00 01 00 00"

    ''' <summary>
    ''' Settings memory of a controller: model code 521 (PSR-R01), boot 1.02, software 1.05, data
    ''' version 0102, then the data bytes from 2 on: static angle 12.5, rev limit 12500, delay 150,
    ''' 1 pulse, map 1, both maps at 10.0 degrees and 2000 to 17000 rpm, 16 points each, shift light
    ''' 9000, kill time 50, switch off, advance -2.5, power jet 8000 and 10000.
    ''' </summary>
    Public Function Settings(Optional ByVal model As String = "09 02") As List(Of String)
        Dim bytes As New List(Of String)((model & " 01 02 01 05 00 01 02 7d 00 7d 0f 01 01").Split(" "c))
        Dim i, j As Integer
        For i = 0 To 15 : bytes.AddRange({"aa", "00"}) : Next
        For i = 0 To 31 : bytes.AddRange({"64", "00"}) : Next
        For j = 0 To 2
            For i = 0 To 15 : bytes.Add((20 + 10 * i).ToString("x2")) : Next
        Next
        bytes.AddRange("05 10 10 5a 32 00 e7 50 64".Split(" "c))
        Return bytes
    End Function

    Public ReadOnly Property Main As Form1
        Get
            Return DalveLin.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>
    ''' Writes the controller's memory file, points the stand-in at it and shows the main window,
    ''' which connects on its next timer tick. Returns the file.
    ''' </summary>
    Public Function Start(ByVal memory As IEnumerable(Of String), Optional ByVal live As String = LiveValues) As String
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllText(file, String.Join(" ", memory) & vbLf & live & vbLf)
        Environment.SetEnvironmentVariable("FTD2XX_STUB_MEMORY", file)
        ftConnectStatus = FT_DEVICE_NOT_CONNECTED
        avrConnectStatus = AVR_DEVICE_NOT_CONNECTED
        Main.Show()
        Pump(1300)
        Return file
    End Function

    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Function Memory(ByVal file As String) As String()
        Return IO.File.ReadAllLines(file)(0).Split(" "c)
    End Function

    ''' <summary>
    ''' Answers the next modal dialog while click runs: a file dialog with fileName and its Open
    ''' or Save button, a message box by closing it. Returns the message box's text.
    ''' </summary>
    Public Function Answer(ByVal click As Action, Optional ByVal dialog As FileDialog = Nothing, Optional ByVal fileName As String = "") As String
        Dim text As String = ""
        Dim handled As New List(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each form As Form In Application.OpenForms
                    If Not form.Modal OrElse handled.Contains(form) Then Continue For
                    handled.Add(form)
                    If dialog IsNot Nothing AndAlso form Is Field(dialog, "form") Then
                        Field(dialog, "fileNameComboBox").Text = fileName
                        Field(dialog, "openSaveButton").PerformClick()
                    Else
                        text = Field(form, "msgbox_text")
                        form.Close()
                    End If
                    Exit For
                Next
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return text
    End Function

    ''' <summary>
    ''' A private field of Mono's dialogs, the only way in to them.
    ''' </summary>
    Private Function Field(ByVal owner As Object, ByVal name As String) As Object
        Dim type As Type = owner.GetType()
        Do While type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance) Is Nothing
            type = type.BaseType
        Loop
        Return type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function
End Module
