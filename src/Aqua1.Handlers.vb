Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form

    ' The "Обновить" buttons read their page again.
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Termostat()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        PH_Redox()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Sec_timer()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Timer()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Pwm()
    End Sub

    ' Switching between timers 1-10 and 11-20 reads the page for the checked range.
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged, RadioButton6.CheckedChanged
        ' Both radio buttons raise CheckedChanged on a switch, one losing its check and one
        ' gaining it, so testing sender.Checked makes Timer() run once per switch, not twice.
        If sender.Checked Then Timer()
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click
        Refresh_value()
    End Sub

    ''' <summary>
    ''' Switches the load lines by hand: the eight boxes make the line byte (CheckBox16 is bit 0),
    ''' written to 02CC, the byte that "DQ" reports at characters 57-58.
    ''' </summary>
    Private Sub CheckBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.Click, CheckBox17.Click, CheckBox18.Click, CheckBox19.Click, CheckBox20.Click, CheckBox21.Click, CheckBox22.Click, CheckBox23.Click
        Dim B As Byte
' L1 sits above On Error, so a retry repeats the port check and rebuilds the byte from the boxes
' as they stand at that moment.
L1:
        On Error GoTo L2

        If SerialPort1.IsOpen = False Then
            MsgBox("Порт закрыт.")
            Cursor = Cursors.Default
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."

        ' By the time Click fires, a CheckBox has already toggled Checked, so the byte holds the
        ' new states. For example, CheckBox16, CheckBox18 and CheckBox23 checked give 1+4+128 =
        ' 133, which is "85", so the frame is "W0102CC85Q". The largest sum is 255, so B cannot
        ' overflow.
        B = 0
        If CheckBox16.Checked Then B = B + 1
        If CheckBox17.Checked Then B = B + 2
        If CheckBox18.Checked Then B = B + 4
        If CheckBox19.Checked Then B = B + 8
        If CheckBox20.Checked Then B = B + 16
        If CheckBox21.Checked Then B = B + 32
        If CheckBox22.Checked Then B = B + 64
        If CheckBox23.Checked Then B = B + 128
        Str_2 = Hex(B)
        ' The data field must be exactly two characters to match the count "01". For example, 5
        ' gives "5", which is padded to "05".
        Do While Len(Str_2) < 2
            Str_2 = "0" & Str_2
        Loop

        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()
        SerialPort1.WriteLine("W0102CC" & Str_2 & "Q")
        Str_1 = SerialPort1.ReadLine

        ' Only a reply beginning with READY counts as success. Any other reply falls through to
        ' L2, the same as a timeout or other error.
        If Mid(Str_1, 1, 5) = "READY" Then
            Refresh_value()
            Cursor = Cursors.Default
            Exit Sub
        End If

