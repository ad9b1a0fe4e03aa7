' Reads thermostat, pH and redox settings from a device on SerialPort1 and shows them in the
' form's controls. Each of the two methods sends a text command twice, reads one line after each
' send, and repeats until both replies match. It then cuts the reply into two-character hex
' pieces. Sixteen-bit values arrive low byte first and are scaled and range-checked before
' display; "01" pieces drive check boxes, and single-byte pieces go straight into NumericUpDowns.
' Both methods overwrite the shared Comm_Str, Comm_Str_1, Str_1 and Str_2 members, so those hold
' only the latest reply and pieces.
Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads all thermostat settings with one command and fills eight channels. Channel n, for n
    ''' from 1 to 8, uses NumericUpDown(7+2n) and NumericUpDown(8+2n) for its two temperatures,
    ''' CheckBox(23+n) for its flag and NumericUpDown(24+n) for its byte value. It then asks for the
    ''' channel count and disables the channels beyond it. Any error in the body, such as a ReadLine
    ''' timeout or a value a control rejects, jumps to L1, skips everything after it and shows the error.
    ''' </summary>
    Private Sub Termostat()
        'Termostat
        On Error GoTo L1
        ' When the port is closed, nothing is sent and both the cursor and the status label are
        ' left as they were; control falls straight through to Exit Sub.
        If SerialPort1.IsOpen Then 'eliminam comenzile catre portul neconectat
            StatusLabel1.Text = "Wait..."
            ' From here on, both the normal end and L1 put the default cursor back.
            Cursor = Cursors.WaitCursor
            ' The outer loop wraps the whole settings read plus the channel-count read, and its
            ' condition compares only the two channel-count replies. A mismatch there requests and
            ' decodes all the settings again before retrying the count.
            Do
                ' The same request is sent twice until two consecutive replies are identical,
                ' which rejects a single garbled line. No retry limit exists, so a device that
                ' keeps answering differently keeps the loop running; a ReadLine failure instead
                ' jumps to L1.
                Do
                    ' Dropping buffered bytes first makes the next ReadLine return the answer to
                    ' this request rather than leftover data from an earlier exchange.
                    SerialPort1.DiscardInBuffer()
                    SerialPort1.DiscardOutBuffer()

                    SerialPort1.WriteLine("R3000F2Q")
                    ' The decoding below reads characters 1 to 96 of this reply. On a shorter
                    ' reply, Mid returns short or empty pieces instead of failing.
                    Comm_Str = SerialPort1.ReadLine
                    SerialPort1.WriteLine("R3000F2Q")
                    Comm_Str_1 = SerialPort1.ReadLine
                Loop While Not (Comm_Str = Comm_Str_1)

                ' Each temperature is four hex characters, low byte first. For a reply starting
                ' "FA00", Str_1 gets "FA" and Str_2 gets "00", and they are joined as "&H00FA",
                ' which Val reads as 250.
                Str_1 = Mid(Comm_Str, 1, 2)
                Str_2 = Mid(Comm_Str, 3, 2)
                Str_1 = "&H" & Str_2 & Str_1

                ' The value is in tenths of a degree, so 250 / 10 gives 25.0, which lies inside 10
                ' to 50 and is shown. A raw 600 (60.0) or 50 (5.0) falls outside, and the control
                ' gets 10 instead.
                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown9.Value = 10
                Else
                    ' If this assignment raises an error, controls filled earlier in this pass
                    ' keep their new values and later ones keep their old values.
                    NumericUpDown9.Value = Val(Str_1) / 10
                End If

                ' Pieces advance four characters per temperature, so the first temperatures of the
                ' eight channels fill characters 1 to 32 in channel order.
                Str_1 = Mid(Comm_Str, 5, 2)
                Str_2 = Mid(Comm_Str, 7, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown11.Value = 10
                Else
                    NumericUpDown11.Value = Val(Str_1) / 10
                End If


                Str_1 = Mid(Comm_Str, 9, 2)
                Str_2 = Mid(Comm_Str, 11, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown13.Value = 10
                Else
                    NumericUpDown13.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 13, 2)
                Str_2 = Mid(Comm_Str, 15, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown15.Value = 10
                Else
                    NumericUpDown15.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 17, 2)
                Str_2 = Mid(Comm_Str, 19, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown17.Value = 10
                Else
                    NumericUpDown17.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 21, 2)
                Str_2 = Mid(Comm_Str, 23, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown19.Value = 10
                Else
                    NumericUpDown19.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 25, 2)
                Str_2 = Mid(Comm_Str, 27, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown21.Value = 10
                Else
                    NumericUpDown21.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 29, 2)
                Str_2 = Mid(Comm_Str, 31, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown23.Value = 10
                Else
                    NumericUpDown23.Value = Val(Str_1) / 10
                End If

                ' The second temperature of each channel starts here at character 33 and runs
                ' through character 64, going into the even-numbered controls 10 to 24.
                Str_1 = Mid(Comm_Str, 33, 2)
                Str_2 = Mid(Comm_Str, 35, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown10.Value = 10
                Else
                    NumericUpDown10.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 37, 2)
                Str_2 = Mid(Comm_Str, 39, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown12.Value = 10
                Else
                    NumericUpDown12.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 41, 2)
                Str_2 = Mid(Comm_Str, 43, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown14.Value = 10
                Else
                    NumericUpDown14.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 45, 2)
                Str_2 = Mid(Comm_Str, 47, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown16.Value = 10
                Else
                    NumericUpDown16.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 49, 2)
                Str_2 = Mid(Comm_Str, 51, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown18.Value = 10
                Else
                    NumericUpDown18.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 53, 2)
                Str_2 = Mid(Comm_Str, 55, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown20.Value = 10
                Else
                    NumericUpDown20.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 57, 2)
                Str_2 = Mid(Comm_Str, 59, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown22.Value = 10
                Else
                    NumericUpDown22.Value = Val(Str_1) / 10
                End If

                Str_1 = Mid(Comm_Str, 61, 2)
                Str_2 = Mid(Comm_Str, 63, 2)
                Str_1 = "&H" & Str_2 & Str_1

                If (Val(Str_1) / 10 < 10) Or (Val(Str_1) / 10 > 50) Then
                    NumericUpDown24.Value = 10
                Else
                    NumericUpDown24.Value = Val(Str_1) / 10
                End If


                ' Each channel has one two-character flag from character 65 onward. Only the exact
                ' text "01" checks the box; "00", "11", any other text or an empty piece from a
                ' short reply clears it.
                If Mid(Comm_Str, 65, 2) = "01" Then
                    CheckBox24.Checked = True
                Else
                    CheckBox24.Checked = False
                End If

                If Mid(Comm_Str, 67, 2) = "01" Then
                    CheckBox25.Checked = True
                Else
                    CheckBox25.Checked = False
                End If

                If Mid(Comm_Str, 69, 2) = "01" Then
                    CheckBox26.Checked = True
                Else
                    CheckBox26.Checked = False
                End If

                If Mid(Comm_Str, 71, 2) = "01" Then
                    CheckBox27.Checked = True
                Else
                    CheckBox27.Checked = False
                End If

                If Mid(Comm_Str, 73, 2) = "01" Then
                    CheckBox28.Checked = True
                Else
                    CheckBox28.Checked = False
                End If

                If Mid(Comm_Str, 75, 2) = "01" Then
                    CheckBox29.Checked = True
                Else
                    CheckBox29.Checked = False
                End If

                If Mid(Comm_Str, 77, 2) = "01" Then
                    CheckBox30.Checked = True
                Else
                    CheckBox30.Checked = False
                End If

                If Mid(Comm_Str, 79, 2) = "01" Then
                    CheckBox31.Checked = True
                Else
                    CheckBox31.Checked = False
                End If


                ' The last eight pieces, characters 81 to 96, are single bytes with no swapping
                ' and no scaling: "1E" becomes "&H1E", which gives 30.
                Str_2 = Mid(Comm_Str, 81, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown25.Value = Val(Str_1)


                Str_2 = Mid(Comm_Str, 83, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown26.Value = Val(Str_1)


                Str_2 = Mid(Comm_Str, 85, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown27.Value = Val(Str_1)


                Str_2 = Mid(Comm_Str, 87, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown28.Value = Val(Str_1)


                Str_2 = Mid(Comm_Str, 89, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown29.Value = Val(Str_1)


                Str_2 = Mid(Comm_Str, 91, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown30.Value = Val(Str_1)


                Str_2 = Mid(Comm_Str, 93, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown31.Value = Val(Str_1)


                Str_2 = Mid(Comm_Str, 95, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown32.Value = Val(Str_1)

                ' The buffers are cleared again so the count request is not answered with
                ' leftovers from the settings exchange.
                SerialPort1.DiscardInBuffer()
                SerialPort1.DiscardOutBuffer()

                'Canale=6
                SerialPort1.WriteLine("R020206Q")
                ' The count uses the same send-twice scheme, but here a mismatch restarts the
                ' outer loop, not just this request.
                Comm_Str = SerialPort1.ReadLine
                SerialPort1.WriteLine("R020206Q")
                Comm_Str_1 = SerialPort1.ReadLine
            Loop While Not (Comm_Str = Comm_Str_1)

            ' The count is decoded like a temperature, low byte first, but without scaling or a
            ' range check: "0600" becomes "&H0006", which is 6.
            Str_1 = Mid(Comm_Str, 1, 2)
            Str_2 = Mid(Comm_Str, 3, 2)
            Str_1 = "&H" & Str_2 & Str_1

            Dim canale As Byte

            ' Storing the Double from Val in a Byte raises an overflow error for a count above
            ' 255. That error goes to L1 and skips the disabling below.
            canale = Val(Str_1)

            ' The tests are independent and cumulative. A count of 6 disables channels 8 and 7 and
            ' leaves 1 to 6 alone, while 0 disables all eight. Nothing here re-enables a channel,
            ' so a later call reporting more channels leaves earlier disabled controls disabled.
            If canale < 8 Then
                NumericUpDown23.Enabled = False
                NumericUpDown24.Enabled = False
                CheckBox31.Enabled = False
                NumericUpDown32.Enabled = False
            End If
            If canale < 7 Then
                NumericUpDown21.Enabled = False
                NumericUpDown22.Enabled = False
                CheckBox30.Enabled = False
                NumericUpDown31.Enabled = False
            End If
            If canale < 6 Then
                NumericUpDown19.Enabled = False
                NumericUpDown20.Enabled = False
                CheckBox29.Enabled = False
                NumericUpDown30.Enabled = False
            End If
            If canale < 5 Then
                NumericUpDown17.Enabled = False
                NumericUpDown18.Enabled = False
                CheckBox28.Enabled = False
                NumericUpDown29.Enabled = False
            End If
            If canale < 4 Then
                NumericUpDown15.Enabled = False
                NumericUpDown16.Enabled = False
                CheckBox27.Enabled = False
                NumericUpDown28.Enabled = False
            End If
            If canale < 3 Then
                NumericUpDown13.Enabled = False
                NumericUpDown14.Enabled = False
                CheckBox26.Enabled = False
                NumericUpDown27.Enabled = False
            End If
            If canale < 2 Then
                NumericUpDown11.Enabled = False
                NumericUpDown12.Enabled = False
                CheckBox25.Enabled = False
                NumericUpDown26.Enabled = False
            End If
            If canale < 1 Then
                NumericUpDown9.Enabled = False
                NumericUpDown10.Enabled = False
                CheckBox24.Enabled = False
                NumericUpDown25.Enabled = False
            End If

            ' This point is reached only after both loops and every control assignment succeeded.
            Cursor = Cursors.Default
            StatusLabel1.Text = "Ready"

        End If
        ' Exit Sub keeps the normal path, including the closed-port case, from running into L1.
        Exit Sub
' Controls filled before the failure keep their new values; only the cursor and status are reset
' here.
L1:
        Cursor = Cursors.Default
        StatusLabel1.Text = "Error"
    End Sub

    ''' <summary>
    ''' Reads the pH and redox limits with one command. An error jumps to L1, which restores the
    ''' cursor and shows the error.
    ''' </summary>
    Private Sub PH_Redox()
        'PH_Redox
        On Error GoTo L1
        ' Unlike Termostat, a closed port still ends with the default cursor and "Ready", because
        ' those lines sit after End If.
        If SerialPort1.IsOpen Then 'eliminam comenzile catre portul neconectat
            StatusLabel1.Text = "Wait..."
            Cursor = Cursors.WaitCursor
            ' There is one request and one loop here, with the same send-twice check and no retry
            ' limit.
            Do
                SerialPort1.DiscardInBuffer()
                SerialPort1.DiscardOutBuffer()

                SerialPort1.WriteLine("R1C01DAQ")
                Comm_Str = SerialPort1.ReadLine
                SerialPort1.WriteLine("R1C01DAQ")
                Comm_Str_1 = SerialPort1.ReadLine
            Loop While Not (Comm_Str = Comm_Str_1)

            ' The first four 16-bit values are pH in hundredths: "3A02" becomes "&H023A" = 570,
            ' shown as 5.70.
            Str_1 = Mid(Comm_Str, 1, 2)
            Str_2 = Mid(Comm_Str, 3, 2)
            Str_1 = "&H" & Str_2 & Str_1

            ' A raw 1000 gives 10.0, which is above 9.9, so the control is set to 4. The four
            ' values fill controls 55, 53, 56 and 54, in that order.
            If (Val(Str_1) / 100 < 4) Or (Val(Str_1) / 100 > 9.9) Then
                NumericUpDown55.Value = 4
            Else
                NumericUpDown55.Value = Val(Str_1) / 100
            End If

            Str_1 = Mid(Comm_Str, 5, 2)
            Str_2 = Mid(Comm_Str, 7, 2)
            Str_1 = "&H" & Str_2 & Str_1

            If (Val(Str_1) / 100 < 4) Or (Val(Str_1) / 100 > 9.9) Then
                NumericUpDown53.Value = 4
            Else
                NumericUpDown53.Value = Val(Str_1) / 100
            End If


            Str_1 = Mid(Comm_Str, 9, 2)
            Str_2 = Mid(Comm_Str, 11, 2)
            Str_1 = "&H" & Str_2 & Str_1

            If (Val(Str_1) / 100 < 4) Or (Val(Str_1) / 100 > 9.9) Then
                NumericUpDown56.Value = 4
            Else
                NumericUpDown56.Value = Val(Str_1) / 100
            End If

            Str_1 = Mid(Comm_Str, 13, 2)
            Str_2 = Mid(Comm_Str, 15, 2)
            Str_1 = "&H" & Str_2 & Str_1

            If (Val(Str_1) / 100 < 4) Or (Val(Str_1) / 100 > 9.9) Then
                NumericUpDown54.Value = 4
            Else
                NumericUpDown54.Value = Val(Str_1) / 100
            End If

            ' The two flags at characters 17 and 19 follow the same exact-"01" rule as the
            ' thermostat flags.
            If Mid(Comm_Str, 17, 2) = "01" Then
                CheckBox39.Checked = True
            Else
                CheckBox39.Checked = False
            End If

            If Mid(Comm_Str, 19, 2) = "01" Then
                CheckBox38.Checked = True
            Else
                CheckBox38.Checked = False
            End If

            ' The single bytes at characters 21 and 23 go unswapped and unscaled into controls 40
            ' and 39.
            Str_2 = Mid(Comm_Str, 21, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown40.Value = Val(Str_1)

            Str_2 = Mid(Comm_Str, 23, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown39.Value = Val(Str_1)


            ' Characters 25 to 32 are not read; the redox block starts at 33. These values are
            ' used without scaling, and any value outside -1000 to 1000 is replaced with 1.
            Str_1 = Mid(Comm_Str, 33, 2)
            Str_2 = Mid(Comm_Str, 35, 2)
            Str_1 = "&H" & Str_2 & Str_1

            ' For example, "2C01" becomes "&H012C" = 300, which is inside the range and shown as
            ' it is.
            If (Val(Str_1) < -1000) Or (Val(Str_1) > 1000) Then
                NumericUpDown51.Value = 1
            Else
                NumericUpDown51.Value = Val(Str_1)
            End If


            Str_1 = Mid(Comm_Str, 37, 2)
            Str_2 = Mid(Comm_Str, 39, 2)
            Str_1 = "&H" & Str_2 & Str_1

            If (Val(Str_1) < -1000) Or (Val(Str_1) > 1000) Then
                NumericUpDown49.Value = 1
            Else
                NumericUpDown49.Value = Val(Str_1)
            End If

            Str_1 = Mid(Comm_Str, 41, 2)
            Str_2 = Mid(Comm_Str, 43, 2)
            Str_1 = "&H" & Str_2 & Str_1

            If (Val(Str_1) < -1000) Or (Val(Str_1) > 1000) Then
                NumericUpDown52.Value = 1
            Else
                NumericUpDown52.Value = Val(Str_1)
            End If

            Str_1 = Mid(Comm_Str, 45, 2)
            Str_2 = Mid(Comm_Str, 47, 2)
            Str_1 = "&H" & Str_2 & Str_1

            If (Val(Str_1) < -1000) Or (Val(Str_1) > 1000) Then
                NumericUpDown50.Value = 1
            Else
                NumericUpDown50.Value = Val(Str_1)
            End If

            ' The second pair of flags sits at characters 49 and 51.
            If Mid(Comm_Str, 49, 2) = "01" Then
                CheckBox37.Checked = True
            Else
                CheckBox37.Checked = False
            End If

            If Mid(Comm_Str, 51, 2) = "01" Then
                CheckBox36.Checked = True
            Else
                CheckBox36.Checked = False
            End If

            ' The last two single bytes, at characters 53 and 55, make 56 the last character this
            ' method reads.
            Str_2 = Mid(Comm_Str, 53, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown38.Value = Val(Str_1)

            Str_2 = Mid(Comm_Str, 55, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown37.Value = Val(Str_1)
        End If
        ' This point is reached on success and also when the port was closed, so the status reads
        ' "Ready" in both cases.
        Cursor = Cursors.Default
        StatusLabel1.Text = "Ready"
        Exit Sub
' Any error in the reads or assignments lands here; values already placed in controls stay.
L1:
        Cursor = Cursors.Default
        StatusLabel1.Text = "Error"
    End Sub

End Class
