' Reads the controller's stored values over SerialPort1 and writes them into the form's controls.
' Const_Update fetches two 16-bit constants for the channel picked in ComboBox2, and Refresh_value
' sends "DQ" and decodes one long hex reply into text boxes, the Term array, check boxes and
' Manual/Auto combo boxes. Refresh_value then sends further register reads to enable or hide
' controls and finishes by calling Alarm_run. Both methods share the class fields Comm_write,
' Comm_Str, Comm_Str_1, Str_1 and Str_2 as scratch, so neither may run while the other is
' mid-exchange. Cancel resets an entry state and turns Timer3 back on.
Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form

    Private Sub Const_Update()
        ' Any runtime error in the exchange jumps to L2, which shows a message and restores the
        ' cursor, the status text and Timer3.
        On Error GoTo L2
        If SerialPort1.IsOpen = True Then
            Me.Cursor = Cursors.WaitCursor
            StatusLabel1.Text = "Wait..."
            ' Timer3 stays off for the whole exchange. It is turned back on after both constants
            ' are read, or at L2 after an error.
            Timer3.Enabled = False
            Wait(200)

L0:
            ' Buffers are cleared again on every retry, because GoTo L0 comes back here and stale
            ' bytes would otherwise be read as the new reply.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()

            ' If ComboBox2 holds none of these four texts, Comm_write keeps whatever it held
            ' before and that command is sent.
            If ComboBox2.Text = "PH-1" Then Comm_write = "R0201F6Q"
            If ComboBox2.Text = "PH-2" Then Comm_write = "R0201F8Q"
            If ComboBox2.Text = "Redox-1" Then Comm_write = "R0201FAQ"
            If ComboBox2.Text = "Redox-2" Then Comm_write = "R0201FCQ"

            ' Each request is sent twice and the value is only taken when both replies are equal;
            ' otherwise it loops back to L0 with no retry limit.
            SerialPort1.WriteLine(Comm_write)
            Comm_Str = SerialPort1.ReadLine()
            SerialPort1.WriteLine(Comm_write)
            Comm_Str_1 = SerialPort1.ReadLine()
            If Comm_Str <> Comm_Str_1 Then GoTo L0
            ' The reply carries the low byte first, so the two pairs are swapped: a reply starting
            ' "3412" becomes "&H1234", which Val gives as 4660.
            Str_1 = Mid(Comm_Str, 1, 2)
            Str_2 = Mid(Comm_Str, 3, 2)
            Str_1 = "&H" & Str_2 & Str_1
            K_usil = Val(Str_1)
            TextBox4.Text = K_usil

L1:
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()

            ' The second constant is read with the same double-read check, using a different
            ' command per channel.
            If ComboBox2.Text = "PH-1" Then Comm_write = "R0201FEQ"
            If ComboBox2.Text = "PH-2" Then Comm_write = "R020200Q"
            If ComboBox2.Text = "Redox-1" Then Comm_write = "R020202Q"
            If ComboBox2.Text = "Redox-2" Then Comm_write = "R020204Q"

            SerialPort1.WriteLine(Comm_write)
            Comm_Str = SerialPort1.ReadLine()
            SerialPort1.WriteLine(Comm_write)
            Comm_Str_1 = SerialPort1.ReadLine()
            If Comm_Str <> Comm_Str_1 Then GoTo L1
            Str_1 = Mid(Comm_Str, 1, 2)
            Str_2 = Mid(Comm_Str, 3, 2)
            Str_1 = "&H" & Str_2 & Str_1
            K_sm = Val(Str_1)
            TextBox5.Text = K_sm

            StatusLabel1.Text = "Ready"
            Timer3.Enabled = True
        End If
        Me.Cursor = Cursors.Default

        Exit Sub
