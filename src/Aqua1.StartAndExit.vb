' Runs the form's start-up and shutdown, keeps the microcontroller's clock in sync over the serial
' port and polls a sensor value from it on a timer. Load reads 12 Boolean flags and a polling
' interval from aqua.cfg. Button6 reads the flags again, closes the serial link and writes the
' file back in the same record order, so the two layouts must stay matched. Timer3 polls the
' channel named in ComboBox2. Button2 stops Timer3 while the time is sent and restarts it only
' when the controller answers READY.
Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form

    Private Sub Aqua1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Reuses the tab-click handler, so its work also runs each time the form is activated.
        TabControl1_Click(sender, e)
    End Sub

    Private Sub Aqua1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Button6 ends the program itself, or keeps the window open when the user cancels.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then e.Cancel = True : Button6_Click(sender, e)
    End Sub

    Private Sub Aqua1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim CFG(20) As Boolean

        On Error GoTo error_handler 'перехват ошибок
        Directory_name = Application.StartupPath 'сохранение директории в  переменной
        ToolStripStatusLabel2.Visible = False
        ' Random-mode records: 12 Booleans, then the NumericUpDown8 value, in the same order
        ' Button6 writes them.
        FileOpen(1, Directory_name & "\aqua.cfg", OpenMode.Random)

        'чтение настроек ProPerty
        For i As Byte = 1 To 12

            FileGet(1, CFG(i))

        Next


        FileGet(1, NumericUpDown8.Value)
        FileClose(1)
        ' The stored value is in seconds, so 5 becomes a 5000 ms interval.
        Timer5.Interval = NumericUpDown8.Value * 1000

        If CFG(2) Then Timer4.Enabled = True

        ' CFG(11) starts the program in the tray; while the icon is visible, Timer2 keeps hiding
        ' the form.
        If CFG(11) Then

            Me.WindowState = FormWindowState.Minimized
            NotifyIcon1.Visible = True

        Else

            Me.WindowState = FormWindowState.Normal
            NotifyIcon1.Visible = False

        End If

        Exit Sub

' If reading fails, the file is closed and the designer defaults stay in place.
error_handler: 'перехват ошибок

        FileClose(1)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        Dim resp As System.Windows.Forms.DialogResult

re_sync_time: 'синхронизация времени микроконтроллера

        On Error GoTo resync   'перехват ошибок

        If SerialPort1.IsOpen = False Then
            MsgBox("Порт закрыт.")
            Cursor = Cursors.Default
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."

        Timer3.Enabled = False

        Wait(200)

        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()
        Str_2 = Date.Now
        ' The command is "T", then characters 1–2, 4–5 and 9–10 of the current date-time string,
        ' then the time fields and a closing "Q".
        Str_1 = "T" & Mid(Str_2, 1, 2) & Mid(Str_2, 4, 2) & Mid(Str_2, 9, 2)

        ' A string shorter than 19 characters has a one-digit hour at position 12, so a "0" is
        ' added to keep the hour two digits wide.
        If Len(Str_2) < 19 Then
            Str_1 = Str_1 & "0" & Mid(Str_2, 12, 1) & Mid(Str_2, 14, 2) & Mid(Str_2, 17, 2) & "Q"
        Else
            Str_1 = Str_1 & Mid(Str_2, 12, 2) & Mid(Str_2, 15, 2) & Mid(Str_2, 18, 2) & "Q"
        End If


        SerialPort1.WriteLine(Str_1)
        ' ReadLine waits for the reply; any exception jumps to resync.
        Str_1 = SerialPort1.ReadLine()

        If Mid(Str_1, 1, 5) = "READY" Then

            Timer3.Enabled = True
            StatusLabel1.Text = "Time Ok"
            Cursor = Cursors.Default

        Else

