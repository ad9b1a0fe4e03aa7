' Lets the operator read, edit and write controller settings over a serial link, and computes and
' sends pH/Redox calibration constants. Each exchange sends a text command beginning with R (read)
' or W (write) and ending in Q, then reads a reply line; write commands count as accepted only
' when the reply starts with "READY". The procedures share the fields Str_1, Str_2, Val_1, Val_2,
' S1 and Com_port as scratch and state, so they depend on running one at a time on the UI thread.
' The port must be opened and probed first through ToolStripComboBox1, and Timer3 is switched off
' before the settings and calibration exchanges.
Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in two clicks: when S1 is 0 it only shows TextBox2 and sets S1 to 1, and later clicks
    ''' compute the constants into TextBox8 and TextBox9 for Button4 to send.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim A, B, C, D, F As Single

        ' This branch comes before the S1 = 0 check, so the click that sets S1 to 1 does not also
        ' compute.
        If S1 = 1 Then

            Timer3.Enabled = False

            If SerialPort1.IsOpen Then Button4.Enabled = True
            Button3.Enabled = False

            ' Blank inputs become 0 so the CSng calls below do not fail on empty text; TextBox6
            ' and TextBox7 get no such default.
            If TextBox4.Text = "" Then TextBox4.Text = 0
            If TextBox5.Text = "" Then TextBox5.Text = 0
            If TextBox2.Text = "" Then TextBox2.Text = 0
            If TextBox1.Text = "" Then TextBox1.Text = 0

            ' The first constant is (T6 - T7) / (T1 - T2) * T4, truncated by Int; for example
            ' T6=7, T7=4, T1=500, T2=200, T4=1000 gives 3 / 300 * 1000 = 10.
            D = CSng(TextBox6.Text)
            F = CSng(TextBox7.Text)
            A = D - F
            D = CSng(TextBox1.Text)
            F = CSng(TextBox2.Text)
            B = D - F
            C = A / B
            D = CSng(TextBox4.Text)
            C = C * D
            TextBox8.Text = Int(C)
            ' The second constant is T6*100 - (T1 * T8 / T4 * 100) + T5; continuing the example,
            ' 700 - (5000 / 1000 * 100) + 0 = 200.
            D = CSng(TextBox1.Text)
            F = CSng(TextBox8.Text)
            A = D * F
            D = CSng(TextBox4.Text)
            B = A / D
            B = B * 100
            D = CSng(TextBox6.Text)
            D = D * 100
            B = D - B
            A = CSng(TextBox5.Text)
            A = B + A
            ' For either Redox channel the offset is scaled down by 100, so the example would
            ' store 2 instead of 200.
            If ComboBox2.Text = "Redox-1" Or ComboBox2.Text = "Redox-2" Then A = A / 100
            TextBox9.Text = Int(A)
        End If

        If S1 = 0 Then
            TextBox2.Visible = True
            S1 = 1
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Cancel()
    End Sub

    ''' <summary>
    ''' Sends the two calibration constants as 16-bit values to device addresses chosen by
    ''' ComboBox2. Both writes must answer "READY", or the user is offered a retry.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
