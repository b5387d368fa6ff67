''' <summary>
''' Polls the device through the avr_ serial helpers and shows RPM, ignition angle, map number and
''' three on/off states on labels, while the main form stays disabled. Each Timer1 tick stops its
''' own timer and Form1's timer, reads the values in a fixed address order, and rearms itself only
''' when every read succeeds and exit was not requested. A failed read (comErr = 1) restarts the
''' whole sequence, up to 10 passes, before the form closes. Both closing paths re-enable Form1 and
''' its timer.
''' </summary>
Public Class FormMonitor
    ''' <summary>
    ''' Set to 1 by the exit button and reset to 0 on load; a tick that reads everything
    ''' successfully rearms the timer only while this is not 1.
    ''' </summary>
    Public ExitButton As Byte

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim aa As Decimal
        Dim str1 As String
        Dim tmpWord As String
        Dim bb As Byte

        bb = 0
        ' Both timers stay off during the read, so no second tick or main-form poll runs while the
        ' device is being read.
        Timer1.Enabled = False
        Form1.Timer1.Enabled = False
' Each pass repeats every read from the start; bb counts the passes.
RetryRead:
        ' The first two reads form the RPM word, and the next two reads give the angle word
        ' without a new address being set.
        avr_SetAddress(0) 'set the read address to ZERO (RPM)
        If comErr <> 1 Then

            tmpWord = avr_ReadData()
            If comErr <> 1 Then
                tmpWord = tmpWord & avr_ReadData()
                If comErr <> 1 Then
                    LabelRpm.Text = Convert16StrToDec(tmpWord)

                    tmpWord = avr_ReadData()
                    If comErr <> 1 Then
                        tmpWord = tmpWord & avr_ReadData()
                        If comErr <> 1 Then
                            ' The raw value is in tenths, so a word converting to 253 shows as
                            ' "25.3".
                            aa = Convert16StrToDec(tmpWord) / 10
                            LabelIgnAngle.Text = Format(aa, "0.0")
                            avr_SetAddress(6)
                            If comErr <> 1 Then
                                tmpWord = avr_ReadData()
                                If comErr <> 1 Then
                                    str1 = ConvertStrToDec(tmpWord)
                                    LabelIgnMap.Text = "#" & str1

                                    avr_SetAddress(9)
                                    tmpWord = avr_ReadData()
                                    If comErr <> 1 Then
                                        str1 = ConvertStrToDec(tmpWord)
                                        ' Values other than 0 or 1 leave the label's previous text
                                        ' unchanged.
                                        If str1 = 0 Then LabelPowerJet.Text = "OFF"
                                        If str1 = 1 Then LabelPowerJet.Text = "ON"


                                        avr_SetAddress(12)
                                        tmpWord = avr_ReadData()
                                        If comErr <> 1 Then
                                            str1 = ConvertStrToDec(tmpWord)
                                            If str1 = 0 Then LabelShiftLight.Text = "OFF"
                                            If str1 = 1 Then LabelShiftLight.Text = "ON"

                                            avr_SetAddress(13)
                                            tmpWord = avr_ReadData()
                                            If comErr <> 1 Then
                                                str1 = ConvertStrToDec(tmpWord)
                                                If str1 = 0 Then LabelRevLimit.Text = ""
                                                If str1 = 1 Then LabelRevLimit.Text = "REV LIMIT"

                                                '-----------------------
                                                If ExitButton = 1 Then
                                                Else
                                                    ' This is the only path that keeps polling.
                                                    Timer1.Enabled = True
                                                    Exit Sub
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Reached after a read error or when exit was requested. After the tenth pass, the form
        ' gives up and closes.
        bb = bb + 1
            If bb < 10 Then GoTo RetryRead

        'Se non ho uscito abilito time1 ed esco dalla funzione
        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
        Me.Close()
        Exit Sub

    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        'If timer senza purge significa una mancata risposta
        ExitButton = 1
        ' The timer is only enabled between ticks. During a tick, the flag alone makes that tick
        ' stop instead of rearming.
        If Timer1.Enabled = True Then
            ' Drops any received bytes still queued, so the main form's next read starts clean.
            FT_Purge(ftHandle, FT_PURGE_RX)
            Timer1.Enabled = False
            '------------------------------------
            Form1.Enabled = True
            Form1.Timer1.Enabled = True

            Me.Close()
        End If
    End Sub

    Private Sub FormMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExitButton = 0
        ' Locked until one of the closing paths re-enables it.
        Form1.Enabled = False
    End Sub

End Class