resync:

            StatusLabel1.Text = "Ready"
            resp = MessageBox.Show("Ошибка при отправке данных. Повторить?", "Синхронизация времени", MessageBoxButtons.YesNo)

            If resp = DialogResult.Yes Then

                ' Clears the active error so the handler can catch a failure again on the retry.
                On Error GoTo -1
                GoTo re_sync_time

            End If

            Cursor = Cursors.Default

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One-shot: sets the S_timer flag and stops the timer.
        S_timer = 1
        Timer1.Enabled = False
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        TextBox3.Text = System.DateTime.Now
        If NotifyIcon1.Visible = True Then Me.Hide()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim CFG(20) As Boolean

        On Error GoTo error_handler 'перехват ошибок

        ToolStripStatusLabel2.Visible = False
        FileOpen(1, Directory_name & "\aqua.cfg", OpenMode.Random)

        For i As Byte = 1 To 12

            FileGet(1, CFG(i))

        Next

        FileClose(1)

        If NotifyIcon1.Visible = False Then

            ' Only when CFG(1) is off is the user asked. Yes sends "EQ", and Cancel returns with
            ' the port still open and the program running.
            If SerialPort1.IsOpen = True And CFG(1) = False Then

                Dim resp As System.Windows.Forms.DialogResult

                resp = MessageBox.Show("Сохранить изменения в энергонезависимой памяти микроконтроллера?", "Save Settings", MessageBoxButtons.YesNoCancel)

                If resp = DialogResult.Yes Then

                    Timer3.Enabled = False
                    Timer5.Enabled = False

                    SerialPort1.DiscardInBuffer()
                    SerialPort1.DiscardOutBuffer()
                    SerialPort1.WriteLine("EQ")

                End If

                If resp = DialogResult.Cancel Then

                    Exit Sub

                End If

                SerialPort1.Close()

            End If

            ' When CFG(1) is on, "EQ" is sent without asking.
            If SerialPort1.IsOpen = True And CFG(1) = True Then

                Timer3.Enabled = False
                Timer5.Enabled = False

                Wait(200)
                SerialPort1.DiscardOutBuffer()
                SerialPort1.WriteLine("EQ")
                SerialPort1.Close()
            End If

        End If

        ' Writes back the flags just read, plus the current interval.
        FileOpen(1, Directory_name & "\aqua.cfg", OpenMode.Random)

        For i As Byte = 1 To 12

            FilePut(1, CFG(i))

        Next

        FilePut(1, NumericUpDown8.Value)
        FileClose(1)
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False

        Wait(200)

        Application.Exit()

        Exit Sub

error_handler:

        ' Even on a file error the program still exits.
        FileClose(1)
        Application.Exit()



    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        On Error GoTo PH_Er

        If SerialPort1.IsOpen = False Then Exit Sub 'вывод данных с дат. PH

        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()

        If ComboBox2.Text = "PH-1" Then SerialPort1.WriteLine("R0201D6Q")
        If ComboBox2.Text = "PH-2" Then SerialPort1.WriteLine("R0201D8Q")
        If ComboBox2.Text = "Redox-1" Then SerialPort1.WriteLine("R0201E6Q")
        If ComboBox2.Text = "Redox-2" Then SerialPort1.WriteLine("R0201E8Q")

        Comm_Str = SerialPort1.ReadLine

        ' The reply's first two hex digits are the low byte and the next two the high byte. "2C02"
        ' becomes "&H022C" = 556, which PH channels divide down to 5.56.
        Str_1 = Mid(Comm_Str, 1, 2)
        Str_2 = Mid(Comm_Str, 3, 2)
        Str_1 = "&H" & Str_2 & Str_1
        Ph_val = Val(Str_1)
        If ComboBox2.Text = "PH-1" Or ComboBox2.Text = "PH-2" Then Ph_val = Ph_val / 100

        ' S1 chooses which text box shows the reading.
        If S1 <> 1 Then
            TextBox1.Text = Ph_val
        Else
            TextBox2.Text = Ph_val
        End If

        Exit Sub

' A failed poll is dropped without a message, and the next tick tries again.
PH_Er:

    End Sub


    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        Cancel()
        ' Const_Update runs only when the port is open, but Cancel always runs.
        If SerialPort1.IsOpen Then Const_Update()

    End Sub

End Class