' The label sits before On Error so that a retry through GoTo L1 re-arms the handler.
L1:
        On Error GoTo L2
        If SerialPort1.IsOpen = False Then
            MsgBox("Порт закрыт.")
            Cursor = Cursors.Default
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."

        ' Each constant becomes four hex digits. For example, 300 gives "12C", padded to "012C".
        Val_1 = CInt(TextBox8.Text)
        Str_1 = Hex(Val_1)
        ' Hex of a negative Integer has eight digits, so its last four are kept as the 16-bit
        ' two's complement; -10 gives "FFFFFFF6" and then "FFF6".
        If Val_1 < 0 Then Str_1 = Mid(Str_1, 5, 4)
        Do While Len(Str_1) < 4
            Str_1 = "0" & Str_1
        Loop
        ' The two bytes are swapped so the low byte is sent first: "012C" becomes "2C01".
        Str_1 = Mid(Str_1, 3, 2) & Mid(Str_1, 1, 2)

        Val_2 = CInt(TextBox9.Text)
        Str_2 = Hex(Val_2)
        If Val_2 < 0 Then Str_2 = Mid(Str_2, 5, 4)
        Do While Len(Str_2) < 4
            Str_2 = "0" & Str_2
        Loop
        Str_2 = Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)

        ' Each channel has its own pair of write commands; the first string carries the TextBox8
        ' value and the second the TextBox9 value.
        If ComboBox2.Text = "PH-1" Then
            Str_1 = "W0201F6" & Str_1 & "Q"
            Str_2 = "W0201FE" & Str_2 & "Q"
        End If

        If ComboBox2.Text = "PH-2" Then
            Str_1 = "W0201F8" & Str_1 & "Q"
            Str_2 = "W020200" & Str_2 & "Q"
        End If

        If ComboBox2.Text = "Redox-1" Then
            Str_1 = "W0201FA" & Str_1 & "Q"
            Str_2 = "W020202" & Str_2 & "Q"
        End If

        If ComboBox2.Text = "Redox-2" Then
            Str_1 = "W0201FC" & Str_1 & "Q"
            Str_2 = "W020204" & Str_2 & "Q"
        End If

        ' Timer3 is stopped and the link given 200 ms before the buffers are cleared, so its
        ' traffic does not mix with these replies.
        Timer3.Enabled = False
        Wait(200)

        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()
        SerialPort1.WriteLine(Str_1)
        Str_1 = SerialPort1.ReadLine

        ' The second value is sent only after the first is acknowledged.
        If Mid(Str_1, 1, 5) = "READY" Then
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine(Str_2)
            Str_2 = SerialPort1.ReadLine

            If Mid(Str_2, 1, 5) = "READY" Then
                ' On full success the form is reset, the constants are reloaded, and Timer3
                ' resumes; on the failure path Timer3 stays off.
                Cancel()
                Const_Update()
                Timer3.Enabled = True
                StatusLabel1.Text = "Ready"
                Cursor = Cursors.Default
                Exit Sub
            End If
        End If

