' Reads two blocks of settings from a device on the serial port and loads them into the form's
' time pickers, numeric fields and check boxes. For each block it sends the same command twice and
' keeps repeating until both replies match. It then cuts the reply into two-character hexadecimal
' fields by position. The form fields Comm_Str, Comm_Str_1, Str_1 and Str_2 carry the replies and
' the text between steps.
Option Explicit On
Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form

    Private Sub Sec_timer()
        ' Any run-time error, such as a read timeout or a value outside a control's range, jumps
        ' to L2. Fields already filled keep their new values, and the fields after the failing
        ' line keep their old ones; the status shows Error.
        On Error GoTo L2
        ' When the port is closed nothing is read, and the status simply returns to Ready.
        If SerialPort1.IsOpen = True Then
            StatusLabel1.Text = "Wait..."
            Cursor = Cursors.WaitCursor
L0:
            ' Clearing both buffers keeps leftover bytes from an earlier exchange from being taken
            ' as this reply.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine("R1801BEQ")
            Comm_Str = SerialPort1.ReadLine
            SerialPort1.WriteLine("R1801BEQ")
            Comm_Str_1 = SerialPort1.ReadLine
            ' A reply counts only when two reads in a row agree. There is no retry count, and a
            ' read timeout leaves the loop through L2.
            If Comm_Str <> Comm_Str_1 Then GoTo L0
            ' Characters 1 to 8 hold four hour bytes and 9 to 16 the matching four minute bytes.
            ' The "&H" prefix makes Val read hex, so "0A" and "1E" give 10 and 30, joined as
            ' hour:minute text for Date.Parse.
            Str_1 = "&H" & Mid$(Comm_Str, 1, 2)
            Str_2 = "&H" & Mid$(Comm_Str, 9, 2)
            DateTimePicker1.Value = Date.Parse(Str(Val(Str_1)) & ":" & Str(Val(Str_2)))
            Str_1 = "&H" & Mid$(Comm_Str, 3, 2)
            Str_2 = "&H" & Mid$(Comm_Str, 11, 2)
            DateTimePicker2.Value = Date.Parse(Str(Val(Str_1)) & ":" & Str(Val(Str_2)))
            Str_1 = "&H" & Mid$(Comm_Str, 5, 2)
            Str_2 = "&H" & Mid$(Comm_Str, 13, 2)
            DateTimePicker3.Value = Date.Parse(Str(Val(Str_1)) & ":" & Str(Val(Str_2)))
            Str_1 = "&H" & Mid$(Comm_Str, 7, 2)
            Str_2 = "&H" & Mid$(Comm_Str, 15, 2)
            DateTimePicker4.Value = Date.Parse(Str(Val(Str_1)) & ":" & Str(Val(Str_2)))
            '*************1 wl ustawienie
            Str_1 = Mid$(Comm_Str, 17, 2)
            Str_2 = Mid$(Comm_Str, 19, 2)
            Str_1 = "&H" & Str_2 & Str_1
            If Val(Str_1) < 1 Or Val(Str_1) > 999 Then NumericUpDown33.Value = 60 Else NumericUpDown33.Value = Val(Str_1)
            Str_1 = Mid$(Comm_Str, 21, 2)
            Str_2 = Mid$(Comm_Str, 23, 2)
            Str_1 = "&H" & Str_2 & Str_1
            If Val(Str_1) < 1 Or Val(Str_1) > 999 Then NumericUpDown36.Value = 60 Else NumericUpDown36.Value = Val(Str_1)
            Str_1 = Mid$(Comm_Str, 25, 2)
            Str_2 = Mid$(Comm_Str, 27, 2)
            Str_1 = "&H" & Str_2 & Str_1
            If Val(Str_1) < 1 Or Val(Str_1) > 999 Then NumericUpDown42.Value = 60 Else NumericUpDown42.Value = Val(Str_1)
            Str_1 = Mid$(Comm_Str, 29, 2)
            Str_2 = Mid$(Comm_Str, 31, 2)
            Str_1 = "&H" & Str_2 & Str_1
            If Val(Str_1) < 1 Or Val(Str_1) > 999 Then NumericUpDown44.Value = 60 Else NumericUpDown44.Value = Val(Str_1)
            ' Only the exact text "01" checks a box, and any other byte clears it.
            If Mid$(Comm_Str, 33, 2) = "01" Then CheckBox32.Checked = True Else CheckBox32.Checked = False
            If Mid$(Comm_Str, 35, 2) = "01" Then CheckBox33.Checked = True Else CheckBox33.Checked = False
            If Mid$(Comm_Str, 37, 2) = "01" Then CheckBox34.Checked = True Else CheckBox34.Checked = False
            If Mid$(Comm_Str, 39, 2) = "01" Then CheckBox35.Checked = True Else CheckBox35.Checked = False
            Str_2 = Mid$(Comm_Str, 41, 2)
            Str_1 = "&H" & Str_2
            ' Single bytes give 0 to 255. A value beyond the control's limits raises the error
            ' handled at L2.
            NumericUpDown34.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 43, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown35.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 45, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown41.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 47, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown43.Value = Val(Str_1)
L1:
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            ' The second command's reply starts with four flag bytes at characters 1 to 7. Twelve
            ' value bytes follow, from character 9 to 31.
            SerialPort1.WriteLine("R100220Q")
            Comm_Str = SerialPort1.ReadLine
            SerialPort1.WriteLine("R100220Q")
            Comm_Str_1 = SerialPort1.ReadLine
            If Comm_Str <> Comm_Str_1 Then GoTo L1
            Str_2 = Mid$(Comm_Str, 9, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown71.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 11, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown72.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 13, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown73.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 15, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown74.Value = Val(Str_1)
            ' The check boxes run in descending number order against ascending positions, so
            ' CheckBox53 takes the first byte.
            If Mid$(Comm_Str, 1, 2) = "01" Then CheckBox53.Checked = True Else CheckBox53.Checked = False
            If Mid$(Comm_Str, 3, 2) = "01" Then CheckBox52.Checked = True Else CheckBox52.Checked = False
            If Mid$(Comm_Str, 5, 2) = "01" Then CheckBox51.Checked = True Else CheckBox51.Checked = False
            If Mid$(Comm_Str, 7, 2) = "01" Then CheckBox50.Checked = True Else CheckBox50.Checked = False
            Str_2 = Mid$(Comm_Str, 17, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown63.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 19, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown64.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 21, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown65.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 23, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown66.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 25, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown67.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 27, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown68.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 29, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown69.Value = Val(Str_1)
            Str_2 = Mid$(Comm_Str, 31, 2)
            Str_1 = "&H" & Str_2
            NumericUpDown70.Value = Val(Str_1)
        End If
        ' This is reached both after a full read and when the port was closed.
        Cursor = Cursors.Default
        StatusLabel1.Text = "Ready"
        Exit Sub
' The wait cursor is cleared here as well, so a failed read never leaves it showing.
L2:
        Cursor = Cursors.Default
        StatusLabel1.Text = "Error"
    End Sub
End Class