L2:
        StatusLabel1.Text = "Ready"
        Dim Result As DialogResult = MessageBox.Show("Ошибка при отправке данных. Повторить?", "Save Settings", MessageBoxButtons.YesNo)

        ' This clears the exception being handled. Without it, the On Error GoTo L2 reached again
        ' after GoTo L1 would not catch a second failure.
        On Error GoTo -1
        If System.Windows.Forms.DialogResult.Yes = Result Then GoTo L1

        Cursor = Cursors.Default
    End Sub

    ' PWM mode: "Таймер" enables the time controls, "Температура" the temperature controls.
    Private Sub ComboBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox20.SelectedIndexChanged
        ' When SelectedIndex is 0, or -1 with nothing chosen, none of the six controls is enabled.
        DateTimePicker25.Enabled = (ComboBox20.SelectedIndex = 1)
        DateTimePicker26.Enabled = (ComboBox20.SelectedIndex = 1)
        NumericUpDown77.Enabled = (ComboBox20.SelectedIndex = 1)
        NumericUpDown83.Enabled = (ComboBox20.SelectedIndex = 2)
        NumericUpDown84.Enabled = (ComboBox20.SelectedIndex = 2)
        NumericUpDown87.Enabled = (ComboBox20.SelectedIndex = 2)
    End Sub

    Private Sub ComboBox21_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox21.SelectedIndexChanged
        ' This applies the same rule as ComboBox20 to the second PWM channel's controls.
        DateTimePicker27.Enabled = (ComboBox21.SelectedIndex = 1)
        DateTimePicker28.Enabled = (ComboBox21.SelectedIndex = 1)
        NumericUpDown80.Enabled = (ComboBox21.SelectedIndex = 1)
        NumericUpDown85.Enabled = (ComboBox21.SelectedIndex = 2)
        NumericUpDown86.Enabled = (ComboBox21.SelectedIndex = 2)
        NumericUpDown88.Enabled = (ComboBox21.SelectedIndex = 2)
    End Sub

    ' Tray: the icon shows and the form hides; Timer2 keeps it hidden until "Развернуть".
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click, ToolStripButton6.Click, ToolStripMenuItem4.Click
        ' The icon is shown before the form hides, so the program stays reachable.
        NotifyIcon1.Visible = True
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ' Hiding the icon also stops alarm balloons, because Alarm_run shows one only while
        ' NotifyIcon1 is visible.
        NotifyIcon1.Visible = False
        Me.Show()
        ' Resetting WindowState restores a form that was minimized before it went to the tray.
        Me.WindowState = FormWindowState.Normal
        Me.Activate()
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click, ToolStripMenuItem2.Click
        Button6_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click, ToolStripMenuItem10.Click, ToolStripButton7.Click
        MessageBox.Show("Aqua Control 2007", "О программе")
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click, ToolStripMenuItem6.Click
        Form4.Show()
        Form4.Activate()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click, ToolStripMenuItem7.Click
        Form5.Show()
        Form5.Activate()
    End Sub

    ' The desktop clock has no control box, so the same button hides it again.
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click, ToolStripMenuItem8.Click
        If Form6.Visible Then Form6.Hide() Else Form6.Show()
    End Sub

    ''' <summary>
    ''' Saves the controller's settings, memory 0000 to 02FF, as the W frames that restore them,
    ''' one frame of 80 (hex) bytes a line.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click, ToolStripMenuItem14.Click
        ' The handler is set before the port check, so any failure up to the last frame ends in
        ' L2.
        On Error GoTo L2

        If SerialPort1.IsOpen = False Then
            MsgBox("Порт закрыт.")
            Exit Sub
        End If

        ' Cancelling the dialog leaves before file number 1 is opened.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        Cursor = Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."
        FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)

        ' Address takes 0, 80, 100, 180, 200 and 280 (hex), which gives six frames. The next step
        ' would be 300, which is past 2FF.
        For Address As Integer = 0 To &H2FF Step &H80
            Comm_write = Hex(Address)
            Do While Len(Comm_write) < 4
                Comm_write = "0" & Comm_write
            Loop
            ' The request starts with the byte count, then the address. For example, Address &H100
            ' gives "0100", then "800100", so the request is "R800100Q".
            Comm_write = "80" & Comm_write
            ' Each block is requested twice until both replies match, with no retry limit.
            Do
                SerialPort1.DiscardInBuffer()
                SerialPort1.DiscardOutBuffer()
                SerialPort1.WriteLine("R" & Comm_write & "Q")
                Comm_Str = SerialPort1.ReadLine
                SerialPort1.WriteLine("R" & Comm_write & "Q")
                Comm_Str_1 = SerialPort1.ReadLine
            Loop While Not (Comm_Str = Comm_Str_1)
            ' Each saved line, such as "W800100…Q", has the write-frame layout, so
            ' ToolStripButton9_Click can send it as it stands.
            PrintLine(1, "W" & Comm_write & Comm_Str & "Q")
        Next

        FileClose(1)
        StatusLabel1.Text = "Ready"
        Cursor = Cursors.Default
        Exit Sub
L2:
        FileClose(1)
        StatusLabel1.Text = "Ready"
        Cursor = Cursors.Default
        MsgBox("Порт закрыт или МК не ответил")
    End Sub

    ''' <summary>
    ''' Sends each line of a saved settings file back to the controller, then reads the current
    ''' page again. A retry sends the whole file again.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click, ToolStripMenuItem15.Click
        If SerialPort1.IsOpen = False Then
            MsgBox("Порт закрыт.")
            Exit Sub
        End If

        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
' L1 comes after the dialog, so a retry reopens the same file from its first line without asking
' again.
L1:
        On Error GoTo L2
        Cursor = Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."
        FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)

        Do While Not EOF(1)
            ' Each line goes out unchanged. The file's content alone decides what is written and
            ' where.
            Str_1 = LineInput(1)
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine(Str_1)
            Str_2 = SerialPort1.ReadLine
            ' A non-READY reply leaves the file open. L2 closes it.
            If Mid(Str_2, 1, 5) <> "READY" Then GoTo L2
        Loop

        FileClose(1)
        StatusLabel1.Text = "Ready"
        Cursor = Cursors.Default
        ' This reloads the selected tab and sets Timer3 and Timer5 for it.
        TabControl1_Click(sender, e)
        Exit Sub
L2:
        ' File number 1 must be closed here, because the retry path opens it again.
        FileClose(1)
        StatusLabel1.Text = "Ready"
        Dim Result As DialogResult = MessageBox.Show("Ошибка при отправке данных. Повторить?", "Save Settings", MessageBoxButtons.YesNo)

        ' As in CheckBox16_Click, this clears the handled exception so that the retry's On Error
        ' GoTo L2 takes effect again.
        On Error GoTo -1
        If System.Windows.Forms.DialogResult.Yes = Result Then GoTo L1

        Cursor = Cursors.Default
    End Sub

End Class
