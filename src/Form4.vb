''' <summary>
''' On load, this form sends "MQ" to a serial device through Aqua1's port, reads five reply lines
''' and joins them into one hex string. It decodes 24 fixed-width entries from that string into the
''' parallel per-field arrays. It then fills the grid starting at the entry indexed by the reply's
''' first byte, stepping backward and wrapping. Timer5 on Aqua1 is switched off before the exchange,
''' and any error leads to a retry prompt.
''' </summary>
Public Class Form4
    Dim str_a(5) As String
    Dim str_b(24) As String
    Dim str_c(24) As String
    Dim str_d(24) As String
    Dim str_e(24) As String
    Dim str_f(24) As String
    Dim str_g(24) As String
    Dim str_h(24) As String
    Dim str_m(24) As String
    Dim str_n(24) As String
    Dim str_k(24) As String
    Dim a As Byte
    Dim i As Byte
    Dim j As Byte

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
44:
        ' Any error jumps to label 55, whose Yes answer re-runs the whole exchange from label 44.
        On Error GoTo 55
        If Aqua1.SerialPort1.IsOpen = False Then Exit Sub
        Aqua1.Timer5.Enabled = False
        Cursor = Cursors.WaitCursor


        Aqua1.SerialPort1.DiscardInBuffer()
        Aqua1.SerialPort1.DiscardOutBuffer()
        Aqua1.SerialPort1.WriteLine("MQ")
        For i = 1 To 5
            str_a(i) = Aqua1.SerialPort1.ReadLine
            str_a(i) = Mid$(str_a(i), 1, 204) 'для отладки
        Next
        ' The "&H" prefix lets the next line read characters 3–4 as a hex byte, so entry data
        ' starts at character 5.
        str_a(1) = "&H" & str_a(1) & str_a(2) & str_a(3) & str_a(4) & str_a(5)
        a = Val(Mid$(str_a(1), 1, 4))
        For j = 1 To 24
            i = j - 1
            ' Each entry spans 36 hex characters, so entry j starts at (j-1)*36+5; for j=2 that is
            ' character 41.
            str_b(j) = Val("&H" & Mid(str_a(1), i * 36 + 5, 2))
            ' Pads to two digits, so 5 and 7 become "05:07".
            Do While Len(str_b(j)) < 2
                str_b(j) = "0" & str_b(j)
            Loop
            str_k(j) = Val("&H" & Mid(str_a(1), i * 36 + 7, 2))
            Do While Len(str_k(j)) < 2
                str_k(j) = "0" & str_k(j)
            Loop
            str_b(j) = str_b(j) & ":" & str_k(j)

            ' Bytes are little-endian: characters "2C01" become "&H012C" = 300, then /10 gives 30.
            str_c(j) = Val("&H" & Mid(str_a(1), i * 36 + 11, 2) + Mid(str_a(1), i * 36 + 9, 2)) / 10
            str_d(j) = Val("&H" & Mid(str_a(1), i * 36 + 15, 2) + Mid(str_a(1), i * 36 + 13, 2)) / 10
            str_e(j) = Val("&H" & Mid(str_a(1), i * 36 + 19, 2) + Mid(str_a(1), i * 36 + 17, 2)) / 10
            str_f(j) = Val("&H" & Mid(str_a(1), i * 36 + 23, 2) + Mid(str_a(1), i * 36 + 21, 2)) / 10
            str_g(j) = Val("&H" & Mid(str_a(1), i * 36 + 27, 2) + Mid(str_a(1), i * 36 + 25, 2)) / 100
            str_h(j) = Val("&H" & Mid(str_a(1), i * 36 + 31, 2) + Mid(str_a(1), i * 36 + 29, 2)) / 100
            str_m(j) = Val("&H" & Mid(str_a(1), i * 36 + 35, 2) + Mid(str_a(1), i * 36 + 33, 2))
            str_n(j) = Val("&H" & Mid(str_a(1), i * 36 + 39, 2) + Mid(str_a(1), i * 36 + 37, 2))
        Next

        ' Rows run newest-first from entry a down to 1, then wrap from 24.
        For i = 1 To 24
            DataGridView1.Rows.Add(str_b(a), str_c(a), str_d(a), str_e(a), str_f(a), str_g(a), str_h(a), str_m(a), str_n(a))
            If a > 1 Then
                a = a - 1
            Else
                a = 24
            End If
        Next
        Cursor = Cursors.Default
        Exit Sub

55:     Cursor = Cursors.Default
        Dim res = MessageBox.Show(("Ошибка при чтении данных. Повторить?"), "Open logfile", MessageBoxButtons.YesNo)
        ' Resets the active error so that On Error GoTo 55 works again after a retry.
        On Error GoTo -1
        If res = DialogResult.Yes Then GoTo 44 Else Exit Sub
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Aqua1.Activate()
    End Sub

End Class
