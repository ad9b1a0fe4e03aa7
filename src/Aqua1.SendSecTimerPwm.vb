' Builds settings frames from the form's controls and sends them over SerialPort1 to a device,
' with one click handler per group of settings. Each handler assembles text in the shared fields
' Str_1 and Str_2, writes it as a line, reads one reply line and requires it to start with "READY"
' before sending the next frame. Button13 sends the time-schedule frame and then the light-channel
' frame, and Button17 sends the dawn/dusk frame and then one more block. Any runtime error or
' wrong reply jumps to a single handler that offers a retry, and a retry restarts the whole
' sequence from the first frame, so frames already acknowledged are sent again.
Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
start:
        ' Errors from the port, from conversions or from a bad reply all land at error_, and a
        ' retry resumes at the label above.
        On Error GoTo error_
        ' A closed port exits here, on a retry too, so the cursor is restored first.
        If (SerialPort1.IsOpen = False) Then MsgBox("Порт закрыт.") : Me.Cursor = System.Windows.Forms.Cursors.Default : Exit Sub
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."
        ' Clearing both buffers before writing keeps a stale reply from being read as the answer
        ' to this frame.
        SerialPort1.DiscardInBuffer() : SerialPort1.DiscardOutBuffer()
        ''Вкладка "Settings"
        ''Блок "Time"
        Str_1 = "W1801BE"
        'Часы
        Str_2 = Hex$(Mid(DateTimePicker1.Text, 1, 2))
        ' Picker text is read as "HH:mm", with characters 1-2 as the hour and 4-5 as the minute.
        ' Hex$ turns the text into a number and then into hex, and the loop left-pads it to two
        ' digits, so "13" gives "D" and then "0D". The hours of all four pickers go first and
        ' their minutes follow.
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(Mid(DateTimePicker2.Text, 1, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(Mid(DateTimePicker3.Text, 1, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(Mid(DateTimePicker4.Text, 1, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        'Минуты
        Str_2 = Hex$(Mid(DateTimePicker1.Text, 4, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(Mid(DateTimePicker2.Text, 4, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(Mid(DateTimePicker3.Text, 4, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(Mid(DateTimePicker4.Text, 4, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        ''Time Intervals
        Str_2 = Hex$(NumericUpDown33.Value)
        ' Each interval is a 16-bit field. It is padded to four hex digits and its two byte halves
        ' are swapped so the low byte goes first, so 300 gives "12C", then "012C", then "2C01".
        ' The pad loop never trims, so values above 65535 would widen the field.
        While Len(Str_2) < 4 : Str_2 = "0" & Str_2 : End While
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown36.Value)
        While Len(Str_2) < 4 : Str_2 = "0" & Str_2 : End While
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown42.Value)
        While Len(Str_2) < 4 : Str_2 = "0" & Str_2 : End While
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown44.Value)
        While Len(Str_2) < 4 : Str_2 = "0" & Str_2 : End While
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2
        ''Send Daily
        If CheckBox32.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox33.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox34.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox35.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        ''Table
        Str_2 = NumericUpDown34.Value : Str_1 = Str_1 & "0" & Str_2
        Str_2 = NumericUpDown35.Value : Str_1 = Str_1 & "0" & Str_2
        Str_2 = NumericUpDown41.Value : Str_1 = Str_1 & "0" & Str_2
        Str_2 = NumericUpDown43.Value : Str_1 = Str_1 & "0" & Str_2
        ' "Q" closes the frame, and WriteLine then appends the port's NewLine.
        Str_1 = Str_1 & "Q"
        SerialPort1.WriteLine(Str_1)
        ' ReadLine blocks until a line arrives; if the port's read timeout expires it throws,
        ' which also goes to error_. Only the first five characters of the reply are compared.
        Str_1 = SerialPort1.ReadLine()
        If Mid(Str_1, 1, 5) <> "READY" Then GoTo error_
        'Блок "Light Intensity"
        Str_1 = "W100220"
        ''Send Daily
        'Ch1-4 On
        If CheckBox53.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox52.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox51.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox50.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        ''Table On
        'Power1-4 ON
        Str_2 = NumericUpDown71.Value : Str_1 = Str_1 & "0" & Str_2
        Str_2 = NumericUpDown72.Value : Str_1 = Str_1 & "0" & Str_2
        Str_2 = NumericUpDown73.Value : Str_1 = Str_1 & "0" & Str_2
        Str_2 = NumericUpDown74.Value : Str_1 = Str_1 & "0" & Str_2
        ''Table Starting point
        Str_2 = Hex$(NumericUpDown63.Value)
        ' Starting points and off levels are single bytes written as two hex digits, so values
        ' above 255 would add a third digit.
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown64.Value)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown65.Value)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown66.Value)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        ''Table When Off
        'Power1-4 Off
        Str_2 = Hex$(NumericUpDown67.Value)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown68.Value)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown69.Value)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown70.Value)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_1 = Str_1 & "Q"
        SerialPort1.WriteLine(Str_1)
        Str_1 = SerialPort1.ReadLine()
        If Mid(Str_1, 1, 5) <> "READY" Then GoTo error_
        StatusLabel1.Text = "Ready"
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub
' The status label is reset before the prompt, and the wait cursor stays in place while the prompt
' is open.
error_:
        StatusLabel1.Text = "Ready"
        Dim result As DialogResult = MessageBox.Show("Ошибка при отправке данных. Повторить?", "Save Settings", _
    MessageBoxButtons.YesNo)
        If DialogResult.Yes = result Then
            ' On Error GoTo -1 clears the active error so the handler set at start can catch
            ' again; without it, a second failure during the retry would not be trapped here.
            ' Choosing No restores the cursor and ends the handler.
            On Error GoTo -1
            GoTo start
        End If
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
start:
        On Error GoTo error_
        If (SerialPort1.IsOpen = False) Then MsgBox("Порт закрыт.") : Me.Cursor = System.Windows.Forms.Cursors.Default : Exit Sub
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."
        Wait(200)
        SerialPort1.DiscardInBuffer() : SerialPort1.DiscardOutBuffer()
        'Рассвет и закат
        Str_1 = "W120235"
        'Time Interval
        If ComboBox20.SelectedIndex = 0 Then Str_1 = Str_1 & "00"
        If ComboBox20.SelectedIndex = 1 Then Str_1 = Str_1 & "01"
        If ComboBox20.SelectedIndex = 2 Then Str_1 = Str_1 & "02"
        'Time Interval2
        If ComboBox21.SelectedIndex = 0 Then Str_1 = Str_1 & "00"
        If ComboBox21.SelectedIndex = 1 Then Str_1 = Str_1 & "01"
        If ComboBox21.SelectedIndex = 2 Then Str_1 = Str_1 & "02"
        'Початок рассвета
        Str_2 = Hex$(Mid(DateTimePicker25.Text, 1, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        'Окончание рассвета
        Str_2 = Hex$(Mid(DateTimePicker27.Text, 1, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        'Начало заката
        Str_2 = Hex$(Mid(DateTimePicker25.Text, 4, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        'Окончание заката
        Str_2 = Hex$(Mid(DateTimePicker27.Text, 4, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        'Начало рассвета на 2му порте
        Str_2 = Hex$(Mid(DateTimePicker26.Text, 1, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(Mid(DateTimePicker28.Text, 1, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(Mid(DateTimePicker26.Text, 4, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(Mid(DateTimePicker28.Text, 4, 2))
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        'Длительность нарастания рассвета заката
        Str_2 = Hex$(NumericUpDown77.Value * 60)
        While Len(Str_2) < 4 : Str_2 = "0" & Str_2 : End While
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2
        'Длительность нарастания рассвета заката InterVal 2
        Str_2 = Hex$(NumericUpDown80.Value * 60)
        While Len(Str_2) < 4 : Str_2 = "0" & Str_2 : End While
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2
        'Максимальная интенсивность рассвета
        Str_2 = Hex$(NumericUpDown78.Value * 2.55)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown81.Value * 2.55)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        'Максимальная интенсивность заката
        Str_2 = Hex$(NumericUpDown79.Value * 2.55)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown82.Value * 2.55)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_1 = Str_1 & "Q"
        SerialPort1.WriteLine(Str_1)
        Str_1 = SerialPort1.ReadLine()
        If Mid(Str_1, 1, 5) <> "READY" Then GoTo error_
        'Configuration Visualization
        Str_1 = "W0A0287"
        ' The first four values are scaled by 10 and sent as low-byte-first 16-bit fields, so 12.5
        ' gives 125, then "007D" and "7D00". The last two are single bytes sent unscaled.
        Str_2 = Hex$(NumericUpDown83.Value * 10)
        While Len(Str_2) < 4 : Str_2 = "0" & Str_2 : End While
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown85.Value * 10)
        While Len(Str_2) < 4 : Str_2 = "0" & Str_2 : End While
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown84.Value * 10)
        While Len(Str_2) < 4 : Str_2 = "0" & Str_2 : End While
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown86.Value * 10)
        While Len(Str_2) < 4 : Str_2 = "0" & Str_2 : End While
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown87.Value)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_2 = Hex$(NumericUpDown88.Value)
        While Len(Str_2) < 2 : Str_2 = "0" & Str_2 : End While : Str_1 = Str_1 & Str_2
        Str_1 = Str_1 & "Q"
        SerialPort1.WriteLine(Str_1)
        Str_1 = SerialPort1.ReadLine()
        If Mid(Str_1, 1, 5) <> "READY" Then GoTo error_
        StatusLabel1.Text = "Ready"
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub
error_:
        StatusLabel1.Text = "Ready"
        Dim result As DialogResult = MessageBox.Show("Ошибка при отправке данных. Повторить?", "Save Settings", _
    MessageBoxButtons.YesNo)
        If DialogResult.Yes = result Then
            ' As in the first handler, a retry repeats the whole sequence, including the Wait(200)
            ' call and both frames.
            On Error GoTo -1
            GoTo start
        End If
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
