''' <summary>
''' Reads from the device on Aqua1.SerialPort1 how many sensors are attached, their temperatures and
''' their 16-character hex serials, and lists them. The user can reorder the list and then write the
''' new serial order back to the device. Each read command is sent twice, and it is accepted only
''' when both replies match. Reentry fills K2, Term_ser and str_list at indexes 1 to K2, and the
''' reorder and write buttons rely on these. Loading the form stops Aqua1.Timer5, and a successful
''' write starts it again.
''' </summary>
Public Class Form5
    Dim Str_1, Str_2 As String
    Dim K2 As Integer
    Dim Temperatura(8) As Single
    Dim i, s As Byte
    Dim Term_ser(8) As String
    Dim str_list(8) As String

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo 0
        Aqua1.Timer5.Enabled = False
        If Aqua1.SerialPort1.IsOpen Then
            Call Reentry()
        End If
    End Sub

    Private Sub Reentry()
        On Error GoTo l2
        If Not Aqua1.SerialPort1.IsOpen Then GoTo l2
        Me.Cursor = Cursors.WaitCursor
        ListBox1.Items.Clear()
        '-------1
l0:
        Aqua1.SerialPort1.DiscardInBuffer()
        Aqua1.SerialPort1.DiscardOutBuffer()
        Aqua1.SerialPort1.WriteLine("R020206Q")
        Str_1 = Aqua1.SerialPort1.ReadLine()
        Aqua1.SerialPort1.WriteLine("R020206Q")
        Str_2 = Aqua1.SerialPort1.ReadLine()
        If Str_1 <> Str_2 Then GoTo l0
        ' The reply is little-endian hex, so its byte pairs are swapped. For example, "0500"
        ' becomes "&H0005", which gives 5 sensors.
        Str_1 = "&H" & Mid(Str_2, 3, 2) & Mid(Str_2, 1, 2)
        K2 = Val(Str_1)
        Label4.Text = "Всего подключено:" & Str(K2) & " шт."
        '-------2
l1:
        Aqua1.SerialPort1.DiscardInBuffer()
        Aqua1.SerialPort1.DiscardOutBuffer()
        Aqua1.SerialPort1.WriteLine("R10009AQ")
        Str_1 = Aqua1.SerialPort1.ReadLine()
        Aqua1.SerialPort1.WriteLine("R10009AQ")
        Str_2 = Aqua1.SerialPort1.ReadLine()
        If Str_1 <> Str_2 Then GoTo l1
        For i = 1 To K2
            ' Each sensor takes 4 hex characters, low byte first, in tenths of a degree. For i=2,
            ' "E100" in characters 5 to 8 becomes &H00E1 = 225, which gives 22.5.
            Temperatura(i) = Val("&H" & Mid(Str_2, i * 4 - 1, 2) & Mid(Str_2, i * 4 - 3, 2)) / 10
        Next
        '-------3
        Aqua1.SerialPort1.DiscardInBuffer()
        Aqua1.SerialPort1.DiscardOutBuffer()
        Aqua1.SerialPort1.WriteLine("R4000AAQ")
        Str_1 = Aqua1.SerialPort1.ReadLine()
        Aqua1.SerialPort1.WriteLine("R4000AAQ")
        Str_2 = Aqua1.SerialPort1.ReadLine()
        ' A mismatch here restarts from the sensor-count request, not only this request.
        If Str_1 <> Str_2 Then GoTo l0
        For i = 1 To K2
            ' Each serial is 16 hex characters. Sensor 2, for example, takes characters 17 to 32.
            Term_ser(i) = Mid(Str_1, i * 16 - 15, 16)
            str_list(i) = "Датчик " & Str(i) & "       "
            ' Each of the eight byte pairs of the serial is shown as a decimal number.
            For s = 1 To 15 Step 2
                str_list(i) = str_list(i) & Str(Val("&H" & Mid(Term_ser(i), s, 2)))
            Next
            str_list(i) = str_list(i) & "        " & Str(Temperatura(i))
            ListBox1.Items.Add(str_list(i))
        Next
        Me.Cursor = Cursors.Default
        Exit Sub
