' The settings pages: what a page sends lands in the stand-in's memory and reads back.
Public Module PagesTests

    ' Thermostat: Button9 sends words low byte first, flags and sensor numbers; Button8 reads
    ' them back, each request twice until the replies match.
    Public Sub Thermostat_sends_and_reads_back()
        ' The count of 8 at 0206 is stored low byte first. The out-of-range test seeds 2 there,
        ' and the third and fourth channel controls then go disabled, so 8 keeps the controls set
        ' below enabled.
        Start_device(Image(&H206, "0800"))
        Start_program()
        Open_port()
        UI(Sub() Show_tab(1))
        UI(Sub()
               Form.NumericUpDown9.Value = 25.5D
               Form.NumericUpDown10.Value = 27D
               Form.NumericUpDown11.Value = 10D
               Form.CheckBox24.Checked = True
               Form.NumericUpDown25.Value = 3
               Form.Button9.PerformClick()
           End Sub)
        ' The frame holds W, a byte count of 30 hex, the address 00F2 and then the data. Values go
        ' in tenths, low byte first: 25.5 becomes 255 (FF00), and 10 becomes 100 (6400) in the
        ' next word.
        Check(True, Requests().Exists(Function(L) L.StartsWith("W3000F2FF006400")), "frame")
        Check("FF00", Peek(&HF2, 2))
        ' 27 becomes 270 = 010E, stored as 0E01 sixteen bytes after 00F2.
        Check("0E01", Peek(&H102, 2))
        ' The checked box is stored as 01 and the sensor number as 03, one byte each.
        Check("0103", Peek(&H112, 1) & Peek(&H11A, 1))
        UI(Sub()
               Form.NumericUpDown9.Value = 40D
               Form.CheckBox24.Checked = False
               Form.NumericUpDown25.Value = 1
           End Sub)
        ' Counting the requests first lets GetRange pick out only those that Button8 causes.
        Dim Sent As Integer = Requests().Count
        UI(Sub() Form.Button8.PerformClick())
        ' The values changed just before come back as sent. The expected text uses a comma as the
        ' decimal separator, so this check depends on a culture that writes decimals that way.
        Check("25,5 27,0 True 3", UI(Function() Form.NumericUpDown9.Text & " " & Form.NumericUpDown10.Text & " " & Form.CheckBox24.Checked & " " & Form.NumericUpDown25.Value))
        ' Each read has the form R, a byte count, an address and Q. It goes out twice, and the
        ' replies are compared.
        Check("R3000F2Q,R3000F2Q,R020206Q,R020206Q", String.Join(",", Requests().GetRange(Sent, 4)))
        ' The click gets no answer twice, and each time the send-again prompt is answered before
        ' the frame goes through.
        Check(Send_again & Send_again, Retry_twice(Sub() Form.Button9.PerformClick()))
        ' A read that gets no answer ends with the error shown and the cursor back.
        Signal_device("STOP")
        UI(Sub() Form.Button8.PerformClick())
        ' The cursor is compared by reference with the shared default cursor.
        Check("Error True", UI(Function() Form.StatusLabel1.Text & " " & (Form.Cursor Is Cursors.Default)))
    End Sub

    ' Readings outside a control's range are replaced: temperatures by 10, pH by 4, redox by 1,
    ' timer durations by 60; the limits themselves are kept. Channels beyond the count are off.
    Public Sub Out_of_range_values_are_replaced()
        ' Temperature words from 00F2 are 99, 100, 500 and 517 tenths. pH words from 01DA are 991
        ' and 990 hundredths. Redox words from 01EA are 1001 and 1000. Timer words from 01C6 are
        ' 0, 999 and 1000.
        Start_device(Image(&HF2, "63006400F4010502", &H11A, "0101010101010101", &H206, "0200",
                           &H1DA, "DF03DE03", &H1E4, "0101", &H1EA, "E903E803", &H1F4, "0101",
                           &H1C6, "0000E703E803", &H1D2, "01010101", &H224, "01010101"))
        Start_program()
        Open_port()
        UI(Sub() Show_tab(1))
        ' 9.9 and 51.7 fall outside 10.0 to 50.0 and show as 10. The limits 10.0 and 50.0
        ' themselves are kept.
        Check("10,0 10,0 50,0 10,0", UI(Function() Form.NumericUpDown9.Text & " " & Form.NumericUpDown11.Text & " " & Form.NumericUpDown13.Text & " " & Form.NumericUpDown15.Text))
        ' With a count of 2 at 0206, only the first two channels' controls stay enabled.
        Check("True True False False", UI(Function() Form.NumericUpDown11.Enabled & " " & Form.CheckBox25.Enabled & " " & Form.NumericUpDown13.Enabled & " " & Form.CheckBox31.Enabled))
        UI(Sub() Show_tab(2))
        ' 9.91 is replaced by 4, and 9.90 is kept. Redox 1001 is replaced by 1, and 1000 is kept.
        Check("4,00 9,90 1 1000", UI(Function() Form.NumericUpDown55.Text & " " & Form.NumericUpDown53.Text & " " & Form.NumericUpDown51.Value & " " & Form.NumericUpDown49.Value))
        UI(Sub() Show_tab(4))
        ' The timer words 0, 999 and 1000 show as 60, 999 and 60.
        Check("60 999 60", UI(Function() Form.NumericUpDown33.Value & " " & Form.NumericUpDown36.Value & " " & Form.NumericUpDown42.Value))
    End Sub

    ' pH and redox: Button11 sends both frames, Button10 reads them back.
    Public Sub PH_and_redox_send_and_read_back()
        Start_device(Image(&H1E4, "0102", &H1F4, "0304"))
        Start_program()
        Open_port()
        UI(Sub() Show_tab(2))
        UI(Sub()
               Form.NumericUpDown55.Value = 7.25D
               Form.NumericUpDown53.Value = 6.5D
               Form.NumericUpDown56.Value = 7.5D
               Form.NumericUpDown54.Value = 6.8D
               Form.CheckBox39.Checked = True
               Form.NumericUpDown40.Value = 5
               Form.NumericUpDown51.Value = 350
               Form.NumericUpDown52.Value = 420
               Form.CheckBox36.Checked = True
               Form.NumericUpDown37.Value = 8
               Form.Button11.PerformClick()
           End Sub)
        ' pH goes in hundredths: 7.25 becomes 725 = 02D5 (D502), and 6.8 becomes A802. The seeded
        ' 02 at 01E5 comes back unchanged, while 01E4 takes the 5.
        Check("D5028A02EE02A80201000502", Peek(&H1DA, 12))
        ' Redox is whole units: 350 becomes 015E (5E01). The seeded 03 at 01F4 is kept, and 8
        ' lands at 01F5.
        Check("5E010000A401000000010308", Peek(&H1EA, 12))
        UI(Sub()
               Form.NumericUpDown55.Value = 5D
               Form.NumericUpDown51.Value = 0
               Form.CheckBox36.Checked = False
               Form.Button10.PerformClick()
           End Sub)
        ' Button10 restores what Button11 sent, overwriting the edits made just before.
        Check("7,25 350 True 8", UI(Function() Form.NumericUpDown55.Text & " " & Form.NumericUpDown51.Value & " " & Form.CheckBox36.Checked & " " & Form.NumericUpDown37.Value))
        Check(Send_again & Send_again, Retry_twice(Sub() Form.Button11.PerformClick()))
    End Sub

    ' Timers 1-10 and 11-20: Button15 sends the seven blocks of the range shown, Button14 and the
    ' range buttons read them back.
    Public Sub Timers_send_and_read_back()
        Start_device(Image(&H1AA, New String("1"c, 80)))
        Start_program()
        Open_port()
        UI(Sub() Show_tab(3))
        UI(Sub()
               ' Hours are added to midnight, so the picker shows 07:15.
               Form.DateTimePicker5.Value = Today.AddHours(7).AddMinutes(15)
               Form.DateTimePicker15.Value = Today.AddHours(19).AddMinutes(45)
               Form.CheckBox41.Checked = True
               Form.ComboBox12.SelectedIndex = 3
               Form.NumericUpDown47.Value = 5
               Form.Button15.PerformClick()
           End Sub)
        ' Each field has its own block. Timer 1 takes the first byte of each block. The hours 7
        ' and 19 and the minutes 15 and 45 appear as 07, 0F, 13 and 2D, followed by the flag, the
        ' list index and the number.
        Check("07 0F 13 2D 01 03 05", Peek(&H132, 1) & " " & Peek(&H146, 1) & " " & Peek(&H15A, 1) & " " & Peek(&H16E, 1) & " " & Peek(&H183, 1) & " " & Peek(&H198, 1) & " " & Peek(&H1AC, 1))
        UI(Sub()
               Form.DateTimePicker5.Value = Today
               Form.CheckBox41.Checked = False
               Form.Button14.PerformClick()
           End Sub)
        Check("07:15 19:45 True 3 5", UI(Function() Form.DateTimePicker5.Text & " " & Form.DateTimePicker15.Text & " " & Form.CheckBox41.Checked & " " & Form.ComboBox12.SelectedIndex & " " & Form.NumericUpDown47.Value))

        ' Switching the range reloads the page from the controller, so timer 11's values replace
        ' timer 1's.
        UI(Sub() Form.RadioButton6.Checked = True)
        Check("Таймер 11 00:00 False", UI(Function() Form.CheckBox40.Text & " " & Form.DateTimePicker5.Text & " " & Form.CheckBox41.Checked))
        UI(Sub()
               Form.DateTimePicker5.Value = Today.AddHours(6)
               Form.Button15.PerformClick()
           End Sub)
        ' Timer 11 sits ten bytes into its block: 0132 keeps timer 1's 07, and 013C takes the 6.
        Check("07 06", Peek(&H132, 1) & " " & Peek(&H13C, 1))
        UI(Sub() Form.RadioButton5.Checked = True)
        ' Going back to the range 1-10 rereads timer 1 as it was sent.
        Check("Таймер 1 07:15", UI(Function() Form.CheckBox40.Text & " " & Form.DateTimePicker5.Text))
        Check(Send_again & Send_again, Retry_twice(Sub() Form.Button15.PerformClick()))
        Signal_device("STOP")
        UI(Sub() Form.Button14.PerformClick())
        Check("Error", UI(Function() Form.StatusLabel1.Text))
    End Sub

    ' Periodic timers: Button13 sends the schedule and the hourly block, Button12 reads them back.
    Public Sub Periodic_timers_send_and_read_back()
        Start_device(Image(&H1D2, "01010101", &H224, "01010101"))
        Start_program()
        Open_port()
        UI(Sub() Show_tab(4))
        UI(Sub()
               Form.DateTimePicker1.Value = Today.AddHours(9).AddMinutes(45)
               Form.NumericUpDown33.Value = 300
               Form.CheckBox32.Checked = True
               Form.NumericUpDown34.Value = 5
               Form.CheckBox53.Checked = True
               Form.NumericUpDown71.Value = 2
               Form.NumericUpDown63.Value = 10
               Form.NumericUpDown67.Value = 20
               Form.Button13.PerformClick()
           End Sub)
        ' 9:45 becomes 09 and 2D. 300 becomes 012C, stored as 2C01. The flag and the number are
        ' single bytes.
        Check("09 2D 2C01 01 05", Peek(&H1BE, 1) & " " & Peek(&H1C2, 1) & " " & Peek(&H1C6, 2) & " " & Peek(&H1CE, 1) & " " & Peek(&H1D2, 1))
        ' The hourly block is one byte every four addresses from 0220: the flag, then 2, 10 (0A)
        ' and 20 (14).
        Check("01 02 0A 14", Peek(&H220, 1) & " " & Peek(&H224, 1) & " " & Peek(&H228, 1) & " " & Peek(&H22C, 1))
        UI(Sub()
               Form.DateTimePicker1.Value = Today
               Form.NumericUpDown33.Value = 1
               Form.CheckBox53.Checked = False
               Form.NumericUpDown63.Value = 0
               Form.Button12.PerformClick()
           End Sub)
        ' The retried send happens after Button12's read, and the check below shows both leave the
        ' values as first sent.
        Check(Send_again & Send_again, Retry_twice(Sub() Form.Button13.PerformClick()))
        ' The edits made before Button12 are undone by the read.
        Check("09:45 300 True 5 True 2 10 20", UI(Function() Form.DateTimePicker1.Text & " " & Form.NumericUpDown33.Value & " " & Form.CheckBox32.Checked & " " & Form.NumericUpDown34.Value & " " & Form.CheckBox53.Checked & " " & Form.NumericUpDown71.Value & " " & Form.NumericUpDown63.Value & " " & Form.NumericUpDown67.Value))
    End Sub

    ' PWM: Button17 sends both blocks, Button16 reads them back.
    Public Sub Pwm_sends_and_reads_back()
        Start_device(Image(&H23F, "3C003C00", &H28F, "0102"))
        Start_program()
        Open_port()
        UI(Sub() Show_tab(5))
        UI(Sub()
               Form.ComboBox20.SelectedIndex = 1
               Form.DateTimePicker25.Value = Today.AddHours(8).AddMinutes(30)
               Form.DateTimePicker26.Value = Today.AddHours(9)
               Form.DateTimePicker27.Value = Today.AddHours(20)
               Form.DateTimePicker28.Value = Today.AddHours(21).AddMinutes(15)
               Form.NumericUpDown77.Value = 15
               Form.NumericUpDown78.Value = 40
               Form.NumericUpDown79.Value = 100
               Form.NumericUpDown83.Value = 25.5D
               Form.NumericUpDown87.Value = 3
           End Sub)
        ' The block reaches memory only after two unanswered attempts, which is why the peeks come
        ' after this line.
        Check(Send_again & Send_again, Retry_twice(Sub() Form.Button17.PerformClick()))
        ' After the mode byte, the times go in pairs. The hours of 8:30 and 20:00 come first (08
        ' 14), then their minutes (1E 00), then 9:00 and 21:15 the same way (09 15, 00 0F).
        Check("010008141E000915000F8403", Peek(&H235, 12))
        ' The percentages scale to 255: 40 becomes 102 (66), and 100 becomes 255 (FF).
        Check("66FF", Peek(&H243, 1) & Peek(&H245, 1))
        ' 25.5 goes in tenths: 255 becomes FF00.
        Check("FF00", Peek(&H287, 2))
        UI(Sub()
               Form.ComboBox20.SelectedIndex = 0
               Form.NumericUpDown77.Value = 1
               Form.NumericUpDown83.Value = 0
               Form.Button16.PerformClick()
           End Sub)
        Check("1 08:30 09:00 20:00 21:15 15 40 100 25,5 3", UI(Function() Form.ComboBox20.SelectedIndex & " " & Form.DateTimePicker25.Text & " " & Form.DateTimePicker26.Text & " " & Form.DateTimePicker27.Text & " " & Form.DateTimePicker28.Text & " " & Form.NumericUpDown77.Value & " " & Form.NumericUpDown78.Value & " " & Form.NumericUpDown79.Value & " " & Form.NumericUpDown83.Text & " " & Form.NumericUpDown87.Value))
    End Sub

    ' PWM mode: "Таймер" enables only the time controls, "Температура" only the temperature ones.
    Public Sub Pwm_mode_enables_its_controls()
        ' No device or port is needed, since the mode only changes which controls are enabled.
        Start_program()
        UI(Sub() Form.ComboBox21.SelectedIndex = 1)
        Check("True True False False", UI(Function() Form.DateTimePicker27.Enabled & " " & Form.NumericUpDown80.Enabled & " " & Form.NumericUpDown85.Enabled & " " & Form.NumericUpDown88.Enabled))
        UI(Sub() Form.ComboBox21.SelectedIndex = 2)
        Check("False False True True", UI(Function() Form.DateTimePicker27.Enabled & " " & Form.NumericUpDown80.Enabled & " " & Form.NumericUpDown85.Enabled & " " & Form.NumericUpDown88.Enabled))
        UI(Sub() Form.ComboBox21.SelectedIndex = 0)
        ' Index 0 disables both groups. Here the second picker and the other temperature control
        ' are checked.
        Check("False False False False", UI(Function() Form.DateTimePicker28.Enabled & " " & Form.NumericUpDown80.Enabled & " " & Form.NumericUpDown86.Enabled & " " & Form.NumericUpDown88.Enabled))
    End Sub

    ' Calibration: the probe's constants, its live value, the two-point calculation, the send and
    ' the cancel.
    Public Sub Calibration_computes_and_sends_new_constants()
        ' The live raw word is 800 (0320). Probe constants are words from 01F6 and from 01FE. The
        ' index picks the word 2 bytes further per step, so index 2 reads 01FA (200) and 0202
        ' (10).
        Start_device(Image(&H1D6, "2003", &H1F6, "6400", &H1FA, "C800", &H202, "0A00"))
        Start_program()
        Open_port()
        UI(Sub() Show_tab(6))
        Check("100 0", UI(Function() Form.TextBox4.Text & " " & Form.TextBox5.Text))
        ' With the constants 100 and 0, the raw 800 shows as 8.
        Check_soon("8", Function() Form.TextBox1.Text, "live value 1")
        UI(Sub() Form.Button3.PerformClick())
        Check(True, UI(Function() Form.TextBox2.Visible), "second value shown")
        Poke(&H1D6, "F401")
        ' The poked raw 500 (01F4) shows as 5 in the second box.
        Check_soon("5", Function() Form.TextBox2.Text, "live value 2")
        UI(Sub()
               Form.TextBox6.Text = "7"
               Form.TextBox7.Text = "4"
               Form.Button3.PerformClick()
           End Sub)
        ' The readings 8 and 5 against the references 7 and 4 give a slope of (7-4)/(8-5) = 1 and
        ' an offset of 7-8 = -1, shown times 100.
        Check("100 -100", UI(Function() Form.TextBox8.Text & " " & Form.TextBox9.Text))
        Check(Send_again & Send_again, Retry_twice(Sub() Form.Button4.PerformClick()))
        ' -100 is stored as FF9C, written low byte first as 9CFF.
        Check("64009CFF", Peek(&H1F6, 2) & Peek(&H1FE, 2))
        ' The empty TextBox8 leaves two spaces in the expected text.
        Check("100 -100  False", UI(Function() Form.TextBox4.Text & " " & Form.TextBox5.Text & " " & Form.TextBox8.Text & " " & Form.TextBox2.Visible))

        UI(Sub() Form.Button3.PerformClick())
        ' Button5 cancels the calibration Button3 began.
        UI(Sub() Form.Button5.PerformClick())
        Check("False True", UI(Function() Form.TextBox2.Visible & " " & Form.Button3.Enabled))
        UI(Sub() Form.ComboBox2.SelectedIndex = 2)
        Check("200 10", UI(Function() Form.TextBox4.Text & " " & Form.TextBox5.Text))
        ' A failed read of the constants leaves the live value polling.
        Signal_device("STOP")
        ' After the failed read, the dialog is answered with OK.
        Check("Ошибка передачи данных|", Answering(Sub() Form.ComboBox2.SelectedIndex = 3, DialogResult.OK))
        Check("Ready True", UI(Function() Form.StatusLabel1.Text & " " & Form.Timer3.Enabled))
    End Sub

    ' Controller settings: Button7 reads the block and the offsets, Button1 sends them.
    Public Sub Controller_settings_read_and_send()
        Start_device(Image(&H208, "0100000000000000000001" & "0A0001001607050102", &H230, "0C22"))
        Start_program()
        Open_port()
        UI(Sub() Show_tab(7))
        ' The offsets come from the bytes at 0230: 0C is 12 and 22 is 34.
        Check("True True 10 22 7 12 34 2", UI(Function() Form.CheckBox1.Checked & " " & Form.CheckBox2.Checked & " " & Form.NumericUpDown2.Value & " " & Form.NumericUpDown3.Value & " " & Form.NumericUpDown4.Value & " " & Form.NumericUpDown75.Value & " " & Form.NumericUpDown76.Value & " " & Form.NumericUpDown7.Value))
        UI(Sub()
               Form.CheckBox5.Checked = True
               Form.CheckBox13.Checked = True
               Form.NumericUpDown2.Value = 20
               Form.CheckBox2.Checked = False
               ' 200 is sent as C8 at 0230, as the check below shows.
               Form.NumericUpDown75.Value = 200
               Form.Button1.PerformClick()
           End Sub)
        ' 20 replaces the seeded 0A at 0213 as 14.
        Check("0101000000000000000101140001001607000102", Peek(&H208, 20))
        Check("C822", Peek(&H230, 2))
        UI(Sub()
               Form.CheckBox5.Checked = False
               Form.NumericUpDown2.Value = 5
               Form.Button7.PerformClick()
           End Sub)
        ' The read restores CheckBox5, which re-enables NumericUpDown2, along with the value 20.
        Check("True True 20 False 200", UI(Function() Form.CheckBox5.Checked & " " & Form.NumericUpDown2.Enabled & " " & Form.NumericUpDown2.Value & " " & Form.CheckBox2.Checked & " " & Form.NumericUpDown75.Value))
    End Sub

    ' A send that gets no answer asks to retry; Yes asks again while the controller stays silent,
    ' and sends the block once it answers.
    Public Sub Send_without_answer_asks_and_retries()
        Start_device(Image(&H208, "0100000000000000000001" & "0A0001001607050102"))
        Start_program()
        Open_port()
        UI(Sub() Show_tab(7))
        UI(Sub() Form.NumericUpDown2.Value = 20)
        Check(Send_again & Send_again, Retry_twice(Sub() Form.Button1.PerformClick()))
        ' 20 written as 14 at 0213 shows the block went through after the retries.
        Check("14", Peek(&H213, 1), "block sent")
        ' The offsets go in a separate write of 2 bytes at 0230.
        Check(True, Requests().Exists(Function(L) L.StartsWith("W020230")), "offsets sent")
    End Sub

    ' The toolbar's refresh reads the page that is showing.
    Public Sub Refresh_reads_the_current_page()
        Start_device(Image())
        Start_program()
        Open_port()
        UI(Sub() Show_tab(2))
        Dim Sent As Integer = Requests().Count
        UI(Sub() Form.ToolStripButton1.PerformClick())
        ' On tab 2, refresh reads 1C = 28 bytes from 01DA, up to 01F5, which covers both the pH
        ' and the redox blocks.
        Check("R1C01DAQ,R1C01DAQ", String.Join(",", Requests().GetRange(Sent, 2)))
    End Sub

End Module
