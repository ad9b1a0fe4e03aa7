' Reads twenty device timers over the serial port into a form page that shows ten of them at a
' time. Timer() picks timers 1 to 10 or 11 to 20 from RadioButton5 or RadioButton6 and relabels
' the ten check boxes. It then sends two read requests, and each one is repeated until two
' consecutive replies match. The first reply, a hex text string, fills DateTimePicker5 to 24 with
' hour:minute values, and the second fills the day check boxes, ComboBox10 to 19 and ten
' NumericUpDown controls. Comm_Str and Comm_Str_1 are class fields, and each exchange overwrites
' them.
Partial Public Class Aqua1
    Inherits Form

    ''' <summary>
    ''' Returns nothing; its result is the new state of the page controls. ReadLine blocks the
    ''' caller until a reply line arrives, so the wait cursor and Wait... status set below cover the
    ''' whole exchange. Both the normal exit and the error path restore them.
    ''' </summary>
    Private Sub Timer()
        ' Any runtime error jumps straight to Label1, such as a failed serial read or a decoded
        ' value outside a control's range. Controls already filled keep their new values and the
        ' rest keep their old ones, and the status shows Error.
        On Error GoTo Label1

        ' The Ready or Error status set at one of the two exits replaces this text.
        StatusLabel1.Text = "Wait..."

        ' Both exits at the end put back Cursors.Default.
        Me.Cursor = Cursors.WaitCursor


        'Таймеры следующие............


        'Запрос по кнопке
        'Вывод данных
        '1 дни
        '2 Время ON OFF
        '3 Таймеры
        '4  задержка

        '...........................................................................
        If RadioButton5.Checked = True Then
            ' Captions are set before the port is checked, so they follow the selected radio
            ' button even when the port is closed or a later read fails.
            CheckBox40.Text = "Таймер 1"
            CheckBox41.Text = "Таймер 2"
            CheckBox42.Text = "Таймер 3"
            CheckBox43.Text = "Таймер 4"
            CheckBox44.Text = "Таймер 5"
            CheckBox45.Text = "Таймер 6"
            CheckBox46.Text = "Таймер 7"
            CheckBox47.Text = "Таймер 8"
            CheckBox48.Text = "Таймер 9"
            CheckBox49.Text = "Таймер10"
        End If

        ' The same ten check boxes are renumbered for the second page. Both pages share the
        ' controls, and only their captions and values change.
        If RadioButton6.Checked = True Then
            CheckBox40.Text = "Таймер 11"
            CheckBox41.Text = "Таймер 12"
            CheckBox42.Text = "Таймер 13"
            CheckBox43.Text = "Таймер 14"
            CheckBox44.Text = "Таймер 15"
            CheckBox45.Text = "Таймер 16"
            CheckBox46.Text = "Таймер 17"
            CheckBox47.Text = "Таймер 18"
            CheckBox48.Text = "Таймер 19"
            CheckBox49.Text = "Таймер 20"
        End If

        ' Str_1 holds a hex literal such as "&H0C", which Val turns into 12. Str_2 holds the
        ' minute literal here and, further down, the raw two-character pair.
        Dim Str_1 As String
        Dim Str_2 As String


        ' When the port is closed nothing below runs, so no control value changes and the status
        ' still ends as Ready. If neither radio button is checked, both requests are still sent
        ' and their replies are not decoded.
        If SerialPort1.IsOpen = True Then


' This is the retry target. Each pass asks twice and compares the replies, so one garbled reply
' costs only another round. There is no pass counter, so the exchange repeats for as long as the
' replies differ.
ComPortStatus0:

            ' Dropping stale bytes in both directions makes the next line read the reply to this
            ' request rather than leftover data from an earlier exchange.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            ' WriteLine appends the port's NewLine to the command, and ReadLine waits for a
            ' NewLine-terminated reply. Any exception it raises, such as a timeout, goes to Label1
            ' before any picker has changed.
            SerialPort1.WriteLine("R500132Q")
            Comm_Str = SerialPort1.ReadLine()

            SerialPort1.WriteLine("R500132Q")
            Comm_Str_1 = SerialPort1.ReadLine()

            ' This is an ordinary string comparison, so the reply is accepted only when both
            ' copies are identical character for character.
            If Comm_Str <> Comm_Str_1 Then GoTo ComPortStatus0

            'Таймеры время вкл выкл


            If RadioButton5.Checked = True Then

                'таймер 1 - 10 -----------------------------------------------------
                Str_1 = "&H" & Mid(Comm_Str, 1, 2)
                ' The reply is read as hex byte pairs, and because Mid is 1-based, byte n starts
                ' at character 2n+1. Page one takes hours from bytes 0 to 9 (characters 1 to 19)
                ' and minutes from bytes 20 to 29 (characters 41 to 59), always forty characters
                ' further on.
                Str_2 = "&H" & Mid(Comm_Str, 41, 2)
                ' Worked example: pairs "0C" and "1E" give Val 12 and 30. Str$ puts a leading
                ' space before each number, and the joined text parses to 12:30 on the current
                ' date. An hour above 23 or a minute above 59 makes Date.Parse throw, which sends
                ' control to Label1 with the earlier pickers already updated.
                DateTimePicker5.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 3, 2)
                Str_2 = "&H" & Mid(Comm_Str, 43, 2)
                DateTimePicker6.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 5, 2)
                Str_2 = "&H" & Mid(Comm_Str, 45, 2)
                DateTimePicker7.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 7, 2)
                Str_2 = "&H" & Mid(Comm_Str, 47, 2)
                DateTimePicker8.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 9, 2)
                Str_2 = "&H" & Mid(Comm_Str, 49, 2)
                DateTimePicker9.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 11, 2)
                Str_2 = "&H" & Mid(Comm_Str, 51, 2)
                DateTimePicker10.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 13, 2)
                Str_2 = "&H" & Mid(Comm_Str, 53, 2)
                DateTimePicker11.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 15, 2)
                Str_2 = "&H" & Mid(Comm_Str, 55, 2)
                DateTimePicker12.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 17, 2)
                Str_2 = "&H" & Mid(Comm_Str, 57, 2)
                DateTimePicker13.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 19, 2)
                Str_2 = "&H" & Mid(Comm_Str, 59, 2)
                DateTimePicker14.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                ' DateTimePicker15 to 24 take a second time block, with hours from characters 81
                ' to 99 and minutes from 121 to 139. For timer 1, picker 5 comes from bytes 0 and
                ' 20, and picker 15 from bytes 40 and 60.
                Str_1 = "&H" & Mid(Comm_Str, 81, 2)
                Str_2 = "&H" & Mid(Comm_Str, 121, 2)
                DateTimePicker15.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 83, 2)
                Str_2 = "&H" & Mid(Comm_Str, 123, 2)
                DateTimePicker16.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 85, 2)
                Str_2 = "&H" & Mid(Comm_Str, 125, 2)
                DateTimePicker17.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 87, 2)
                Str_2 = "&H" & Mid(Comm_Str, 127, 2)
                DateTimePicker18.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 89, 2)
                Str_2 = "&H" & Mid(Comm_Str, 129, 2)
                DateTimePicker19.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 91, 2)
                Str_2 = "&H" & Mid(Comm_Str, 131, 2)
                DateTimePicker20.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 93, 2)
                Str_2 = "&H" & Mid(Comm_Str, 133, 2)
                DateTimePicker21.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 95, 2)
                Str_2 = "&H" & Mid(Comm_Str, 135, 2)
                DateTimePicker22.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 97, 2)
                Str_2 = "&H" & Mid(Comm_Str, 137, 2)
                DateTimePicker23.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 99, 2)
                Str_2 = "&H" & Mid(Comm_Str, 139, 2)
                DateTimePicker24.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

            End If

            ' Page two reads the same four blocks shifted by ten bytes, or twenty characters.
            ' Hours come from 21 to 39 and 101 to 119, and minutes from 61 to 79 and 141 to 159.
            ' Across both pages this reply is read from character 1 to 160, which is eighty hex
            ' bytes.
            If RadioButton6.Checked = True Then

                'таймеры 11 - 20
                Str_1 = "&H" & Mid(Comm_Str, 21, 2)
                ' For timer 11, the hour pair sits at character 21 and the minute pair at 61,
                ' twenty bytes apart as on page one.
                Str_2 = "&H" & Mid(Comm_Str, 61, 2)
                DateTimePicker5.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 23, 2)
                Str_2 = "&H" & Mid(Comm_Str, 63, 2)
                DateTimePicker6.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 25, 2)
                Str_2 = "&H" & Mid(Comm_Str, 65, 2)
                DateTimePicker7.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 27, 2)
                Str_2 = "&H" & Mid(Comm_Str, 67, 2)
                DateTimePicker8.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 29, 2)
                Str_2 = "&H" & Mid(Comm_Str, 69, 2)
                DateTimePicker9.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 31, 2)
                Str_2 = "&H" & Mid(Comm_Str, 71, 2)
                DateTimePicker10.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 33, 2)
                Str_2 = "&H" & Mid(Comm_Str, 73, 2)
                DateTimePicker11.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 35, 2)
                Str_2 = "&H" & Mid(Comm_Str, 75, 2)
                DateTimePicker12.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 37, 2)
                Str_2 = "&H" & Mid(Comm_Str, 77, 2)
                DateTimePicker13.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 39, 2)
                Str_2 = "&H" & Mid(Comm_Str, 79, 2)
                DateTimePicker14.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))


                ' This is the second time block for timers 11 to 20. Timer 20 reads its hour at
                ' character 119 and its minute at 159, the last pair of the layout.
                Str_1 = "&H" & Mid(Comm_Str, 101, 2)
                Str_2 = "&H" & Mid(Comm_Str, 141, 2)
                DateTimePicker15.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 103, 2)
                Str_2 = "&H" & Mid(Comm_Str, 143, 2)
                DateTimePicker16.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 105, 2)
                Str_2 = "&H" & Mid(Comm_Str, 145, 2)
                DateTimePicker17.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 107, 2)
                Str_2 = "&H" & Mid(Comm_Str, 147, 2)
                DateTimePicker18.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 109, 2)
                Str_2 = "&H" & Mid(Comm_Str, 149, 2)
                DateTimePicker19.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 111, 2)
                Str_2 = "&H" & Mid(Comm_Str, 151, 2)
                DateTimePicker20.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 113, 2)
                Str_2 = "&H" & Mid(Comm_Str, 153, 2)
                DateTimePicker21.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 115, 2)
                Str_2 = "&H" & Mid(Comm_Str, 155, 2)
                DateTimePicker22.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 117, 2)
                Str_2 = "&H" & Mid(Comm_Str, 157, 2)
                DateTimePicker23.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

                Str_1 = "&H" & Mid(Comm_Str, 119, 2)
                Str_2 = "&H" & Mid(Comm_Str, 159, 2)
                DateTimePicker24.Value = Date.Parse(Str$(Val(Str_1)) & ":" & Str$(Val(Str_2)))

            End If


            'Дальше таймер B2, и т. д. ----------------------------------------------
ComPortStatus1:
            ' This request follows the same discard, ask-twice and compare pattern with a
            ' different command. Comm_Str is overwritten here, which is why every picker had to be
            ' filled from the first reply before this point.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine("R3C0182Q")
            Comm_Str = SerialPort1.ReadLine()

            SerialPort1.WriteLine("R3C0182Q")
            Comm_Str_1 = SerialPort1.ReadLine()

            ' A mismatch retries without limit here as well. If a read fails, the pickers keep the
            ' values already taken from the first reply, and the error path is taken.
            If Comm_Str <> Comm_Str_1 Then GoTo ComPortStatus1

            'Таймеры дни ----------------------------------------------------

            If RadioButton5.Checked = True Then

                'таймер 1 - 10

                If Mid(Comm_Str, 1, 2) = "01" Then
                    ' Only the exact pair "01" checks the box, and "00", "FF" or any other pair
                    ' clears it. Page one reads bytes 0 to 9 of this reply, characters 1 to 19.
                    CheckBox40.Checked = True
                Else
                    CheckBox40.Checked = False
                End If

                If Mid(Comm_Str, 3, 2) = "01" Then
                    CheckBox41.Checked = True
                Else
                    CheckBox41.Checked = False
                End If

                If Mid(Comm_Str, 5, 2) = "01" Then
                    CheckBox42.Checked = True
                Else
                    CheckBox42.Checked = False
                End If

                If Mid(Comm_Str, 7, 2) = "01" Then
                    CheckBox43.Checked = True
                Else
                    CheckBox43.Checked = False
                End If

                If Mid(Comm_Str, 9, 2) = "01" Then
                    CheckBox44.Checked = True
                Else
                    CheckBox44.Checked = False
                End If

                If Mid(Comm_Str, 11, 2) = "01" Then
                    CheckBox45.Checked = True
                Else
                    CheckBox45.Checked = False
                End If

                If Mid(Comm_Str, 13, 2) = "01" Then
                    CheckBox46.Checked = True
                Else
                    CheckBox46.Checked = False
                End If

                If Mid(Comm_Str, 15, 2) = "01" Then
                    CheckBox47.Checked = True
                Else
                    CheckBox47.Checked = False
                End If

                If Mid(Comm_Str, 17, 2) = "01" Then
                    CheckBox48.Checked = True
                Else
                    CheckBox48.Checked = False
                End If

                If Mid(Comm_Str, 19, 2) = "01" Then
                    CheckBox49.Checked = True
                Else
                    CheckBox49.Checked = False
                End If

                'Таймеры задержка на включение---------------------------

                'таймер 1 - 10

                Str_1 = "&H" & Mid(Comm_Str, 41, 2)
                ' Bytes 20 to 29 become zero-based list positions, so "03" selects the fourth
                ' item. A value at or beyond the item count makes SelectedIndex throw, which ends
                ' at Label1 with the day boxes and earlier combo boxes already changed.
                ComboBox10.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 43, 2)
                ComboBox11.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 45, 2)
                ComboBox12.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 47, 2)
                ComboBox13.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 49, 2)
                ComboBox14.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 51, 2)
                ComboBox15.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 53, 2)
                ComboBox16.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 55, 2)
                ComboBox17.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 57, 2)
                ComboBox18.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 59, 2)
                ComboBox19.SelectedIndex = Val(Str_1)

                Str_2 = Mid(Comm_Str, 81, 2)
                Str_1 = "&H" & Str_2
                ' Bytes 40 to 49 go straight into the numeric boxes, so "1E" sets 30. A value
                ' outside a box's Minimum to Maximum throws and goes to Label1.
                NumericUpDown45.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 83, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown46.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 85, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown47.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 87, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown48.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 89, 2)
                Str_1 = "&H" & Str_2
                ' The control numbering jumps from NumericUpDown48 to NumericUpDown57 here, while
                ' the byte offset keeps advancing by two characters.
                NumericUpDown57.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 91, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown58.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 93, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown59.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 95, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown60.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 97, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown61.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 99, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown62.Value = Val(Str_1)

            End If

            ' Page two reads this reply shifted by ten bytes, with days at 21 to 39, list
            ' positions at 61 to 79 and numbers at 101 to 119. Between them, the two pages read
            ' bytes 0 to 59 of this reply, characters 1 to 120.
            If RadioButton6.Checked = True Then

                'таймеры 11 - 20

                If Mid(Comm_Str, 21, 2) = "01" Then
                    ' The exact-match rule is the same as on page one: only "01" checks the box.
                    CheckBox40.Checked = True
                Else
                    CheckBox40.Checked = False
                End If

                If Mid(Comm_Str, 23, 2) = "01" Then
                    CheckBox41.Checked = True
                Else
                    CheckBox41.Checked = False
                End If

                If Mid(Comm_Str, 25, 2) = "01" Then
                    CheckBox42.Checked = True
                Else
                    CheckBox42.Checked = False
                End If

                If Mid(Comm_Str, 27, 2) = "01" Then
                    CheckBox43.Checked = True
                Else
                    CheckBox43.Checked = False
                End If

                If Mid(Comm_Str, 29, 2) = "01" Then
                    CheckBox44.Checked = True
                Else
                    CheckBox44.Checked = False
                End If

                If Mid(Comm_Str, 31, 2) = "01" Then
                    CheckBox45.Checked = True
                Else
                    CheckBox45.Checked = False
                End If

                If Mid(Comm_Str, 33, 2) = "01" Then
                    CheckBox46.Checked = True
                Else
                    CheckBox46.Checked = False
                End If

                If Mid(Comm_Str, 35, 2) = "01" Then
                    CheckBox47.Checked = True
                Else
                    CheckBox47.Checked = False
                End If

                If Mid(Comm_Str, 37, 2) = "01" Then
                    CheckBox48.Checked = True
                Else
                    CheckBox48.Checked = False
                End If

                If Mid(Comm_Str, 39, 2) = "01" Then
                    CheckBox49.Checked = True
                Else
                    CheckBox49.Checked = False
                End If

                'Таймеры  задержка----------------------------------------------

                'таймеры 11 - 20

                Str_1 = "&H" & Mid(Comm_Str, 61, 2)
                ' These are bytes 30 to 39. The same range rule applies, so a stored value of 10
                ' needs a list with at least eleven items.
                ComboBox10.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 63, 2)
                ComboBox11.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 65, 2)
                ComboBox12.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 67, 2)
                ComboBox13.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 69, 2)
                ComboBox14.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 71, 2)
                ComboBox15.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 73, 2)
                ComboBox16.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 75, 2)
                ComboBox17.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 77, 2)
                ComboBox18.SelectedIndex = Val(Str_1)

                Str_1 = "&H" & Mid(Comm_Str, 79, 2)
                ComboBox19.SelectedIndex = Val(Str_1)

                Str_2 = Mid(Comm_Str, 101, 2)
                Str_1 = "&H" & Str_2
                ' Bytes 50 to 59 are the last part of this reply that either page reads. Timer
                ' 20's number comes from characters 119 and 120.
                NumericUpDown45.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 103, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown46.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 105, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown47.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 107, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown48.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 109, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown57.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 111, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown58.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 113, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown59.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 115, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown60.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 117, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown61.Value = Val(Str_1)

                Str_2 = Mid(Comm_Str, 119, 2)
                Str_1 = "&H" & Str_2
                NumericUpDown62.Value = Val(Str_1)

            End If

        End If


        ' The normal exit is also reached when the port is closed, and Exit Sub keeps execution
        ' from falling into the error block.
        Me.Cursor = Cursors.Default
        StatusLabel1.Text = "Ready"
        Exit Sub
Label1:
        ' Only an error raised under On Error reaches this block, so the wait cursor never stays
        ' after a failure. The error itself shows up only as the status text and is not raised
        ' again.
        Me.Cursor = Cursors.Default
        StatusLabel1.Text = "Error"

    End Sub

End Class