l2:
        Me.Cursor = Cursors.Default
        MsgBox("Порт закрыт или МК не ответил")
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error GoTo l0
        Dim s As Byte
        ' If nothing is selected, -1 cannot be stored in a Byte. The resulting error jumps to l0,
        ' so nothing is changed.
        i = ListBox1.SelectedIndex
        i = i + 1
        ' The top item (i=1) has nothing above it to swap with.
        If i <= 1 Then Exit Sub
        Str_1 = Term_ser(i)
        Str_2 = Term_ser(i - 1)
        Term_ser(i) = Str_2
        Term_ser(i - 1) = Str_1
        Str_1 = str_list(i)
        Str_2 = str_list(i - 1)
        str_list(i) = Str_2
        str_list(i - 1) = Str_1

        ListBox1.Items.Clear()
        For s = 1 To K2
            ListBox1.Items.Add(str_list(s))
        Next
        ' The moved item now sits at array index i-1, which is list position i-2.
        ListBox1.SelectedIndex = i - 2
l0:
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error GoTo l0
        Dim s As Byte
        i = ListBox1.SelectedIndex
        i = i + 1
        ' The last item (i=K2) cannot move further down.
        If i >= K2 Then Exit Sub
        Str_1 = Term_ser(i)
        Str_2 = Term_ser(i + 1)
        Term_ser(i) = Str_2
        Term_ser(i + 1) = Str_1
        Str_1 = str_list(i)
        Str_2 = str_list(i + 1)
        str_list(i) = Str_2
        str_list(i + 1) = Str_1

        ListBox1.Items.Clear()
        For s = 1 To K2
            ListBox1.Items.Add(str_list(s))
        Next
        ' The moved item is now at array index i+1, which is list position i.
        ListBox1.SelectedIndex = i
l0:
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error GoTo l0
        Me.Cursor = Cursors.WaitCursor
        Aqua1.SerialPort1.DiscardInBuffer()
        Aqua1.SerialPort1.DiscardOutBuffer()
        Str_1 = "W4000AA"
        ' All eight slots are sent whatever K2 is, so unused slots keep whatever values they
        ' already hold.
        For i = 1 To 8 ' Только 8, по тому что i пойдет к нулю
            Str_1 = Str_1 & Term_ser(i)
        Next
        Str_1 = Str_1 & "Q"
        Aqua1.SerialPort1.WriteLine(Str_1)
        Str_1 = Aqua1.SerialPort1.ReadLine()
        ' The write counts as accepted only when the reply begins with "READY".
        If Mid(Str_1, 1, 5) <> "READY" Then GoTo l0
        Me.Cursor = Cursors.Default
        Me.Close()
        Aqua1.Timer5.Enabled = True
        Aqua1.Activate()
        Exit Sub
l0:
        Me.Cursor = Cursors.Default
        MsgBox("Порт закрыт или МК не ответил.")
        Me.Close()
        Aqua1.Activate()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error GoTo l0
        Me.Cursor = Cursors.WaitCursor
        Aqua1.SerialPort1.DiscardInBuffer()
        Aqua1.SerialPort1.DiscardOutBuffer()
        Str_1 = "ZQ"
        Aqua1.SerialPort1.WriteLine(Str_1)
        ListBox1.Items.Clear()
        ListBox1.Items.Add("Ждите, для активации необходимо 10-15 секунд.")
        ' The pause lets the device finish before Reentry reads the new sensor data.
        Wait(12000)
        Me.Cursor = Cursors.Default
        Reentry()
        Exit Sub
l0:
        Me.Cursor = Cursors.Default
        MsgBox("Ошибка передачи данных.")
        Me.Close()
        Aqua1.Activate()
    End Sub
End Class
