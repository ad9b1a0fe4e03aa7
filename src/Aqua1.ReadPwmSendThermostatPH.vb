' Loads the device's dawn, dusk and brightness settings over SerialPort1 into the form's controls,
' and writes two groups of channel settings back. Pwm sends two read requests and accepts each
' reply only when two back-to-back reads are identical. It then unpacks hex-digit pairs from the
' reply into combo boxes, time pickers and numeric fields. The two button handlers build write
' commands by appending fixed-width little-endian hex fields, flag pairs and id digits to a fixed
' prefix and closing with Q. They treat a reply starting with READY as success. All three methods
' reuse the class fields Str_1 and Str_2 and overwrite them from scratch each time.
Partial Public Class Aqua1
    Inherits Form

    ''' <summary>
    ''' When the port is closed, nothing is sent, but the cursor is still reset and the status still
    ''' shows Ready.
    ''' </summary>
    Private Sub Pwm()
        ' Any error, including a ReadLine timeout when one is set, jumps to ex. The fields already
        ' filled stay filled, and the status shows Error.
        On Error GoTo ex
        If SerialPort1.IsOpen Then
            StatusLabel1.Text = "Wait..."
            Cursor = Cursors.WaitCursor
10:
            ' Both buffers are cleared so a stale line is not taken as the reply. The request is
            ' then sent twice, and the block repeats from label 10 until both replies are
            ' identical.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine("R120235Q")
            Comm_Str = SerialPort1.ReadLine
            SerialPort1.WriteLine("R120235Q")
            Comm_Str_1 = SerialPort1.ReadLine
            If Comm_Str <> Comm_Str_1 Then
                GoTo 10
            End If
            ' Each field is two hex digits, and Mid is 1-based. "&H" plus "0A" makes Val return
            ' 10, which becomes the index. An index past the item count, or a value outside a
            ' NumericUpDown's Minimum..Maximum, raises an error that jumps to ex and leaves the
            ' later fields as they were.
            ComboBox20.SelectedIndex = Val("&H" & Mid(Comm_Str, 1, 2))
            ComboBox21.SelectedIndex = Val("&H" & Mid(Comm_Str, 3, 2))
            'начало рассвета
            Str_1 = "&H" & Mid(Comm_Str, 5, 2)
            ' The four times are interleaved. Characters 5-8 hold the hours of dawn start and dusk
            ' start, 9-12 their minutes, 13-16 the hours of dawn end and dusk end, and 17-20 their
            ' minutes.
            Str_2 = "&H" & Mid(Comm_Str, 9, 2)
            ' Str puts a leading space before a non-negative number, so hour 7 and minute 30 reach
            ' Date.Parse as " 7: 30".
            DateTimePicker25.Value = Date.Parse(Str(Val(Str_1)) & ":" & Str(Val(Str_2)))
            'конец рассвета
            Str_1 = "&H" & Mid(Comm_Str, 13, 2)
            Str_2 = "&H" & Mid(Comm_Str, 17, 2)
            DateTimePicker26.Value = Date.Parse(Str(Val(Str_1)) & ":" & Str(Val(Str_2)))
            'начало заката
            Str_1 = "&H" & Mid(Comm_Str, 7, 2)
            Str_2 = "&H" & Mid(Comm_Str, 11, 2)
            DateTimePicker27.Value = Date.Parse(Str(Val(Str_1)) & ":" & Str(Val(Str_2)))
            'конец заката
            Str_1 = "&H" & Mid(Comm_Str, 15, 2)
            Str_2 = "&H" & Mid(Comm_Str, 19, 2)
            DateTimePicker28.Value = Date.Parse(Str(Val(Str_1)) & ":" & Str(Val(Str_2)))
            'восход
            Str_1 = Mid(Comm_Str, 21, 2)
            Str_2 = Mid(Comm_Str, 23, 2)
            ' The 16-bit value is stored low byte first (21-22) and high byte second (23-24), so
            ' the two bytes are swapped before parsing. "2C01" gives "&H012C" = 300, shown as 300
            ' / 60 = 5.
            Str_1 = "&H" & Str_2 & Str_1
            NumericUpDown77.Value = Val(Str_1) / 60
            'закат
            Str_1 = Mid(Comm_Str, 25, 2)
            Str_2 = Mid(Comm_Str, 27, 2)
            Str_1 = "&H" & Str_2 & Str_1
            NumericUpDown80.Value = Val(Str_1) / 60
            'яркость дня
            Str_2 = Mid(Comm_Str, 29, 2)
            Str_1 = "&H" & Str_2
            ' Each brightness byte of 0-255 is shown as a percent. FF = 255 gives 100, and 80 =
            ' 128 gives about 50.2.
            NumericUpDown78.Value = Val(Str_1) / 2.55
            'яркость ночи
            Str_2 = Mid(Comm_Str, 31, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown81.Value = Val(Str_1) / 2.55
            'меньше
            Str_2 = Mid(Comm_Str, 33, 2)
            Str_1 = "&H" & Str_2
            ' The last two bytes, at 33-34 and 35-36, use the same percent scale.
            NumericUpDown79.Value = Val(Str_1) / 2.55
            'больше
            Str_2 = Mid(Comm_Str, 35, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown82.Value = Val(Str_1) / 2.55

11:
            ' The second request is read and confirmed the same way, looping through label 11.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine("R0A0287Q")
            Comm_Str = SerialPort1.ReadLine
            SerialPort1.WriteLine("R0A0287Q")
            Comm_Str_1 = SerialPort1.ReadLine
            If Comm_Str <> Comm_Str_1 Then
                GoTo 11
            End If
            'время включения освещения дня
            NumericUpDown83.Value = Val("&H" & Mid(Comm_Str, 3, 2) & Mid(Comm_Str, 1, 2)) / 10
            ' Like the line above, characters 5-8, 9-12 and 13-16 are little-endian 16-bit values
            ' in tenths. "E803" reads as &H03E8 = 1000 and shows 100.
            NumericUpDown85.Value = Val("&H" & Mid(Comm_Str, 7, 2) & Mid(Comm_Str, 5, 2)) / 10
            NumericUpDown84.Value = Val("&H" & Mid(Comm_Str, 11, 2) & Mid(Comm_Str, 9, 2)) / 10
            NumericUpDown86.Value = Val("&H" & Mid(Comm_Str, 15, 2) & Mid(Comm_Str, 13, 2)) / 10
            ' The final two fields are single bytes used without scaling.
            NumericUpDown87.Value = Val("&H" & Mid(Comm_Str, 17, 2))
            NumericUpDown88.Value = Val("&H" & Mid(Comm_Str, 19, 2))

        End If
        ' Reached after a successful read and also when the port is closed.
        Cursor = Cursors.Default
        StatusLabel1.Text = "Ready"
        Exit Sub
ex:
        Cursor = Cursors.Default
        StatusLabel1.Text = "Error"
    End Sub

    ''' <summary>
    ''' Sends one command holding eight on-thresholds, eight off-thresholds, eight cooling flags and
    ''' eight ids, then waits for READY. An error or any other reply ends at er, which offers to
    ''' rebuild and resend the whole command from Loop1.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
Loop1:
        ' Because this sits after Loop1, each retry re-arms the handler.
        On Error GoTo er
        Cursor = Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."
        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()

        ' The fields below are appended in a fixed order. Moving a block changes which slot its
        ' setting lands in.
        Str_1 = "W3000F2"


        'Порог включения каждого канала   Load data
        Str_2 = Hex(NumericUpDown9.Value * 10)
        ' Each threshold is sent in tenths as four hex digits, low byte first. 25.5 becomes 255,
        ' Hex gives "FF", padding gives "00FF", and the swap gives "FF00".
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2


        Str_2 = Hex(NumericUpDown11.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown13.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown15.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown17.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown19.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown21.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown23.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        'Порог выкл.  Load data
        Str_2 = Hex(NumericUpDown10.Value * 10)
        ' The off-thresholds use the same tenths encoding, taken from the even-numbered controls
        ' 10 to 24.
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown12.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown14.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown16.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown18.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown20.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown22.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown24.Value * 10)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        'Вкл/выкл охлаждения
        If CheckBox24.Enabled And CheckBox24.Checked Then
            ' A flag is 01 only when its box is both enabled and checked. A disabled box sends 00
            ' whatever its check state.
            Str_1 = Str_1 & "01"
        Else
            Str_1 = Str_1 & "00"
        End If
        If CheckBox25.Enabled And CheckBox25.Checked Then
            Str_1 = Str_1 & "01"
        Else
            Str_1 = Str_1 & "00"
        End If
        If CheckBox26.Enabled And CheckBox26.Checked Then
            Str_1 = Str_1 & "01"
        Else
            Str_1 = Str_1 & "00"
        End If

        If CheckBox27.Enabled And CheckBox27.Checked Then
            Str_1 = Str_1 & "01"
        Else
            Str_1 = Str_1 & "00"
        End If
        If CheckBox28.Enabled And CheckBox28.Checked Then
            Str_1 = Str_1 & "01"
        Else
            Str_1 = Str_1 & "00"
        End If
        If CheckBox29.Enabled And CheckBox29.Checked Then
            Str_1 = Str_1 & "01"
        Else
            Str_1 = Str_1 & "00"
        End If
        If CheckBox30.Enabled And CheckBox30.Checked Then
            Str_1 = Str_1 & "01"
        Else
            Str_1 = Str_1 & "00"
        End If
        If CheckBox31.Enabled And CheckBox31.Checked Then
            Str_1 = Str_1 & "01"
        Else
            Str_1 = Str_1 & "00"
        End If
        'Id 0-255 5
        If NumericUpDown25.Enabled() = True Then
            ' An enabled id is sent as "0" followed by the decimal text of its value, so 5 becomes
            ' "05". A disabled control sends 01.
            Str_2 = NumericUpDown25.Value
            Str_1 = Str_1 & "0" & Str_2
        Else
            Str_1 = Str_1 & "01"
        End If

        If NumericUpDown26.Enabled() = True Then
            Str_2 = NumericUpDown26.Value
            Str_1 = Str_1 & "0" & Str_2
        Else
            Str_1 = Str_1 & "01"
        End If

        If NumericUpDown27.Enabled() = True Then
            Str_2 = NumericUpDown27.Value
            Str_1 = Str_1 & "0" & Str_2
        Else
            Str_1 = Str_1 & "01"
        End If

        If NumericUpDown28.Enabled() = True Then
            Str_2 = NumericUpDown28.Value
            Str_1 = Str_1 & "0" & Str_2
        Else
            Str_1 = Str_1 & "01"
        End If

        If NumericUpDown29.Enabled() = True Then
            Str_2 = NumericUpDown29.Value
            Str_1 = Str_1 & "0" & Str_2
        Else
            Str_1 = Str_1 & "01"
        End If

        If NumericUpDown30.Enabled() = True Then
            Str_2 = NumericUpDown30.Value
            Str_1 = Str_1 & "0" & Str_2
        Else
            Str_1 = Str_1 & "01"
        End If
        If NumericUpDown31.Enabled() = True Then
            Str_2 = NumericUpDown31.Value
            Str_1 = Str_1 & "0" & Str_2
        Else
            Str_1 = Str_1 & "01"
        End If

        If NumericUpDown32.Enabled() = True Then
            Str_2 = NumericUpDown32.Value
            Str_1 = Str_1 & "0" & Str_2
        Else
            Str_1 = Str_1 & "01"
        End If
        Str_1 = Str_1 & "Q"


        SerialPort1.WriteLine(Str_1)
        ' The reply line is read back into Str_1, replacing the command text.
        Str_1 = SerialPort1.ReadLine
        ' Only the first five characters are compared, so READY followed by anything counts as
        ' success.
        If Mid(Str_1, 1, 5) = "READY" Then

            StatusLabel1.Text = "Ready"
            Cursor = Cursors.Default
            Exit Sub

        End If
' Reached on an error and also on a reply other than READY, since the If above falls through to
' here.
er:
        ' The status goes back to Ready here, not to Error as in Pwm.
        StatusLabel1.Text = "Ready"


        Dim saver As DialogResult
        saver = MessageBox.Show("Ошибка при отправке данных. Повторить?", "Save Settings", MessageBoxButtons.YesNo)
        If DialogResult.Yes = saver Then
            ' GoTo -1 clears the active error. Without it, VB would still be inside the handler,
            ' and the On Error at Loop1 would not catch a second failure during the retry.
            On Error GoTo -1
            GoTo Loop1
        End If

        ' Only a No answer reaches this line, so the wait cursor stays on while the dialog is
        ' open.
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Writes two blocks with separate commands, and the second is sent only after the first is
    ''' answered with READY. A failure at either stage goes to er, and a retry resends both blocks,
    ''' including a first block the device has already accepted.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
Loop1:
        On Error GoTo er
        Cursor = Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."
        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()

        Str_1 = "W0C01DA"


        Str_2 = Hex(NumericUpDown55.Value * 100)
        ' These four values are sent in hundredths, low byte first. 7.25 becomes 725, Hex gives
        ' "2D5", padding gives "02D5", and the swap gives "D502".
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2


        Str_2 = Hex(NumericUpDown53.Value * 100)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown56.Value * 100)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown54.Value * 100)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop

        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2

        ' Unlike in Button9, these flags ignore Enabled and follow only the check state.
        If CheckBox39.Checked Then
            Str_1 = Str_1 & "01"
        Else
            Str_1 = Str_1 & "00"
        End If

        If CheckBox38.Checked Then
            Str_1 = Str_1 & "01"
        Else
            Str_1 = Str_1 & "00"
        End If
        ' As in Button9, this is "0" plus the decimal text of the value.
        Str_2 = NumericUpDown40.Value
        Str_1 = Str_1 & "0" & Str_2

        Str_2 = NumericUpDown39.Value
        Str_1 = Str_1 & "0" & Str_2
        Str_1 = Str_1 & "Q"


        SerialPort1.WriteLine(Str_1)
        Str_1 = SerialPort1.ReadLine
        If Mid(Str_1, 1, 5) = "READY" Then
            ' The buffers are cleared again so leftovers from the first exchange are not read as
            ' the second reply.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()

            Str_1 = "W0C01EA"


            ' The second block holds whole numbers that may be negative. Convert.ToInt32 rounds
            ' the decimal to an integer, sending halves to the even neighbour.
            Val_2 = Convert.ToInt32(NumericUpDown51.Value)
            Str_2 = Hex(Val_2)
            ' Hex of a negative Integer gives eight two's-complement digits, so characters 5-8
            ' keep the low 16 bits. -5 gives "FFFFFFFB", then "FFFB", then "FBFF" after the swap.
            If Val_2 < 0 Then
                Str_2 = Mid(Str_2, 5, 4)
            End If
            Do While Len(Str_2) < 4
                Str_2 = "0" & Str_2
            Loop

            Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
            Str_1 = Str_1 & Str_2


            Val_2 = Convert.ToInt32(NumericUpDown49.Value)
            Str_2 = Hex(Val_2)
            If Val_2 < 0 Then
                Str_2 = Mid(Str_2, 5, 4)
            End If
            Do While Len(Str_2) < 4
                Str_2 = "0" & Str_2
            Loop

            Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
            Str_1 = Str_1 & Str_2

            Val_2 = Convert.ToInt32(NumericUpDown52.Value)
            Str_2 = Hex(Val_2)
            If Val_2 < 0 Then
                Str_2 = Mid(Str_2, 5, 4)
            End If
            Do While Len(Str_2) < 4
                Str_2 = "0" & Str_2
            Loop

            Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
            Str_1 = Str_1 & Str_2

            Val_2 = Convert.ToInt32(NumericUpDown50.Value)
            Str_2 = Hex(Val_2)
            If Val_2 < 0 Then
                Str_2 = Mid(Str_2, 5, 4)
            End If
            Do While Len(Str_2) < 4
                Str_2 = "0" & Str_2
            Loop

            Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
            Str_1 = Str_1 & Str_2



            ' Uses the same flag and id encoding as the first block.
            If CheckBox37.Checked Then
                Str_1 = Str_1 & "01"
            Else
                Str_1 = Str_1 & "00"
            End If

            If CheckBox36.Checked Then
                Str_1 = Str_1 & "01"
            Else
                Str_1 = Str_1 & "00"
            End If

            Str_2 = NumericUpDown38.Value
            Str_1 = Str_1 & "0" & Str_2

            Str_2 = NumericUpDown37.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_1 = Str_1 & "Q"


            SerialPort1.WriteLine(Str_1)
            Str_1 = SerialPort1.ReadLine
            ' A reply other than READY here falls out of both Ifs into er.
            If Mid(Str_1, 1, 5) = "READY" Then

                StatusLabel1.Text = "Ready"
                Cursor = Cursors.Default
                Exit Sub
            End If
        End If
er:
        ' Recovery works as in Button9: the status shows Ready, then a Yes/No prompt offers a
        ' retry.
        StatusLabel1.Text = "Ready"


        Dim saver As DialogResult
        saver = MessageBox.Show("Ошибка при отправке данных. Повторить?", "Save Settings", MessageBoxButtons.YesNo)
        If DialogResult.Yes = saver Then
            ' Clears the active error so the On Error at Loop1 takes effect again on the retry.
            On Error GoTo -1
            GoTo Loop1
        End If

        Cursor = Cursors.Default
    End Sub

End Class