' Reached both by a runtime error, such as a read timeout, and by a reply that is not "READY".
L2:
        StatusLabel1.Text = "Ready"
        Dim Result As DialogResult = MessageBox.Show("Ошибка при отправке данных. Повторить?", _
        "Save Settings", _
        MessageBoxButtons.YesNo)

        ' Clears the active error so that, after GoTo L1, the handler can catch a new one.
        On Error GoTo -1
        If System.Windows.Forms.DialogResult.Yes = Result Then GoTo L1
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reads the settings block and the two offsets from the device and loads them into the form's
    ''' controls.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error GoTo L2
        ' The same read command is sent twice and repeated until both replies match, so a single
        ' garbled line is not used.
        Do

            If SerialPort1.IsOpen = False Then
                MsgBox("Порт закрыт.")
                Exit Sub
            End If

            Cursor = Cursors.WaitCursor
            StatusLabel1.Text = "Wait..."

            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine("R140208Q")
            Str_1 = SerialPort1.ReadLine()
            SerialPort1.WriteLine("R140208Q")
            Str_2 = SerialPort1.ReadLine()
        Loop Until Str_1 = Str_2

        ' The reply is a run of two-character fields; in the first ten, only "01" means checked.
        If Mid(Str_1, 1, 2) = "01" Then CheckBox1.Checked = True Else CheckBox1.Checked = False
        If Mid(Str_1, 3, 2) = "01" Then CheckBox5.Checked = True Else CheckBox5.Checked = False
        If Mid(Str_1, 5, 2) = "01" Then CheckBox6.Checked = True Else CheckBox6.Checked = False
        If Mid(Str_1, 7, 2) = "01" Then CheckBox7.Checked = True Else CheckBox7.Checked = False
        If Mid(Str_1, 9, 2) = "01" Then CheckBox8.Checked = True Else CheckBox8.Checked = False
        If Mid(Str_1, 11, 2) = "01" Then CheckBox9.Checked = True Else CheckBox9.Checked = False
        If Mid(Str_1, 13, 2) = "01" Then CheckBox10.Checked = True Else CheckBox10.Checked = False
        If Mid(Str_1, 15, 2) = "01" Then CheckBox11.Checked = True Else CheckBox11.Checked = False
        If Mid(Str_1, 17, 2) = "01" Then CheckBox12.Checked = True Else CheckBox12.Checked = False
        If Mid(Str_1, 19, 2) = "01" Then CheckBox13.Checked = True Else CheckBox13.Checked = False

        ' Called directly because setting Checked raises CheckedChanged only on a change; this
        ' keeps the enabled state of the linked controls in step even when the box already had
        ' that value.
        CheckBox13_CheckedChanged(sender, e)
        ' Two hex digits are parsed with a "&H" prefix; "1E" becomes "&H1E", and Val gives 30. A
        ' value outside the control's Minimum or Maximum raises an error, which jumps to L2.
        Str_2 = Mid(Str_1, 21, 2)
        Str_2 = "&H" & Str_2
        NumericUpDown1.Value = Val(Str_2)
        Str_2 = Mid(Str_1, 23, 2)
        Str_2 = "&H" & Str_2
        NumericUpDown2.Value = Val(Str_2)

        If Mid(Str_1, 25, 2) = "01" Then CheckBox15.Checked = True Else CheckBox15.Checked = False
        CheckBox15_CheckedChanged(sender, e)
        Str_2 = Mid(Str_1, 27, 2)
        Str_2 = "&H" & Str_2
        NumericUpDown5.Value = Val(Str_2)

        If Mid(Str_1, 29, 2) = "01" Then CheckBox14.Checked = True Else CheckBox14.Checked = False
        CheckBox14_CheckedChanged(sender, e)
        Str_2 = Mid(Str_1, 31, 2)
        Str_2 = "&H" & Str_2
        NumericUpDown3.Value = Val(Str_2)
        Str_2 = Mid(Str_1, 33, 2)
        Str_2 = "&H" & Str_2
        NumericUpDown4.Value = Val(Str_2)

        ' Unlike the other flags, any value other than "00" counts as checked here.
        If Mid(Str_1, 35, 2) <> "00" Then CheckBox2.Checked = True Else CheckBox2.Checked = False
        Str_2 = Mid(Str_1, 37, 2) 'k1___NumericUpDown6
        Str_2 = "&H" & Str_2
        NumericUpDown6.Value = Val(Str_2)
        Str_2 = Mid(Str_1, 39, 2) ' k2___NumericUpDown7
        Str_2 = "&H" & Str_2
        NumericUpDown7.Value = Val(Str_2)

' The offsets block uses the same send-twice-until-equal check as the settings block above, but it
' loops with GoTo.
read:

        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()

        SerialPort1.WriteLine("R020230Q")
        Str_1 = SerialPort1.ReadLine()

        SerialPort1.WriteLine("R020230Q")
        Str_2 = SerialPort1.ReadLine

        If Str_1 <> Str_2 Then GoTo read

        Str_2 = Mid(Str_1, 1, 2)
        Str_2 = "&H" & Str_2
        NumericUpDown75.Value = Val(Str_2) 'смещение PH
        Str_2 = Mid(Str_1, 3, 2)
        Str_2 = "&H" & Str_2
        NumericUpDown76.Value = Val(Str_2) 'смещение Redox

        Cursor = Cursors.Default
        StatusLabel1.Text = "Ready"

        Exit Sub
' Any error, including a ReadLine timeout or an out-of-range value, ends here without changing the
' remaining controls.
L2:
        MsgBox("Порт закрыт или МК не ответил")
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Writes the settings block and then the offsets block, using the same field order that
    ''' Button7 parses. The offsets are sent only if the first write answers "READY".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
