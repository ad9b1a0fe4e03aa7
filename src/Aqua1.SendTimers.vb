' Sends a set of schedule settings from the form to a device over SerialPort1 as a series of text
' commands, each of which must be acknowledged before the next is sent. A single click handler
' reads the hour and minute parts of twenty DateTimePickers, ten check boxes, ten combo box
' indexes and ten numeric spinners. It encodes each group as one line of ten two-character fields
' and writes the lines one after another. RadioButton5 and RadioButton6 choose between two sets of
' seven command headers that carry the same data. A run-time error or a reply not starting with
' READY stops the sequence and offers to resend it from the first command.
Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole send on the UI thread. Each WriteLine is followed by a blocking ReadLine, so
    ''' the form does not respond until the device replies or the read fails. Label 1 at the top is
    ''' the re-entry point for the retry prompt at the end. On Error GoTo 2 sends any run-time error
    ''' to that prompt, such as a closed port, a read timeout or a non-numeric picker text.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
1:    On Error GoTo 2
        ' This check runs on every pass, including retries that jump back to label 1. A port that
        ' closed after a failed attempt therefore ends the handler with a message instead of
        ' raising an error on the first write.
        If Not SerialPort1.IsOpen Then
            MsgBox("Порт закрыт.")
            ' A retry arrives here with the wait cursor from the previous attempt still set.
            ' Without this line the wait cursor would stay on after the handler exits.
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' The wait cursor and the Wait... label stay until one of the exits below restores Default
        ' and Ready.
        Cursor = Cursors.WaitCursor
        StatusLabel1.Text = "Wait..."
        ' Dropping stale input makes the first ReadLine see the reply to the first command, not
        ' leftover bytes from an earlier exchange or a failed attempt.
        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()
        ' RadioButton5 selects the first set of seven command headers. The seven lines go out in a
        ' fixed order, and each must be acknowledged before the next one is built.
        If RadioButton5.Checked Then
            ' Each command line is a seven-character header, ten two-character fields and a
            ' trailing Q, 28 characters in all before WriteLine appends the port's NewLine. This
            ' first line carries the hour parts of DateTimePicker5 through DateTimePicker14.
            Str_1 = "W0A0132"
            ' Characters 1 to 2 of the picker text are taken as the hour. Hex converts the string
            ' through its numeric value, so a text of 08:30 gives "08", which becomes "8". If
            ' those two characters are not numeric, an error is raised and control jumps to label
            ' 2.
            Str_2 = Hex(Mid(DateTimePicker5.Text, 1, 2))
            ' Left-pads to two characters, so "8" becomes "08" and zero becomes "00". Any value of
            ' 255 or less ends up exactly two characters long.
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker6.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker7.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker8.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker9.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker10.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker11.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker12.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker13.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker14.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            ' Q closes the field list, so the line is the header followed by the ten fields and
            ' nothing else.
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)
            ' ReadLine blocks until the device sends a line end. If the port has a read timeout,
            ' its expiry raises an error that lands in the retry prompt.
            Str_1 = SerialPort1.ReadLine
            ' Only the first five characters are compared, so a reply of READY followed by other
            ' text still passes. An empty or different reply skips the remaining commands and goes
            ' to the prompt.
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            ' The buffers are cleared again before every following command so that each ReadLine
            ' is paired with the reply to the line just written.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()


            ' Uses the same ten pickers as the first line, but takes characters 4 to 5 as the
            ' minute. For 08:30, Mid gives "30" and Hex gives "1E", so no padding is needed. For
            ' 08:05, Hex gives "5", which is padded to "05".
            Str_1 = "W0A0146"
            Str_2 = Hex(Mid(DateTimePicker5.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker6.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker7.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker8.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker9.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker10.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker11.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker12.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker13.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker14.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)
            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()


            ' The third and fourth lines repeat the hour and then the minute encoding for the
            ' second group of pickers, DateTimePicker15 through DateTimePicker24.
            Str_1 = "W0A015A"
            Str_2 = Hex(Mid(DateTimePicker15.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker16.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker17.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker18.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker19.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker20.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker21.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker22.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker23.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker24.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)
            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()


            ' Minute parts of DateTimePicker15 through DateTimePicker24, taken from characters 4
            ' to 5 as in the second line.
            Str_1 = "W0A016E"
            Str_2 = Hex(Mid(DateTimePicker15.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker16.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker17.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker18.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker19.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker20.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker21.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker22.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker23.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker24.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)
            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()

            ' Each of CheckBox40 through CheckBox49 becomes one field, "01" when checked and "00"
            ' otherwise. The field order follows the check box numbering.
            Str_1 = "W0A0182"
            If CheckBox40.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox41.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox42.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox43.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox44.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox45.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox46.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox47.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox48.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox49.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)

            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()


            Str_1 = "W0A0196"
            ' SelectedIndex is an Integer converted to its decimal text, with a 0 placed before
            ' it, so index 3 gives "03". The field is two characters long only for indexes 0
            ' through 9, and only then does the line stay at 28 characters.
            Str_2 = ComboBox10.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox11.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox12.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox13.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox14.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox15.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox16.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox17.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox18.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox19.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)

            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()


            Str_1 = "W0A01AA"
            ' Value is a Decimal turned into text and prefixed with 0, so 7 gives "07". The field
            ' matches the two-character width of the other lines only for whole values 0 through
            ' 9. The spinner numbers jump from 48 to 57, and this listing is the order in which
            ' the fields are sent.
            Str_2 = NumericUpDown45.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown46.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown47.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown48.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown57.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown58.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown59.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown60.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown61.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown62.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)

            Str_1 = SerialPort1.ReadLine
            ' The buffers are not cleared after this last acknowledgement of the branch. The next
            ' pass, whether a new click or a retry, clears them at the top.
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
        End If
        ' This is a separate If, not ElseIf. If both radio buttons were checked, both branches
        ' would run in turn. If neither is checked, nothing is sent, but the status still returns
        ' to Ready.
        If RadioButton6.Checked Then
            ' RadioButton6 sends the same seven payloads, built from the same controls in the same
            ' order, under a second set of seven headers. Only the header strings differ from the
            ' RadioButton5 branch.
            Str_1 = "W0A013C"
            Str_2 = Hex(Mid(DateTimePicker5.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker6.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker7.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker8.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker9.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker10.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker11.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker12.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker13.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker14.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)
            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()


            ' Minute parts of DateTimePicker5 through DateTimePicker14, encoded as in the
            ' RadioButton5 branch.
            Str_1 = "W0A0150"
            Str_2 = Hex(Mid(DateTimePicker5.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker6.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker7.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker8.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker9.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker10.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker11.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker12.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker13.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker14.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)
            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()

            ' Hour parts of DateTimePicker15 through DateTimePicker24.
            Str_1 = "W0A0164"
            Str_2 = Hex(Mid(DateTimePicker15.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker16.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker17.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker18.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker19.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker20.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker21.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker22.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker23.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker24.Text, 1, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)
            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()


            Str_1 = "W0A0178"
            Str_2 = Hex(Mid(DateTimePicker15.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker16.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker17.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker18.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker19.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker20.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker21.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker22.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker23.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_2 = Hex(Mid(DateTimePicker24.Text, 4, 2))
            Do While Len(Str_2) < 2
                Str_2 = "0" & Str_2
            Loop
            Str_1 = Str_1 & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)
            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()

            ' Same check box fields, in the same order, as the RadioButton5 branch.
            Str_1 = "W0A018C"
            If CheckBox40.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox41.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox42.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox43.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox44.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox45.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox46.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox47.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox48.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            If CheckBox49.Checked Then Str_1 = Str_1 & "01" Else Str_1 = Str_1 & "00"
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)

            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()


            ' Combo box indexes, each prefixed with 0, with the same 0 to 9 range for a
            ' two-character field.
            Str_1 = "W0A01A0"
            Str_2 = ComboBox10.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox11.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox12.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox13.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox14.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox15.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox16.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox17.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox18.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = ComboBox19.SelectedIndex
            Str_1 = Str_1 & "0" & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)

            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()


            ' Spinner values in the same order as the RadioButton5 branch, each prefixed with 0.
            Str_1 = "W0A01B4"
            Str_2 = NumericUpDown45.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown46.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown47.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown48.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown57.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown58.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown59.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown60.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown61.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_2 = NumericUpDown62.Value
            Str_1 = Str_1 & "0" & Str_2
            Str_1 = Str_1 & "Q"
            SerialPort1.WriteLine(Str_1)

            Str_1 = SerialPort1.ReadLine
            If Mid(Str_1, 1, 5) <> "READY" Then
                GoTo 2
            End If

        End If
        ' Reached only when every line of the chosen branch got a READY reply, or when neither
        ' branch ran.
        StatusLabel1.Text = "Ready"
        Cursor = Cursors.Default
        Exit Sub

2:      StatusLabel1.Text = "Ready"
        ' Reached from a run-time error or from a reply that did not start with READY. The status
        ' was set back to Ready before this question, so the label does not show Wait... while the
        ' dialog is open.
        If DialogResult.Yes = MessageBox.Show("Ошибка при отправке данных. Повторить?", "Save Settings", MessageBoxButtons.YesNo) Then
            ' Clears the pending error so the handler becomes active again. Without this line, an
            ' error raised after the jump would occur while still inside this handler. It would
            ' then not be trapped by On Error GoTo 2 and would propagate out of the click handler.
            On Error GoTo -1
            ' Restarts from the port check, so the whole branch is resent from its first command,
            ' including lines the device already acknowledged.
            GoTo 1
        End If
        ' Declining leaves the device with only the lines acknowledged before the failure; nothing
        ' is rolled back or resent.
        Cursor = Cursors.Default
    End Sub

End Class
