''' <summary>
''' Reads values out of the two text forms of the settings: the hex text of the controller memory
''' (two hex digits a byte) and the tagged text of avrDataString, one line a tag such as "05:",
''' then its values separated by spaces, then a label in angle brackets.
''' </summary>
Module Convert_mod
    Public flashDataString As String

    ''' <summary>
    ''' Set to 1 when GetDataPosition finds no such tag or value. ShowDataString clears it first.
    ''' </summary>
    Public dataError As Byte


    ''' <summary>
    ''' Two hex digits, one byte: "7D" gives 125.
    ''' </summary>
    Public Function ConvertStrToDec(ByVal StringIn As String) As Integer
        Return Convert.ToInt32(StringIn, 16)
    End Function

    ''' <summary>
    ''' Two hex digits as a signed byte: "E7" gives -25.
    ''' </summary>
    Public Function ConvertStrToSignedDec(ByVal StringIn As String) As Integer
        Dim value As Integer = ConvertStrToDec(StringIn)
        If value > &H7F Then value -= &H100
        Return value
    End Function

    ''' <summary>
    ''' Four hex digits, low byte first, as a signed 16-bit value: "7D00" gives 125 and "C9FF"
    ''' gives -55.
    ''' </summary>
    Public Function Convert16StrToDec(ByVal StringIn As String) As Integer
        Dim value As Integer = ConvertStrToDec(StringIn.Substring(0, 2)) + (ConvertStrToDec(StringIn.Substring(2, 2)) << 8)
        If value > &H7FFF Then value -= &H10000
        Return value
    End Function


    ''' <summary>
    ''' Where the value number Index (from 0) of the line tagged Tag starts. With no such tag or
    ''' value, dataError is set and the end of the text is returned, so the value reads as empty.
    ''' </summary>
    Public Function GetDataPosition(ByVal StringIn As String, ByVal Tag As String, ByVal Index As UInt32) As UInt32
        Dim position As Integer
        Dim i As UInt32

        If StringIn.StartsWith(Tag) Then
            position = 0
        Else
            position = StringIn.IndexOf(vbLf + Tag)
            If position < 0 Then GoTo notFound
            position += 1
        End If
        position += Tag.Length

        For i = 0 To Index
            ' Skips the spaces before the value, and for a later value the one before it too.
            If i > 0 Then position += GetDataLength(StringIn, position)
            Do While position < StringIn.Length AndAlso StringIn(position) = " "
                position += 1
            Loop
            If position >= StringIn.Length OrElse ("<" + vbCr + vbLf).Contains(StringIn(position)) Then GoTo notFound
        Next
        Return position

notFound:
        dataError = 1
        Return StringIn.Length
    End Function

    ''' <summary>
    ''' The length of the value that starts at Position: up to the next space or line end.
    ''' </summary>
    Public Function GetDataLength(ByVal StringIn As String, ByVal Position As UInt32) As UInt32
        Dim length As UInt32 = 0
        Do While Position + length < StringIn.Length AndAlso Not (" " + vbCr + vbLf).Contains(StringIn(Position + length))
            length += 1
        Loop
        Return length
    End Function
End Module