L1:
        On Error GoTo L2

        If SerialPort1.IsOpen = False Then
            MsgBox("Порт закрыт.")
            Cursor = Cursors.Default
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."

        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()

        ' Flags are written as "01" or "00", and numbers as hex padded to at least two digits.
        ' Each number must stay at or below 255 ("FF") so that later fields keep their positions.
        Str_1 = "W140208"
        If CheckBox1.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox5.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox6.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox7.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox8.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox9.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox10.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox11.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox12.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        If CheckBox13.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"

        ' For example, a value of 5 gives "5", which is padded to "05".
        Str_2 = Hex(NumericUpDown1.Value)
        Do While Len(Str_2) < 2
            Str_2 = "0" & Str_2
        Loop
        Str_1 = Str_1 & Str_2

        Str_2 = Hex(NumericUpDown2.Value)
        Do While Len(Str_2) < 2
            Str_2 = "0" & Str_2
        Loop
        Str_1 = Str_1 & Str_2

        If CheckBox15.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        Str_2 = Hex(NumericUpDown5.Value)
        Do While Len(Str_2) < 2
            Str_2 = "0" & Str_2
        Loop
        Str_1 = Str_1 & Str_2


        If CheckBox14.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        Str_2 = Hex(NumericUpDown3.Value)
        Do While Len(Str_2) < 2
            Str_2 = "0" & Str_2
        Loop
        Str_1 = Str_1 & Str_2
        Str_2 = Hex(NumericUpDown4.Value)
        Do While Len(Str_2) < 2
            Str_2 = "0" & Str_2
        Loop
        Str_1 = Str_1 & Str_2


        If CheckBox2.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
        Str_2 = Hex(NumericUpDown6.Value)
        Do While Len(Str_2) < 2
            Str_2 = "0" & Str_2
        Loop
        Str_1 = Str_1 & Str_2
        Str_2 = Hex(NumericUpDown7.Value)
        Do While Len(Str_2) < 2
            Str_2 = "0" & Str_2
        Loop
        Str_1 = Str_1 & Str_2

        Str_1 = Str_1 & "Q"

        SerialPort1.WriteLine(Str_1)
        Str_1 = SerialPort1.ReadLine

        ' The offsets block is "W020230", then the pH and Redox offsets, each as two hex digits,
        ' then "Q".
        If Mid(Str_1, 1, 5) = "READY" Then

            Str_1 = "W020230"
            Str_2 = Hex(NumericUpDown75.Value)
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2

            Str_2 = Hex(NumericUpDown76.Value)
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2 & "Q"

            SerialPort1.WriteLine(Str_1)
            Str_1 = SerialPort1.ReadLine

            If Mid(Str_1, 1, 5) = "READY" Then
                StatusLabel1.Text = "Ready"
                Cursor = Cursors.Default
                Exit Sub
            End If
        End If