L2:
        MsgBox("Ошибка передачи данных")
        Me.Cursor = Cursors.Default
        StatusLabel1.Text = "Ready"
        Timer3.Enabled = True

    End Sub
    Private Sub Cancel()
        TextBox2.Visible = False
        S1 = 0
        Button4.Enabled = False
        Button3.Enabled = True
        TextBox8.Text = ""
        TextBox9.Text = ""
        Timer3.Enabled = True

    End Sub
    Private Sub Refresh_value()
        Dim B As Byte
        ' Errors here only set the status to "Error"; unlike Const_Update there is no message and
        ' Timer3 is not touched.
        On Error GoTo L0
        If SerialPort1.IsOpen = True Then
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine("DQ")
            Comm_Str = SerialPort1.ReadLine()

            ' Every 16-bit field is four hex characters, low byte first. The first field is at
            ' characters 1 to 4, and characters 5 to 8 are not read.
            Str_1 = Mid(Comm_Str, 1, 2)
            Str_2 = Mid(Comm_Str, 3, 2)
            Str_1 = "&H" & Str_2 & Str_1
            TextBox18.Text = Val(Str_1) / 100

            ' Fields at 9, 13 … 53 are stored raw in Term(1) to Term(12) and shown scaled: divided
            ' by 10 for Term 1 to 8, by 100 for Term 9 and 10, unscaled for 11 and 12. For
            ' example, "E803" gives &H03E8 = 1000, shown as 100.
            Str_1 = Mid(Comm_Str, 9, 2)
            Str_2 = Mid(Comm_Str, 11, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(1) = Val(Str_1)
            TextBox10.Text = Val(Str_1) / 10
            Str_1 = Mid(Comm_Str, 13, 2)
            Str_2 = Mid(Comm_Str, 15, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(2) = Val(Str_1)
            TextBox11.Text = Val(Str_1) / 10
            Str_1 = Mid(Comm_Str, 17, 2)
            Str_2 = Mid(Comm_Str, 19, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(3) = Val(Str_1)
            TextBox12.Text = Val(Str_1) / 10
            Str_1 = Mid(Comm_Str, 21, 2)
            Str_2 = Mid(Comm_Str, 23, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(4) = Val(Str_1)
            TextBox13.Text = Val(Str_1) / 10
            Str_1 = Mid(Comm_Str, 25, 2)
            Str_2 = Mid(Comm_Str, 27, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(5) = Val(Str_1)
            TextBox14.Text = Val(Str_1) / 10
            Str_1 = Mid(Comm_Str, 29, 2)
            Str_2 = Mid(Comm_Str, 31, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(6) = Val(Str_1)
            TextBox15.Text = Val(Str_1) / 10
            Str_1 = Mid(Comm_Str, 33, 2)
            Str_2 = Mid(Comm_Str, 35, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(7) = Val(Str_1)
            TextBox16.Text = Val(Str_1) / 10
            Str_1 = Mid(Comm_Str, 37, 2)
            Str_2 = Mid(Comm_Str, 39, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(8) = Val(Str_1)
            TextBox17.Text = Val(Str_1) / 10
            Str_1 = Mid(Comm_Str, 41, 2)
            Str_2 = Mid(Comm_Str, 43, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(9) = Val(Str_1)
            TextBox22.Text = Val(Str_1) / 100
            Str_1 = Mid(Comm_Str, 45, 2)
            Str_2 = Mid(Comm_Str, 47, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(10) = Val(Str_1)
            TextBox23.Text = Val(Str_1) / 100
            Str_1 = Mid(Comm_Str, 49, 2)
            Str_2 = Mid(Comm_Str, 51, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(11) = Val(Str_1)
            TextBox24.Text = Val(Str_1) / 1
            Str_1 = Mid(Comm_Str, 53, 2)
            Str_2 = Mid(Comm_Str, 55, 2)
            Str_1 = "&H" & Str_2 & Str_1
            Term(12) = Val(Str_1)
            TextBox25.Text = Val(Str_1) / 1
            ' Characters 57 and 58 form a bit field. Bit 0 sets CheckBox16 and each right shift
            ' brings the next bit down, up to bit 7 for CheckBox23. For example, &H05 checks 16
            ' and 18 only.
            Str_1 = "&H" & Mid(Comm_Str, 57, 2)
            B = Val(Str_1)
            If B Mod 2 = 1 Then CheckBox16.Checked = True Else CheckBox16.Checked = False
            B = B >> 1
            If B Mod 2 = 1 Then CheckBox17.Checked = True Else CheckBox17.Checked = False
            B = B >> 1
            If B Mod 2 = 1 Then CheckBox18.Checked = True Else CheckBox18.Checked = False
            B = B >> 1
            If B Mod 2 = 1 Then CheckBox19.Checked = True Else CheckBox19.Checked = False
            B = B >> 1
            If B Mod 2 = 1 Then CheckBox20.Checked = True Else CheckBox20.Checked = False
            B = B >> 1
            If B Mod 2 = 1 Then CheckBox21.Checked = True Else CheckBox21.Checked = False
            B = B >> 1
            If B Mod 2 = 1 Then CheckBox22.Checked = True Else CheckBox22.Checked = False
            B = B >> 1
            If B Mod 2 = 1 Then CheckBox23.Checked = True Else CheckBox23.Checked = False
            '---------Опросить ручной режим Дозирования--------
            Str_1 = "&H" & Mid(Comm_Str, 59, 2)
            ' One byte per combo box from character 59 to 73: the value 1 selects Manual and any
            ' other value selects Auto.
            If Val(Str_1) = 1 Then ComboBox1.SelectedItem = ("Manual") Else ComboBox1.SelectedItem = ("Auto")
            Str_1 = "&H" & Mid(Comm_Str, 61, 2)
            If Val(Str_1) = 1 Then ComboBox3.SelectedItem = ("Manual") Else ComboBox3.SelectedItem = ("Auto")
            Str_1 = "&H" & Mid(Comm_Str, 63, 2)
            If Val(Str_1) = 1 Then ComboBox4.SelectedItem = ("Manual") Else ComboBox4.SelectedItem = ("Auto")
            Str_1 = "&H" & Mid(Comm_Str, 65, 2)
            If Val(Str_1) = 1 Then ComboBox5.SelectedItem = ("Manual") Else ComboBox5.SelectedItem = ("Auto")
            Str_1 = "&H" & Mid(Comm_Str, 67, 2)
            If Val(Str_1) = 1 Then ComboBox6.SelectedItem = ("Manual") Else ComboBox6.SelectedItem = ("Auto")
            Str_1 = "&H" & Mid(Comm_Str, 69, 2)
            If Val(Str_1) = 1 Then ComboBox7.SelectedItem = ("Manual") Else ComboBox7.SelectedItem = ("Auto")
            Str_1 = "&H" & Mid(Comm_Str, 71, 2)
            If Val(Str_1) = 1 Then ComboBox8.SelectedItem = ("Manual") Else ComboBox8.SelectedItem = ("Auto")
            Str_1 = "&H" & Mid(Comm_Str, 73, 2)
            If Val(Str_1) = 1 Then ComboBox9.SelectedItem = ("Manual") Else ComboBox9.SelectedItem = ("Auto")
        End If
        '-----------Определяем используется ли 2-й pH и Redox-----------
        SerialPort1.WriteLine("R020235Q")
        Comm_Str = SerialPort1.ReadLine()
        ' A non-"00" first byte disables CheckBox18 and ComboBox4, and a non-"00" second byte
        ' disables CheckBox19 and ComboBox5. The same bytes enable TextBox19 and TextBox20 below.
        If Mid(Comm_Str, 1, 2) <> "00" Then CheckBox18.Enabled = False : ComboBox4.Enabled = False Else CheckBox18.Enabled = True : ComboBox4.Enabled = True
        If Mid(Comm_Str, 3, 2) <> "00" Then CheckBox19.Enabled = False : ComboBox5.Enabled = False Else CheckBox19.Enabled = True : ComboBox5.Enabled = True
        '-------Определяем необходимо или нет отображать линейку Min -Max-----
        If Mid(Comm_Str, 1, 2) <> "00" Or Mid(Comm_Str, 3, 2) <> "00" Then
            If Mid(Comm_Str, 1, 2) <> "00" Then TextBox19.Enabled = True Else TextBox19.Enabled = False
            If Mid(Comm_Str, 3, 2) <> "00" Then TextBox20.Enabled = True Else TextBox20.Enabled = False
            GroupBox6.Visible = True
            SerialPort1.WriteLine("R02029BQ")
            Comm_Str = SerialPort1.ReadLine()
            ' B is a Byte, so B / 2.55 is converted back to Byte by rounding: &HFF gives 100 and
            ' &H80 (128) gives 50. Str puts a leading space before a non-negative number, so the
            ' text reads " 50%".
            B = Val("&H" & Mid(Comm_Str, 1, 2))
            B = B / 2.55
            TextBox19.Text = Str(B) & "%"
            B = Val("&H" & Mid(Comm_Str, 3, 2))
            B = B / 2.55
            TextBox20.Text = Str(B) & "%"
        Else
            ' The Min-Max group is hidden only when both bytes are "00", and then the R02029BQ
            ' read is skipped.
            GroupBox6.Visible = False
        End If

        '------Зарядка----------------
        SerialPort1.WriteLine("R0102ADQ")
        Comm_Str = SerialPort1.ReadLine()
        ' The label is shown only when the first byte is exactly "01".
        If Mid(Comm_Str, 1, 2) = "01" Then Label170.Visible = True : Label170.Text = "Зарядка" Else Label170.Visible = False

        Alarm_run()

        ' "Ready" is set only if Alarm_run and every read before it ran without error.
        StatusLabel1.Text = "Ready"
        Exit Sub
L0:

        StatusLabel1.Text = "Error"
    End Sub

End Class
