Public Class Form3
    ' Records 1 to 12 of aqua.cfg, in the order Aqua1_Load, Timer4_Tick and Button6_Click read them.
    Dim CFG(20) As Boolean

    ''' <summary>
    ''' Shows what aqua.cfg holds. A missing or empty file stops the read at once and leaves every
    ''' box clear.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo l0
        FileOpen(1, Directory_name & "\aqua.cfg", OpenMode.Random)
        For i As Byte = 1 To 12
            FileGet(1, CFG(i))
        Next
l0:
        FileClose(1)
        CheckBox1.Checked = CFG(1)
        CheckBox2.Checked = CFG(2)
        RadioButton1.Checked = CFG(3)
        RadioButton2.Checked = CFG(4)
        RadioButton3.Checked = CFG(5)
        RadioButton4.Checked = CFG(6)
        RadioButton5.Checked = CFG(7)
        RadioButton6.Checked = CFG(8)
        RadioButton7.Checked = CFG(9)
        RadioButton8.Checked = CFG(10)
        CheckBox3.Checked = CFG(11)
        CheckBox4.Checked = CFG(12)
    End Sub

    ''' <summary>
    ''' Writes the twelve flags and the refresh period in the layout that Button6_Click writes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error GoTo l0
        CFG(1) = CheckBox1.Checked
        CFG(2) = CheckBox2.Checked
        CFG(3) = RadioButton1.Checked
        CFG(4) = RadioButton2.Checked
        CFG(5) = RadioButton3.Checked
        CFG(6) = RadioButton4.Checked
        CFG(7) = RadioButton5.Checked
        CFG(8) = RadioButton6.Checked
        CFG(9) = RadioButton7.Checked
        CFG(10) = RadioButton8.Checked
        CFG(11) = CheckBox3.Checked
        CFG(12) = CheckBox4.Checked
        FileOpen(1, Directory_name & "\aqua.cfg", OpenMode.Random)
        For i As Byte = 1 To 12
            FilePut(1, CFG(i))
        Next
        FilePut(1, Aqua1.NumericUpDown8.Value)
        FileClose(1)
        Me.Close()
        Exit Sub
l0:
        FileClose(1)
        MsgBox("Ошибка записи aqua.cfg")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