' Shared by errors and non-"READY" replies. On Error GoTo -1 clears the error before a retry jumps
' back to L1.
L2:
        StatusLabel1.Text = "Ready"
        Dim Result As DialogResult = MessageBox.Show("Ошибка при отправке данных. Повторить?", "Save Settings", MessageBoxButtons.YesNo)

        On Error GoTo -1
        If System.Windows.Forms.DialogResult.Yes = Result Then GoTo L1

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The two numeric controls are editable only while CheckBox13 is checked; Button7 also calls
    ''' this after loading.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            NumericUpDown1.Enabled = True
            NumericUpDown2.Enabled = True
        Else
            NumericUpDown1.Enabled = False
            NumericUpDown2.Enabled = False
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then NumericUpDown5.Enabled = True Else NumericUpDown5.Enabled = False
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            NumericUpDown3.Enabled = True
            NumericUpDown4.Enabled = True
        Else
            NumericUpDown3.Enabled = False
            NumericUpDown4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Resets the form and then reloads whichever tab is selected.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Cancel()
        TabControl1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Show followed by Activate also brings Form3 to the front if it is already open.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click, ToolStripMenuItem9.Click
        Form3.Show()
        Form3.Activate()
    End Sub

    ''' <summary>
    ''' A one-shot startup step that restores the port choice from aqua.cfg and may trigger Button2.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        On Error GoTo L1

        ' Stops itself first so that it runs only once.
        Timer4.Enabled = False

        Dim CFG(20) As Boolean

        ToolStripStatusLabel2.Visible = False

        ' Opened in Random mode and read as twelve Booleans into CFG(1) through CFG(12).
        FileOpen(1, Directory_name & "\aqua.cfg", OpenMode.Random)

        For A As Byte = 1 To 12
            FileGet(1, CFG(A))
        Next
        FileClose(1)

        ' CFG(3) through CFG(10) stand for COM1 through COM8. Later true entries overwrite earlier
        ' ones, so the highest one wins. If none is true, the earlier Com_port value is used.
        For A As Byte = 1 To 8

            If CFG(A + 2) = True Then Com_port = CStr(A)
        Next

        Com_port = "COM" & Com_port
        ToolStripComboBox1.Text = Com_port

        ' CFG(12) decides whether Button2's action runs on startup.
        If CFG(12) = True Then Button2_Click(sender, e)
' Reached after success and after any error, so file number 1 is closed in both cases.
L1:

        FileClose(1)

    End Sub

    ''' <summary>
    ''' Each tab switch sets which timers run: Timer5 (periodic value refresh) runs only on tab 0,
    ''' and Timer3 only on tabs 5 and 6. Each tab's data is reloaded from the device.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        ToolStripStatusLabel2.Visible = False
        Timer1.Enabled = False
        ' Timer3 is stopped and 200 ms allowed before the alarm and value reads, the same pattern
        ' Button4 uses.
        If TabControl1.SelectedIndex = 0 Then
            Timer3.Enabled = False
            Wait(200)
            Alarm_refresh()
            Refresh_value()
            Timer5.Enabled = True
        End If

        If TabControl1.SelectedIndex = 1 Then
            Timer3.Enabled = False
            Timer5.Enabled = False
            Termostat()
        End If

        If TabControl1.SelectedIndex = 2 Then
            Timer3.Enabled = False
            Timer5.Enabled = False
            PH_Redox()
        End If

        If TabControl1.SelectedIndex = 3 Then
            Timer3.Enabled = False
            Timer5.Enabled = False
            Timer()
        End If

        If TabControl1.SelectedIndex = 4 Then
            Timer3.Enabled = False
            Timer5.Enabled = False
            Sec_timer()
        End If

        ' On tabs 5 and 6 the data is loaded before Timer3 is enabled.
        If TabControl1.SelectedIndex = 5 Then
            Pwm()
            Timer3.Enabled = True
            Timer5.Enabled = False
        End If

        If TabControl1.SelectedIndex = 6 Then
            Const_Update()
            Timer3.Enabled = True
            Timer5.Enabled = False
        End If

        ' The settings tab is read only while the port is open, which avoids Button7's "port
        ' closed" message.
        If TabControl1.SelectedIndex = 7 Then
            Timer3.Enabled = False
            Timer5.Enabled = False
            If SerialPort1.IsOpen Then Button7_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Reopens the port under the new name and then reloads the current tab through the new
    ''' connection.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        Com_Port_Open(ToolStripComboBox1.Text)
        TabControl1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The parameter is overwritten with the combo box text, so the port opened is always the one
    ''' shown there.
    ''' </summary>
    Private Sub Com_Port_Open(ByVal Com_port As String)
        On Error GoTo L1

        ' Errors up to the probe write go to L1 (port cannot be opened), and later ones go to L2
        ' (no reply).
        Com_port = ToolStripComboBox1.Text

        If SerialPort1.IsOpen Then SerialPort1.Close()
        SerialPort1.PortName = Com_port
        SerialPort1.BaudRate = 19200
        SerialPort1.WriteTimeout = 200
        SerialPort1.ReadTimeout = 500
        SerialPort1.ReadBufferSize = 4096
        SerialPort1.WriteBufferSize = 2048
        ' The link runs at 19200 baud, with a 500 ms read timeout that limits how long each
        ' ReadLine in this form can wait.
        SerialPort1.Open()

        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()

        ' The probe command "PQ" must get a reply starting with "Unknow". Anything else closes the
        ' port and disables Button2.
        SerialPort1.WriteLine("PQ")
        On Error GoTo L2
        Comm_Str = SerialPort1.ReadLine

        If Mid(Comm_Str, 1, 6) = "Unknow" Then
            StatusLabel2.Text = " " & Com_port & " Open"
            NumericUpDown6.Enabled = True
            NumericUpDown7.Enabled = True
            Button2.Enabled = True
        Else
            SerialPort1.Close()
            Button2.Enabled = False
            StatusLabel2.Text = " COM-port CLOSE"
            MsgBox("Микроконтроллер не ответил")
            Exit Sub
        End If

        Exit Sub
L1:
        Button2.Enabled = False
        StatusLabel2.Text = " COM-port CLOSE"
        Cursor = Cursors.Default
        MsgBox("Невозможно открыть порт " & Com_port)
        Exit Sub
' A read timeout on the probe lands here, leaving the port closed and Button2 disabled.
L2:

        SerialPort1.Close()
        Button2.Enabled = False
        StatusLabel2.Text = " COM-port CLOSE"
        Cursor = Cursors.Default
        MsgBox("Микроконтроллер не ответил.")

    End Sub

    ''' <summary>
    ''' Enabled only while tab 0 is selected, so values are polled only on that page.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Refresh_value()
    End Sub
End Class
