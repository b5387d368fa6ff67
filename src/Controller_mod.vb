''' <summary>
''' Converts a set of settings among four forms: a packed string with two characters per byte, a
''' labelled text with one line per code such as "0a:", the byte image in dataArray, and the
''' controls on Form1. ConvertAvrEepDataToString turns the packed string into labelled text, and
''' ConvertAvrStringToEepData parses labelled text into dataArray and sets dataArraySize.
''' ShowDataString loads the labelled text kept in avrDataString into Form1. CollectData first runs
''' TakeShownValues to sync each NumericUpDown, then rebuilds avrDataString from Form1. The parsers
''' find each value by line code and position through GetDataPosition and GetDataLength, so the
''' codes and value order written by the builders must match what is read.
''' </summary>
Module Controller_mod
    Public avrEepDataString As String

    ''' <summary>
    ''' Labelled settings text that CollectData writes and ShowDataString reads. Each line has a
    ''' code such as "0a:", then its values separated by spaces, then a label in angle brackets.
    ''' </summary>
    Public avrDataString As String
    ''' <summary>
    ''' Byte image filled by ConvertAvrStringToEepData. Only indexes 0 to 160 are written there, and
    ''' the rest of the array keeps whatever it held before.
    ''' </summary>
    Public dataArray(&H800) As Byte '2KByte
    ''' <summary>
    ''' Count of bytes in dataArray that hold converted settings. ConvertAvrStringToEepData sets it
    ''' to 161, covering indexes 0 to 160.
    ''' </summary>
    Public dataArraySize As UInt32


    ''' <summary>
    ''' Decodes a packed settings string into the labelled layout that ConvertAvrStringToEepData and
    ''' ShowDataString parse. Each byte takes two characters, and a field's character offset is 2 ×
    ''' (its dataArray index - 2). For example, the static angle at offset 0 matches dataArray(2),
    ''' and the first map-1 angle at offset 76 matches dataArray(40). Two-character fields go
    ''' through ConvertStrToDec and four-character fields through Convert16StrToDec. The results are
    ''' scaled by the inverse of the factors the reverse conversion applies. StringIn must reach
    ''' offset 318, or Substring throws.
    ''' </summary>
    Public Function ConvertAvrEepDataToString(ByVal StringIn As String) As String
        ' Codes 00 to 04 take nothing from StringIn. Code 00 has no value, and codes 01 to 04 come
        ' from the version fields of AVRcommand_mod.
        Dim StringOut As String = ("00: " + vbNewLine)
        ' The valN variables are Strings, so each numeric result becomes text on assignment, and
        ' the later + joins text rather than adding numbers.
        Dim val1 As String
        Dim val2 As String
        Dim val3 As String
        Dim val4 As String
        Dim val5 As String
        Dim val6 As String
        Dim val7 As String
        Dim val8 As String
        Dim val9 As String
        Dim val10 As String
        Dim val11 As String
        Dim val12 As String
        Dim val13 As String
        Dim val14 As String
        Dim val15 As String
        Dim val16 As String

        StringOut += ("01: " + AVRcommand_mod.AvrDeviceVerTxt + " <device ver>" + vbNewLine)
        StringOut += ("02: " + AVRcommand_mod.AvrBootVer + " <boot ver>" + vbNewLine)
        StringOut += ("03: " + AVRcommand_mod.AvrSoftwareVer + " <software ver>" + vbNewLine)
        StringOut += ("04: " + AVRcommand_mod.AvrDataVer + " <data ver>" + vbNewLine)

        'static angle
        val1 = Convert16StrToDec(StringIn.Substring(0, 4)) / 10
        ' The static angle is a four-character field counted in tenths, so a decoded 125 is
        ' written as 12.5. ConvertAvrStringToEepData multiplies by 10 again and stores the low
        ' byte first.
        StringOut += ("05: " + val1 + " <static angle>" + vbNewLine)

        'rev limit
        val1 = ConvertStrToDec(StringIn.Substring(4, 2)) * 100
        ' Rev limit is one byte in hundreds: a byte of 120 gives 12000, and the reverse conversion
        ' divides by 100 to get the byte back.
        StringOut += ("06: " + val1 + " <rev limit>" + vbNewLine)

        'delay comp
        val1 = ConvertStrToDec(StringIn.Substring(6, 2)) * 10
        ' Delay compensation is one byte in tens, so a byte of 7 is written as 70.
        StringOut += ("07: " + val1 + " <delay comp>" + vbNewLine)

        'Puls per Rev
        val1 = ConvertStrToDec(StringIn.Substring(8, 2))
        StringOut += ("08: " + val1 + " <pulse per rev>" + vbNewLine)

        'ign setting nr
        val1 = ConvertStrToDec(StringIn.Substring(10, 2))
        StringOut += ("09: " + val1 + " <ign setting nr>" + vbNewLine)

        'first ignition angle Map 1
        val1 = Convert16StrToDec(StringIn.Substring(76, 4)) / 10
        ' The sixteen map-1 angles take four characters each at offsets 76 to 139, matching
        ' dataArray(40) to dataArray(71). Each is divided by 10 like the static angle.
        val2 = Convert16StrToDec(StringIn.Substring(80, 4)) / 10
        val3 = Convert16StrToDec(StringIn.Substring(84, 4)) / 10
        val4 = Convert16StrToDec(StringIn.Substring(88, 4)) / 10
        val5 = Convert16StrToDec(StringIn.Substring(92, 4)) / 10
        val6 = Convert16StrToDec(StringIn.Substring(96, 4)) / 10
        val7 = Convert16StrToDec(StringIn.Substring(100, 4)) / 10
        val8 = Convert16StrToDec(StringIn.Substring(104, 4)) / 10
        val9 = Convert16StrToDec(StringIn.Substring(108, 4)) / 10
        val10 = Convert16StrToDec(StringIn.Substring(112, 4)) / 10
        val11 = Convert16StrToDec(StringIn.Substring(116, 4)) / 10
        val12 = Convert16StrToDec(StringIn.Substring(120, 4)) / 10
        val13 = Convert16StrToDec(StringIn.Substring(124, 4)) / 10
        val14 = Convert16StrToDec(StringIn.Substring(128, 4)) / 10
        val15 = Convert16StrToDec(StringIn.Substring(132, 4)) / 10
        val16 = Convert16StrToDec(StringIn.Substring(136, 4)) / 10
        ' All sixteen values go on one line separated by single spaces, because the parsers pick a
        ' value on a line by its position in this order.
        StringOut += ("0a: " + val1 + " " + val2 + " " + val3 + " " + val4 + " " + val5 + " " + val6 + " " + val7 + " " + val8 + " " + val9 + " " + val10 + " " + val11 + " " + val12 + " " + val13 + " " + val14 + " " + val15 + " " + val16 + " <ign angle #1>" + vbNewLine)

        'second ignition angle Map 2
        val1 = Convert16StrToDec(StringIn.Substring(140, 4)) / 10
        ' Map-2 angles follow straight after map 1, at offsets 140 to 203, matching dataArray(72)
        ' to dataArray(103).
        val2 = Convert16StrToDec(StringIn.Substring(144, 4)) / 10
        val3 = Convert16StrToDec(StringIn.Substring(148, 4)) / 10
        val4 = Convert16StrToDec(StringIn.Substring(152, 4)) / 10
        val5 = Convert16StrToDec(StringIn.Substring(156, 4)) / 10
        val6 = Convert16StrToDec(StringIn.Substring(160, 4)) / 10
        val7 = Convert16StrToDec(StringIn.Substring(164, 4)) / 10
        val8 = Convert16StrToDec(StringIn.Substring(168, 4)) / 10
        val9 = Convert16StrToDec(StringIn.Substring(172, 4)) / 10
        val10 = Convert16StrToDec(StringIn.Substring(176, 4)) / 10
        val11 = Convert16StrToDec(StringIn.Substring(180, 4)) / 10
        val12 = Convert16StrToDec(StringIn.Substring(184, 4)) / 10
        val13 = Convert16StrToDec(StringIn.Substring(188, 4)) / 10
        val14 = Convert16StrToDec(StringIn.Substring(192, 4)) / 10
        val15 = Convert16StrToDec(StringIn.Substring(196, 4)) / 10
        val16 = Convert16StrToDec(StringIn.Substring(200, 4)) / 10
        StringOut += ("0b: " + val1 + " " + val2 + " " + val3 + " " + val4 + " " + val5 + " " + val6 + " " + val7 + " " + val8 + " " + val9 + " " + val10 + " " + val11 + " " + val12 + " " + val13 + " " + val14 + " " + val15 + " " + val16 + " <ign angle #2>" + vbNewLine)

        'first ignition rpm Map 1
        val1 = ConvertStrToDec(StringIn.Substring(236, 2))
        ' Offsets 204 to 235 are not read. They match dataArray(104) to dataArray(119), which the
        ' reverse conversion fills with a fixed series instead of values from the text. Map-1 rpm
        ' bytes start at offset 236, one byte per point.
        val2 = ConvertStrToDec(StringIn.Substring(238, 2))
        val3 = ConvertStrToDec(StringIn.Substring(240, 2))
        val4 = ConvertStrToDec(StringIn.Substring(242, 2))
        val5 = ConvertStrToDec(StringIn.Substring(244, 2))
        val6 = ConvertStrToDec(StringIn.Substring(246, 2))
        val7 = ConvertStrToDec(StringIn.Substring(248, 2))
        val8 = ConvertStrToDec(StringIn.Substring(250, 2))
        val9 = ConvertStrToDec(StringIn.Substring(252, 2))
        val10 = ConvertStrToDec(StringIn.Substring(254, 2))
        val11 = ConvertStrToDec(StringIn.Substring(256, 2))
        val12 = ConvertStrToDec(StringIn.Substring(258, 2))
        val13 = ConvertStrToDec(StringIn.Substring(260, 2))
        val14 = ConvertStrToDec(StringIn.Substring(262, 2))
        val15 = ConvertStrToDec(StringIn.Substring(264, 2))
        val16 = ConvertStrToDec(StringIn.Substring(266, 2))
        ' Rpm points are scaled by appending the text "00" instead of multiplying, so a byte of 45
        ' appears as 4500. ConvertAvrStringToEepData divides by 100 to recover 45.
        StringOut += ("0c: " + val1 + "00 " + val2 + "00 " + val3 + "00 " + val4 + "00 " + val5 + "00 " + val6 + "00 " + val7 + "00 " + val8 + "00 " + val9 + "00 " + val10 + "00 " + val11 + "00 " + val12 + "00 " + val13 + "00 " + val14 + "00 " + val15 + "00 " + val16 + "00  <ign rev #1>" + vbNewLine)

        'second ignition rpm Map 2
        val1 = ConvertStrToDec(StringIn.Substring(268, 2))
        ' Map-2 rpm bytes occupy offsets 268 to 299, matching dataArray(136) to dataArray(151).
        val2 = ConvertStrToDec(StringIn.Substring(270, 2))
        val3 = ConvertStrToDec(StringIn.Substring(272, 2))
        val4 = ConvertStrToDec(StringIn.Substring(274, 2))
        val5 = ConvertStrToDec(StringIn.Substring(276, 2))
        val6 = ConvertStrToDec(StringIn.Substring(278, 2))
        val7 = ConvertStrToDec(StringIn.Substring(280, 2))
        val8 = ConvertStrToDec(StringIn.Substring(282, 2))
        val9 = ConvertStrToDec(StringIn.Substring(284, 2))
        val10 = ConvertStrToDec(StringIn.Substring(286, 2))
        val11 = ConvertStrToDec(StringIn.Substring(288, 2))
        val12 = ConvertStrToDec(StringIn.Substring(290, 2))
        val13 = ConvertStrToDec(StringIn.Substring(292, 2))
        val14 = ConvertStrToDec(StringIn.Substring(294, 2))
        val15 = ConvertStrToDec(StringIn.Substring(296, 2))
        val16 = ConvertStrToDec(StringIn.Substring(298, 2))
        StringOut += ("0d: " + val1 + "00 " + val2 + "00 " + val3 + "00 " + val4 + "00 " + val5 + "00 " + val6 + "00 " + val7 + "00 " + val8 + "00 " + val9 + "00 " + val10 + "00 " + val11 + "00 " + val12 + "00 " + val13 + "00 " + val14 + "00 " + val15 + "00 " + val16 + "00  <ign rev #2>" + vbNewLine)

        'nr ign points
        val1 = ConvertStrToDec(StringIn.Substring(302, 2))
        ' Offset 300, which matches dataArray(152), is skipped, and the reverse conversion always
        ' writes 5 there. The two point counts come from offsets 302 and 304.
        val2 = ConvertStrToDec(StringIn.Substring(304, 2))
        StringOut += ("0e: " + val1 + " " + val2 + " <nr ign points>" + vbNewLine)

        'shift light
        val1 = ConvertStrToDec(StringIn.Substring(306, 2)) * 100
        ' Shift light is one byte in hundreds, like the rev limit.
        StringOut += ("0f: " + val1 + " <shift light>" + vbNewLine)

        'kill time
        val1 = ConvertStrToDec(StringIn.Substring(308, 2))
        StringOut += ("10: " + val1 + " <kill time>" + vbNewLine)

        'ign sw
        val1 = ConvertStrToDec(StringIn.Substring(310, 2))
        StringOut += ("11: " + val1 + " <ign sw>" + vbNewLine)

        'advance
        val1 = ConvertStrToSignedDec(StringIn.Substring(312, 2)) / 10
        ' Advance is the only field read as signed, then shown in tenths: a byte that decodes to
        ' -25 is written as -2.5.
        StringOut += ("12: " + val1 + " <advance>" + vbNewLine)

        'powerjet on/off rpm
        val1 = ConvertStrToDec(StringIn.Substring(314, 2)) * 100
        val2 = ConvertStrToDec(StringIn.Substring(316, 2)) * 100
        ' Power jet on and off rpm are read as unsigned bytes in hundreds of rpm.
        StringOut += ("13: " + val1 + " " + val2 + " <power jet>" + vbNewLine)

        ' The result holds one line for each code from 00 to 13, and each line ends with a new
        ' line.
        Return StringOut
    End Function


    ''' <summary>
    ''' Parses labelled text, in the layout CollectData or ConvertAvrEepDataToString writes, into
    ''' dataArray and sets dataArraySize. Each field is found by GetDataPosition, which takes the
    ''' line code and a zero-based value index, and by GetDataLength. Their results serve as the
    ''' Substring start and length. Values pass through Visual Basic's implicit conversions:
    ''' multiplying or dividing a String gives a Double, and storing that in a Byte rounds it and
    ''' overflows outside 0 to 255. dataString is passed ByRef but is not changed.
    ''' </summary>
    Public Sub ConvertAvrStringToEepData(ByRef dataString As String)
        Dim value As Integer
        Dim length As UInt32
        Dim position As UInt32
        Dim i As Byte


        ' The value after "04:" is cut into two two-character pieces, and each is converted as a
        ' number into one byte. dataArray(0) and dataArray(1) are written nowhere else.
        position = GetDataPosition(dataString, "04:", 0)
        dataArray(0) = dataString.Substring(position, 2)
        dataArray(1) = dataString.Substring(position + 2, 2)


        'static angle
        position = GetDataPosition(dataString, "05:", 0)
        length = GetDataLength(dataString, position)
        ' The static angle is stored in tenths as two bytes, low byte first: 30 becomes 300,
        ' giving 44 in dataArray(2) and 1 in dataArray(3).
        value = dataString.Substring(position, length) * 10
        dataArray(2) = value And &HFF
        ' Masking with &HFF00 keeps bits 8 to 15, so a negative angle stores its two's-complement
        ' low 16 bits. For example, -5 becomes -50 and is stored as 206 and 255.
        dataArray(3) = ((value And &HFF00) >> 8) And &HFF

        'rev limit
        position = GetDataPosition(dataString, "06:", 0)
        length = GetDataLength(dataString, position)
        ' Rev limit is kept in hundreds, so 12000 stores 120. A value that is not a multiple of
        ' 100 is rounded, so 12040 also stores 120.
        dataArray(4) = dataString.Substring(position, length) / 100

        'delay comp
        position = GetDataPosition(dataString, "07:", 0)
        length = GetDataLength(dataString, position)
        ' Delay compensation is kept in tens, so 70 stores 7.
        dataArray(5) = dataString.Substring(position, length) / 10


        'Puls per Rev
        position = GetDataPosition(dataString, "08:", 0)
        length = GetDataLength(dataString, position)
        ' Pulse count and map number are stored unscaled as whole bytes.
        dataArray(6) = dataString.Substring(position, length)

        'ign setting nr
        position = GetDataPosition(dataString, "09:", 0)
        length = GetDataLength(dataString, position)
        dataArray(7) = dataString.Substring(position, length)


        'ignition angle map1 and map2
        For i = 0 To 15
            ' Bytes 8 to 39 are not taken from the text. Each of the 16 pairs is set to &HAA
            ' followed by &H00.
            dataArray(8 + (2 * i)) = &HAA
            dataArray(9 + (2 * i)) = &H0
        Next

        'ignition angle map1
        For i = 0 To 15
            ' Each map-1 angle is the i-th value on the 0a line, stored in tenths as two bytes,
            ' low byte first, at 40 + 2i. For example, the fourth point (i = 3) lands in
            ' dataArray(46) and dataArray(47).
            position = GetDataPosition(dataString, "0a:", i)
            length = GetDataLength(dataString, position)
            value = dataString.Substring(position, length) * 10
            dataArray(40 + (2 * i)) = value And &HFF
            dataArray(41 + (2 * i)) = ((value And &HFF00) >> 8) And &HFF
        Next
        'ignition angle map2
        For i = 0 To 15
            ' Map-2 angles use the same scheme from index 72, so the last point (i = 15) ends at
            ' dataArray(103).
            position = GetDataPosition(dataString, "0b:", i)
            length = GetDataLength(dataString, position)
            value = dataString.Substring(position, length) * 10
            dataArray(72 + (2 * i)) = value And &HFF
            dataArray(73 + (2 * i)) = ((value And &HFF00) >> 8) And &HFF
        Next

        'ignition rpm map1 and map2
        'for the rpm only b0 is used
        For i = 0 To 15
            ' Bytes 104 to 119 hold a fixed rising series, 20, 30 and so on up to 170 for i = 15,
            ' whatever the text says.
            dataArray(104 + i) = 20 + (i * 10)
        Next
        'ignition rpm map1
        For i = 0 To 15
            ' Rpm points are stored in hundreds, one byte each from index 120, so 4500 stores 45.
            position = GetDataPosition(dataString, "0c:", i)
            length = GetDataLength(dataString, position)
            dataArray(120 + i) = dataString.Substring(position, length) / 100
        Next
        'ignition rpm map2
        For i = 0 To 15
            ' Map-2 rpm points fill bytes 136 to 151 the same way.
            position = GetDataPosition(dataString, "0d:", i)
            length = GetDataLength(dataString, position)
            dataArray(136 + i) = dataString.Substring(position, length) / 100
        Next


        'nr ign points
        dataArray(152) = 5
        ' Byte 152 has just been set to the constant 5. The two values on the 0e line go to bytes
        ' 153 and 154 as whole bytes.
        position = GetDataPosition(dataString, "0e:", 0)
        length = GetDataLength(dataString, position)
        dataArray(153) = dataString.Substring(position, length)
        position = GetDataPosition(dataString, "0e:", 1)
        length = GetDataLength(dataString, position)
        dataArray(154) = dataString.Substring(position, length)


        'shift light
        position = GetDataPosition(dataString, "0f:", 0)
        ' Shift light is stored in hundreds like the rev limit.
        length = GetDataLength(dataString, position)
        dataArray(155) = dataString.Substring(position, length) / 100

        'kill time
        position = GetDataPosition(dataString, "10:", 0)
        length = GetDataLength(dataString, position)
        dataArray(156) = dataString.Substring(position, length)

        'ign sw
        position = GetDataPosition(dataString, "11:", 0)
        ' CollectData writes 0 or 1 here, which fits the byte unchanged.
        length = GetDataLength(dataString, position)
        dataArray(157) = dataString.Substring(position, length)

        'advance
        position = GetDataPosition(dataString, "12:", 0)
        ' Advance may be negative, so after scaling to tenths only the low eight bits are kept.
        ' For example, -2.5 becomes -25 and is stored as 231, its two's-complement byte.
        length = GetDataLength(dataString, position)
        dataArray(158) = (dataString.Substring(position, length) * 10) And &HFF

        'powerjet on/off rpm
        position = GetDataPosition(dataString, "13:", 0)
        length = GetDataLength(dataString, position)
        ' Power jet on and off rpm are the first and second values on the 13 line, and each is
        ' stored in hundreds.
        dataArray(159) = dataString.Substring(position, length) / 100
        position = GetDataPosition(dataString, "13:", 1)
        length = GetDataLength(dataString, position)
        dataArray(160) = dataString.Substring(position, length) / 100

        ' Indexes 0 to 160 are the ones written above, hence 161.
        dataArraySize = 161
    End Sub


    ''' <summary>
    ''' Fills Form1's controls from avrDataString, reading each code from 05 to 13. Only Text is
    ''' assigned, never Value, so CollectData calls TakeShownValues before reading these controls.
    ''' dataError is cleared here and checked only after every field has been read. Anything that
    ''' sets it to 1 along the way therefore produces a single message at the end.
    ''' </summary>
    Public Sub ShowDataString()
        Dim position As UInt32
        Dim length As UInt32
        Dim i As Byte
        dataError = 0

        'static angle
        position = GetDataPosition(avrDataString, "05:", 0)
        length = GetDataLength(avrDataString, position)
        Form1.StaticAngle.Text = avrDataString.Substring(position, length)
        'rev limit
        position = GetDataPosition(avrDataString, "06:", 0)
        length = GetDataLength(avrDataString, position)
        Form1.RevLimit.Text = avrDataString.Substring(position, length)
        'delay comp
        position = GetDataPosition(avrDataString, "07:", 0)
        length = GetDataLength(avrDataString, position)
        Form1.DelayComp.Text = avrDataString.Substring(position, length)
        'pulse per rev
        position = GetDataPosition(avrDataString, "08:", 0)
        length = GetDataLength(avrDataString, position)
        Form1.PulsesPerRev.Text = avrDataString.Substring(position, length)
        'ign setting nr
        position = GetDataPosition(avrDataString, "09:", 0)
        length = GetDataLength(avrDataString, position)
        Form1.IgnitionMap.Text = avrDataString.Substring(position, length)

        'ignition angle map1
        For i = 0 To 15
            ' The index i selects both the i-th value on the 0a line and the control for point i +
            ' 1, so values on the line must be in point order.
            position = GetDataPosition(avrDataString, "0a:", i)
            length = GetDataLength(avrDataString, position)
            If i = 0 Then
                Form1.IgnAnglePoint1Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 1 Then
                Form1.IgnAnglePoint2Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 2 Then
                Form1.IgnAnglePoint3Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 3 Then
                Form1.IgnAnglePoint4Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 4 Then
                Form1.IgnAnglePoint5Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 5 Then
                Form1.IgnAnglePoint6Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 6 Then
                Form1.IgnAnglePoint7Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 7 Then
                Form1.IgnAnglePoint8Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 8 Then
                Form1.IgnAnglePoint9Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 9 Then
                Form1.IgnAnglePoint10Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 10 Then
                Form1.IgnAnglePoint11Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 11 Then
                Form1.IgnAnglePoint12Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 12 Then
                Form1.IgnAnglePoint13Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 13 Then
                Form1.IgnAnglePoint14Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 14 Then
                Form1.IgnAnglePoint15Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 15 Then
                Form1.IgnAnglePoint16Map1.Text = avrDataString.Substring(position, length)
            End If
        Next
        'ignition angle map2
        For i = 0 To 15
            ' The same index-to-control mapping applies to the 0b line and the map-2 angle
            ' controls.
            position = GetDataPosition(avrDataString, "0b:", i)
            length = GetDataLength(avrDataString, position)
            If i = 0 Then
                Form1.IgnAnglePoint1Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 1 Then
                Form1.IgnAnglePoint2Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 2 Then
                Form1.IgnAnglePoint3Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 3 Then
                Form1.IgnAnglePoint4Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 4 Then
                Form1.IgnAnglePoint5Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 5 Then
                Form1.IgnAnglePoint6Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 6 Then
                Form1.IgnAnglePoint7Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 7 Then
                Form1.IgnAnglePoint8Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 8 Then
                Form1.IgnAnglePoint9Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 9 Then
                Form1.IgnAnglePoint10Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 10 Then
                Form1.IgnAnglePoint11Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 11 Then
                Form1.IgnAnglePoint12Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 12 Then
                Form1.IgnAnglePoint13Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 13 Then
                Form1.IgnAnglePoint14Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 14 Then
                Form1.IgnAnglePoint15Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 15 Then
                Form1.IgnAnglePoint16Map2.Text = avrDataString.Substring(position, length)
            End If
        Next

        'ignition rpm Map1
        For i = 0 To 15
            ' Rpm values are shown exactly as they appear on the line, without the division by 100
            ' that ConvertAvrStringToEepData applies.
            position = GetDataPosition(avrDataString, "0c:", i)
            length = GetDataLength(avrDataString, position)
            If i = 0 Then
                Form1.IgnRpmPoint1Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 1 Then
                Form1.IgnRpmPoint2Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 2 Then
                Form1.IgnRpmPoint3Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 3 Then
                Form1.IgnRpmPoint4Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 4 Then
                Form1.IgnRpmPoint5Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 5 Then
                Form1.IgnRpmPoint6Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 6 Then
                Form1.IgnRpmPoint7Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 7 Then
                Form1.IgnRpmPoint8Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 8 Then
                Form1.IgnRpmPoint9Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 9 Then
                Form1.IgnRpmPoint10Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 10 Then
                Form1.IgnRpmPoint11Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 11 Then
                Form1.IgnRpmPoint12Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 12 Then
                Form1.IgnRpmPoint13Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 13 Then
                Form1.IgnRpmPoint14Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 14 Then
                Form1.IgnRpmPoint15Map1.Text = avrDataString.Substring(position, length)
            ElseIf i = 15 Then
                Form1.IgnRpmPoint16Map1.Text = avrDataString.Substring(position, length)
            End If
        Next
        'ignition rpm Map2
        For i = 0 To 15
            position = GetDataPosition(avrDataString, "0d:", i)
            length = GetDataLength(avrDataString, position)
            If i = 0 Then
                Form1.IgnRpmPoint1Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 1 Then
                Form1.IgnRpmPoint2Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 2 Then
                Form1.IgnRpmPoint3Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 3 Then
                Form1.IgnRpmPoint4Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 4 Then
                Form1.IgnRpmPoint5Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 5 Then
                Form1.IgnRpmPoint6Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 6 Then
                Form1.IgnRpmPoint7Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 7 Then
                Form1.IgnRpmPoint8Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 8 Then
                Form1.IgnRpmPoint9Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 9 Then
                Form1.IgnRpmPoint10Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 10 Then
                Form1.IgnRpmPoint11Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 11 Then
                Form1.IgnRpmPoint12Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 12 Then
                Form1.IgnRpmPoint13Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 13 Then
                Form1.IgnRpmPoint14Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 14 Then
                Form1.IgnRpmPoint15Map2.Text = avrDataString.Substring(position, length)
            ElseIf i = 15 Then
                Form1.IgnRpmPoint16Map2.Text = avrDataString.Substring(position, length)
            End If
        Next

        'nr of ign points
        position = GetDataPosition(avrDataString, "0e:", 0)
        ' The 0e line carries two values, read at index 0 and index 1 for the two point-count
        ' controls.
        length = GetDataLength(avrDataString, position)
        Form1.NrIgnPoints1.Text = avrDataString.Substring(position, length)
        position = GetDataPosition(avrDataString, "0e:", 1)
        length = GetDataLength(avrDataString, position)
        Form1.NrIgnPoints2.Text = avrDataString.Substring(position, length)

        'shift light
        position = GetDataPosition(avrDataString, "0f:", 0)
        length = GetDataLength(avrDataString, position)
        Form1.ShiftLight.Text = avrDataString.Substring(position, length)
        'shift kill time
        position = GetDataPosition(avrDataString, "10:", 0)
        length = GetDataLength(avrDataString, position)
        Form1.ShiftKillTime.Text = avrDataString.Substring(position, length)
        'ign map sw
        position = GetDataPosition(avrDataString, "11:", 0)
        length = GetDataLength(avrDataString, position)
        ' The check box takes the text through Visual Basic's String-to-Boolean conversion. "0"
        ' clears it, "1" or any other non-zero number sets it, and text that is neither a number
        ' nor True or False throws.
        Form1.IgnMapSw.Checked = avrDataString.Substring(position, length)
        'advance
        position = GetDataPosition(avrDataString, "12:", 0)
        length = GetDataLength(avrDataString, position)
        Form1.Advance.Text = avrDataString.Substring(position, length)
        'powerjet on/off rpm
        position = GetDataPosition(avrDataString, "13:", 0)
        length = GetDataLength(avrDataString, position)
        ' Index 0 on the 13 line is the on rpm and index 1 is the off rpm, the same order
        ' CollectData writes.
        Form1.PowerJetOnRpm.Text = avrDataString.Substring(position, length)
        position = GetDataPosition(avrDataString, "13:", 1)
        length = GetDataLength(avrDataString, position)
        Form1.PowerJetOffRpm.Text = avrDataString.Substring(position, length)

        'Show message when incomming data is corrupt or data is incomplete
        If dataError = 1 Then
            ' This message is shown once, after every field has been attempted.
            MsgBox("Data error!", MsgBoxStyle.OkOnly, "Error!")
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds avrDataString from Form1's controls in the line layout ConvertAvrEepDataToString
    ''' produces, so ShowDataString and ConvertAvrStringToEepData can read it back. Values are
    ''' written as the controls hold them, without byte scaling. ConvertAvrStringToEepData applies
    ''' that scaling when it packs the text.
    ''' </summary>
    Public Sub CollectData()
        ' This must run before any Value is read, because ShowDataString sets only Text. It copies
        ' each shown number into its control's Value.
        TakeShownValues(Form1)
        Dim value1 As String
        Dim value2 As String
        Dim value3 As String
        Dim value4 As String
        Dim value5 As String
        Dim value6 As String
        Dim value7 As String
        Dim value8 As String
        Dim value9 As String
        Dim value10 As String
        Dim value11 As String
        Dim value12 As String
        Dim value13 As String
        Dim value14 As String
        Dim value15 As String
        Dim value16 As String

        ' Starting from a fresh string discards the previous contents instead of appending to
        ' them.
        avrDataString = ("00: " + vbNewLine)

        If AVRcommand_mod.AvrDeviceVerTxt <> "" Then avrDataString += ("01: " + AVRcommand_mod.AvrDeviceVerTxt + " <device ver>" + vbNewLine)
        ' When no device version text is known, a fixed name is written so code 01 always has a
        ' value. It is the same name GetDeviceName returns for 501.
        If AVRcommand_mod.AvrDeviceVerTxt = "" Then avrDataString += ("01: PSR-S01 <device ver>" + vbNewLine)
        avrDataString += ("02: " + AVRcommand_mod.AvrBootVer + " <boot ver>" + vbNewLine)
        avrDataString += ("03: " + AVRcommand_mod.AvrSoftwareVer + " <software ver>" + vbNewLine)
        avrDataString += ("04: " + AVRcommand_mod.AvrDataVer + " <data ver>" + vbNewLine)

        'static angle
        value1 = Form1.StaticAngle.Value * 10 / 10
        ' Assigning the Decimal to a String turns it into text. A value such as 12.5 keeps its
        ' fraction, which ConvertAvrStringToEepData later multiplies by 10.
        avrDataString += ("05: " + value1 + " <static angle>" + vbNewLine)

        'rev limit
        value1 = Form1.RevLimit.Value
        avrDataString += ("06: " + value1 + " <rev limit>" + vbNewLine)

        'delay comp
        value1 = Form1.DelayComp.Value
        avrDataString += ("07: " + value1 + " <delay comp>" + vbNewLine)

        'Puls per Rev
        value1 = Form1.PulsesPerRev.Value
        avrDataString += ("08: " + value1 + " <pulse per rev>" + vbNewLine)

        'ign setting nr
        value1 = Form1.IgnitionMap.Value
        avrDataString += ("09: " + value1 + " <ign setting nr>" + vbNewLine)

        'first ignition angle Map 1
        value1 = Form1.IgnAnglePoint1Map1.Value
        value2 = Form1.IgnAnglePoint2Map1.Value
        value3 = Form1.IgnAnglePoint3Map1.Value
        value4 = Form1.IgnAnglePoint4Map1.Value
        value5 = Form1.IgnAnglePoint5Map1.Value
        value6 = Form1.IgnAnglePoint6Map1.Value
        value7 = Form1.IgnAnglePoint7Map1.Value
        value8 = Form1.IgnAnglePoint8Map1.Value
        value9 = Form1.IgnAnglePoint9Map1.Value
        value10 = Form1.IgnAnglePoint10Map1.Value
        value11 = Form1.IgnAnglePoint11Map1.Value
        value12 = Form1.IgnAnglePoint12Map1.Value
        value13 = Form1.IgnAnglePoint13Map1.Value
        value14 = Form1.IgnAnglePoint14Map1.Value
        value15 = Form1.IgnAnglePoint15Map1.Value
        value16 = Form1.IgnAnglePoint16Map1.Value
        ' The sixteen values are joined by single spaces in point order, which is the order the
        ' parsers use when they ask for the i-th value.
        avrDataString += ("0a: " + value1 + " " + value2 + " " + value3 + " " + value4 + " " + value5 + " " + value6 + " " + value7 + " " + value8 + " " + value9 + " " + value10 + " " + value11 + " " + value12 + " " + value13 + " " + value14 + " " + value15 + " " + value16 + " <ign angle #1>" + vbNewLine)

        'second ignition angle Map 2
        value1 = Form1.IgnAnglePoint1Map2.Value
        value2 = Form1.IgnAnglePoint2Map2.Value
        value3 = Form1.IgnAnglePoint3Map2.Value
        value4 = Form1.IgnAnglePoint4Map2.Value
        value5 = Form1.IgnAnglePoint5Map2.Value
        value6 = Form1.IgnAnglePoint6Map2.Value
        value7 = Form1.IgnAnglePoint7Map2.Value
        value8 = Form1.IgnAnglePoint8Map2.Value
        value9 = Form1.IgnAnglePoint9Map2.Value
        value10 = Form1.IgnAnglePoint10Map2.Value
        value11 = Form1.IgnAnglePoint11Map2.Value
        value12 = Form1.IgnAnglePoint12Map2.Value
        value13 = Form1.IgnAnglePoint13Map2.Value
        value14 = Form1.IgnAnglePoint14Map2.Value
        value15 = Form1.IgnAnglePoint15Map2.Value
        value16 = Form1.IgnAnglePoint16Map2.Value
        avrDataString += ("0b: " + value1 + " " + value2 + " " + value3 + " " + value4 + " " + value5 + " " + value6 + " " + value7 + " " + value8 + " " + value9 + " " + value10 + " " + value11 + " " + value12 + " " + value13 + " " + value14 + " " + value15 + " " + value16 + " <ign angle #2>" + vbNewLine)

        'first ignition rpm Map 1
        value1 = Form1.IgnRpmPoint1Map1.Value
        value2 = Form1.IgnRpmPoint2Map1.Value
        value3 = Form1.IgnRpmPoint3Map1.Value
        value4 = Form1.IgnRpmPoint4Map1.Value
        value5 = Form1.IgnRpmPoint5Map1.Value
        value6 = Form1.IgnRpmPoint6Map1.Value
        value7 = Form1.IgnRpmPoint7Map1.Value
        value8 = Form1.IgnRpmPoint8Map1.Value
        value9 = Form1.IgnRpmPoint9Map1.Value
        value10 = Form1.IgnRpmPoint10Map1.Value
        value11 = Form1.IgnRpmPoint11Map1.Value
        value12 = Form1.IgnRpmPoint12Map1.Value
        value13 = Form1.IgnRpmPoint13Map1.Value
        value14 = Form1.IgnRpmPoint14Map1.Value
        value15 = Form1.IgnRpmPoint15Map1.Value
        value16 = Form1.IgnRpmPoint16Map1.Value
        ' The rpm is taken straight from the control, whereas ConvertAvrEepDataToString builds it
        ' by appending "00" to a byte.
        avrDataString += ("0c: " + value1 + " " + value2 + " " + value3 + " " + value4 + " " + value5 + " " + value6 + " " + value7 + " " + value8 + " " + value9 + " " + value10 + " " + value11 + " " + value12 + " " + value13 + " " + value14 + " " + value15 + " " + value16 + " <ign rev #1>" + vbNewLine)

        'second ignition rpm Map 2
        value1 = Form1.IgnRpmPoint1Map2.Value
        value2 = Form1.IgnRpmPoint2Map2.Value
        value3 = Form1.IgnRpmPoint3Map2.Value
        value4 = Form1.IgnRpmPoint4Map2.Value
        value5 = Form1.IgnRpmPoint5Map2.Value
        value6 = Form1.IgnRpmPoint6Map2.Value
        value7 = Form1.IgnRpmPoint7Map2.Value
        value8 = Form1.IgnRpmPoint8Map2.Value
        value9 = Form1.IgnRpmPoint9Map2.Value
        value10 = Form1.IgnRpmPoint10Map2.Value
        value11 = Form1.IgnRpmPoint11Map2.Value
        value12 = Form1.IgnRpmPoint12Map2.Value
        value13 = Form1.IgnRpmPoint13Map2.Value
        value14 = Form1.IgnRpmPoint14Map2.Value
        value15 = Form1.IgnRpmPoint15Map2.Value
        value16 = Form1.IgnRpmPoint16Map2.Value
        avrDataString += ("0d: " + value1 + " " + value2 + " " + value3 + " " + value4 + " " + value5 + " " + value6 + " " + value7 + " " + value8 + " " + value9 + " " + value10 + " " + value11 + " " + value12 + " " + value13 + " " + value14 + " " + value15 + " " + value16 + " <ign rev #2>" + vbNewLine)

        'nr ign points
        value1 = Form1.NrIgnPoints1.Value
        value2 = Form1.NrIgnPoints2.Value
        avrDataString += ("0e: " + value1 + " " + value2 + " <nr ign points>" + vbNewLine)

        'shift light
        value1 = Form1.ShiftLight.Value
        avrDataString += ("0f: " + value1 + " <shift light>" + vbNewLine)

        'kill time
        value1 = Form1.ShiftKillTime.Value
        avrDataString += ("10: " + value1 + " <kill time>" + vbNewLine)

        'ign sw
        value1 = 0
        ' The check box becomes 0 or 1, which ShowDataString turns back into the check state.
        If Form1.IgnMapSw.Checked Then value1 = 1
        avrDataString += ("11: " + value1 + " <ign sw>" + vbNewLine)

        'advance
        value1 = Form1.Advance.Value * 10 / 10
        ' Advance can be negative. The sign stays in the text and is dealt with when
        ' ConvertAvrStringToEepData packs the value into one byte.
        avrDataString += ("12: " + value1 + " <advance>" + vbNewLine)

        'powerjet on/off rpm
        value1 = Form1.PowerJetOnRpm.Value
        value2 = Form1.PowerJetOffRpm.Value
        avrDataString += ("13: " + value1 + " " + value2 + " <power jet>" + vbNewLine)

    End Sub


    ''' <summary>
    ''' Sets the Value of each NumericUpDown under parent, its child controls too, to the number
    ''' that its box shows, within its Minimum and Maximum; a text that doesn't parse is left alone.
    ''' Under Mono a NumericUpDown's Text setter doesn't clear ChangingText, so after a Text
    ''' assignment the box can show a number that its Value doesn't hold.
    ''' </summary>
    Public Sub TakeShownValues(ByVal parent As Control)
        ' Declared once outside the loop and reused as the TryParse target for every box.
        Dim value As Decimal
        For Each child As Control In parent.Controls
            Dim box As NumericUpDown = TryCast(child, NumericUpDown)
            ' Setting Value outside Minimum and Maximum throws, so the parsed number is clamped
            ' first. For example, with Minimum 0 and Maximum 100, a shown 150 gives a Value of
            ' 100.
            If box IsNot Nothing AndAlso Decimal.TryParse(box.Text, value) Then box.Value = Math.Min(Math.Max(value, box.Minimum), box.Maximum)
            ' The recursion runs for every child, not only boxes, so NumericUpDowns nested inside
            ' panels or group boxes are reached too.
            TakeShownValues(child)
        Next
    End Sub


    ''' <summary>
    ''' Turns a numeric device code into its display name. The codes form groups 1 to 9, 101 to 103,
    ''' 201 to 203, 501 and 521, and any other code gives "****".
    ''' </summary>
    Public Function GetDeviceName(ByVal Device As UInt32) As String
        Select Case Device
            Case 1
                Return ("VCDI-04")
            Case 2
                Return ("VCDI-10")
            Case 3
                Return ("VCDI-12")
            Case 4
                Return ("VCDI-20")
            Case 5
                Return ("VCDI-21")
            Case 6
                Return ("VCDI-22")
            Case 7
                Return ("VCDI-23")
            Case 8
                Return ("VCDI-24")
            Case 9
                Return ("VCDI-30")
            Case 101
                Return ("PCDI-10")
            Case 102
                Return ("PCDI-10V")
            Case 103
                Return ("PCDI-11V")
            Case 201
                Return ("PPV-RZ")
            Case 202
                Return ("PPV-RG")
            Case 203
                Return ("PPV-KR")
            Case 501
                Return ("PSR-S01")
            Case 521
                Return ("PSR-R01")
            Case Else
                Return ("****")
        End Select

    End Function
End Module
