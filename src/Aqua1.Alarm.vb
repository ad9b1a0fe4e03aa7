Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sizes the alarm arrays and reads the limits of every reading from the controller: the
    ''' thermostat block for sensors 1 to 8, the pH and redox block for readings 9 to 12. The
    ''' values stay raw, in the units that Refresh_value puts into Term.
    ''' </summary>
    Private Sub Alarm_refresh()
        Dim n As Byte
        On Error GoTo L1
        ReDim Term(12)
        ReDim Alarm_check(12)
        ReDim Alarm_value(24)
        Alarm = False
        If SerialPort1.IsOpen Then
            Do
                SerialPort1.DiscardInBuffer()
                SerialPort1.DiscardOutBuffer()
                SerialPort1.WriteLine("R3000F2Q")
                Comm_Str = SerialPort1.ReadLine
                SerialPort1.WriteLine("R3000F2Q")
                Comm_Str_1 = SerialPort1.ReadLine
            Loop While Not (Comm_Str = Comm_Str_1)
            ' Sensor n: its flag at chars 63+2n, its band in words n and n+8.
            For n = 1 To 8
                Alarm_set(n, 63 + n * 2, n * 4 - 3, n * 4 + 29)
            Next

            Do
                SerialPort1.DiscardInBuffer()
                SerialPort1.DiscardOutBuffer()
                SerialPort1.WriteLine("R1C01DAQ")
                Comm_Str = SerialPort1.ReadLine
                SerialPort1.WriteLine("R1C01DAQ")
                Comm_Str_1 = SerialPort1.ReadLine
            Loop While Not (Comm_Str = Comm_Str_1)
            ' PH-1, PH-2, Redox-1, Redox-2 in the order PH_Redox fills CheckBox39, 38, 37, 36.
            Alarm_set(9, 17, 1, 9)
            Alarm_set(10, 19, 5, 13)
            Alarm_set(11, 49, 33, 41)
            Alarm_set(12, 51, 37, 45)
        End If
L1:
    End Sub

    ''' <summary>
    ''' Takes the flag and the on and off words of reading n from Comm_Str; the lower word is the
    ''' low end of the band.
    ''' </summary>
    Private Sub Alarm_set(ByVal n As Byte, ByVal Flag As Integer, ByVal Word_on As Integer, ByVal Word_off As Integer)
        Alarm_check(n) = (Mid(Comm_Str, Flag, 2) = "01")
        Val_1 = Val("&H" & Mid(Comm_Str, Word_on + 2, 2) & Mid(Comm_Str, Word_on, 2))
        Val_2 = Val("&H" & Mid(Comm_Str, Word_off + 2, 2) & Mid(Comm_Str, Word_off, 2))
        If Val_1 > Val_2 Then
            Alarm_value(n * 2 - 1) = Val_2
            Alarm_value(n * 2) = Val_1
        Else
            Alarm_value(n * 2 - 1) = Val_1
            Alarm_value(n * 2) = Val_2
        End If
    End Sub

    ''' <summary>
    ''' Compares each checked reading with its band. Any reading outside shows the alarm in the
    ''' status bar, and a balloon from the tray icon when the alarm has just risen.
    ''' </summary>
    Private Sub Alarm_run()
        Dim n As Byte
        Dim Alarm_text As String = ""
        On Error GoTo L1
        For n = 1 To 12
            If Alarm_check(n) And (Term(n) < Alarm_value(n * 2 - 1) Or Term(n) > Alarm_value(n * 2)) Then
                If n <= 8 Then Alarm_text = Alarm_text & " Т" & n
                If n = 9 Then Alarm_text = Alarm_text & " PH-1"
                If n = 10 Then Alarm_text = Alarm_text & " PH-2"
                If n = 11 Then Alarm_text = Alarm_text & " Redox-1"
                If n = 12 Then Alarm_text = Alarm_text & " Redox-2"
            End If
        Next

        If Alarm_text <> "" Then
            ToolStripStatusLabel2.Text = "Авария:" & Alarm_text
            ToolStripStatusLabel2.Visible = True
            If Alarm = False And NotifyIcon1.Visible Then
                NotifyIcon1.ShowBalloonTip(10000, "Aqua Control 2007", ToolStripStatusLabel2.Text, ToolTipIcon.Warning)
            End If
            Alarm = True
        Else
            ToolStripStatusLabel2.Visible = False
            Alarm = False
        End If
L1:
    End Sub

End Class
