' The other windows: the 24-hour log, the temperature sensors, the clock, the tray, the menus
' and the controller's settings file.
Public Module FormsTests

    ''' <summary>
    ''' Looks the window up by name on the program's thread, since Application.OpenForms belongs to
    ''' that thread; the result is Nothing once no form of that name is open.
    ''' </summary>
    Function Open_form(ByVal Name As String) As Form
        Return UI(Function() Application.OpenForms(Name))
    End Function

    ' Form4 reads MQ and lists the 24 hours from the newest slot backwards.
    Public Sub Log_lists_24_hours_from_the_newest()
        ' Slot byte 02 is followed by two 18-byte records. Record 1 holds 0B00, FB, 2C2 and 141,
        ' and row 0 expects "11:00 25,1 7,06 321": FB hex is 251 and 2C2 is 706. Record 0 (10:05,
        ' FA = 250 read as 25) comes next, then an all-zero record shown as 00:00.
        Start_device(Image(&H300, "02" & "0A05" & "FA00000000000000" & "C1020000" & "40010000" & "0B00" & "FB00000000000000" & "C2020000" & "41010000"))
        Start_program()
        Open_port()
        UI(Sub() Form.ToolStripButton2.PerformClick())
        Dim Log As AquaControl2007.Form4 = CType(Open_form("Form4"), AquaControl2007.Form4)
        Check(True, Requests().Contains("MQ"), "MQ sent")
        ' The grid's placeholder row for a new entry is not counted, so exactly 24 log rows are
        ' expected.
        Check(24, UI(Function() Log.DataGridView1.Rows.Count - If(Log.DataGridView1.AllowUserToAddRows, 1, 0)))
        Check("11:00 25,1 7,06 321", UI(Function() Log.DataGridView1.Rows(0).Cells(0).Value & " " & Log.DataGridView1.Rows(0).Cells(1).Value & " " & Log.DataGridView1.Rows(0).Cells(5).Value & " " & Log.DataGridView1.Rows(0).Cells(7).Value))
        Check("10:05 25 00:00", UI(Function() Log.DataGridView1.Rows(1).Cells(0).Value & " " & Log.DataGridView1.Rows(1).Cells(1).Value & " " & Log.DataGridView1.Rows(2).Cells(0).Value))
        UI(Sub() Log.Button1.PerformClick())
        Check(Nothing, Open_form("Form4"), "log open")
        Check("Ошибка при чтении данных. Повторить?|Ошибка при чтении данных. Повторить?|", Retry_twice(Sub() Form.ToolStripButton2.PerformClick()))
        Log = CType(Open_form("Form4"), AquaControl2007.Form4)
        Check(24, UI(Function() Log.DataGridView1.Rows.Count - If(Log.DataGridView1.AllowUserToAddRows, 1, 0)))
    End Sub

    ' Form5 lists the sensors, moves one up and down, saves the order and activates the sensors.
    Public Sub Sensors_are_listed_reordered_saved_and_activated()
        ' At 02AA are two 8-byte sensor numbers; the first, 28 A1 B2 C3 04 00 00 01, appears in
        ' decimal as "40 161 178 195 4 0 0 1". The count 02 at 0206 gives "2 шт.". At 009A is FD =
        ' 253, which the first line expects as 25.3.
        Start_device(Image(&H9A, "FD00F800", &HAA, "28A1B2C30400000128112233050000E2", &H206, "0200"))
        Start_program()
        Open_port()
        UI(Sub() Form.ToolStripButton4.PerformClick())
        Dim Sensors As AquaControl2007.Form5 = CType(Open_form("Form5"), AquaControl2007.Form5)
        Check("Всего подключено: 2 шт.", UI(Function() Sensors.Label4.Text))
        Dim First As String = UI(Function() CStr(Sensors.ListBox1.Items(0)))
        Check(True, First.Contains(" 40 161 178 195 4 0 0 1") And First.EndsWith(" 25.3"), First)
        UI(Sub()
               Sensors.ListBox1.SelectedIndex = 0
               Sensors.Button2.PerformClick()
           End Sub)
        Check(True, UI(Function() CStr(Sensors.ListBox1.Items(1)) = First And Sensors.ListBox1.SelectedIndex = 1), "moved down")
        ' Up, then down, then save. The net effect is a single move down, so the second number is
        ' stored first at 00AA.
        UI(Sub() Sensors.Button1.PerformClick())
        UI(Sub() Sensors.Button2.PerformClick())
        UI(Sub() Sensors.Button3.PerformClick())
        Check("28112233050000E228A1B2C304000001", Peek(&HAA, 16))
        Check(Nothing, Open_form("Form5"), "sensors open")
        ' Saving closes the window and turns Timer5 on.
        Check(True, UI(Function() Form.Timer5.Enabled), "Timer5 on")

        UI(Sub() Form.ToolStripButton4.PerformClick())
        Sensors = CType(Open_form("Form5"), AquaControl2007.Form5)
        UI(Sub() Sensors.Button4.PerformClick())
        Check(True, Requests().Contains("ZQ"), "ZQ sent")
        Check(2, UI(Function() Sensors.ListBox1.Items.Count))
    End Sub

    ' The desktop clock shows the time and the date; the same button hides it.
    Public Sub Clock_shows_and_hides()
        Start_program()
        UI(Sub() Form.ToolStripButton5.PerformClick())
        Dim Clock As Form = Open_form("Form6")
        Check(True, UI(Function() Clock.Visible), "clock shown")
        ' The date is filled in by the clock's own timer, so the check waits instead of reading it
        ' at once.
        Check_soon(Today.ToString("dd.MM.yyyy"), Function() Clock.Controls("Label2").Text, "date shown")
        Dim Shown As String = UI(Function() Clock.Controls("Label1").Text)
        ' The time must end in h:mm:ss and not be all zeros, so a label that was never set fails.
        Check(True, Shown Like "*#:##:##" And Shown <> "00:00:00", Shown)
        UI(Sub() Form.ToolStripButton5.PerformClick())
        Check(False, UI(Function() Clock.Visible), "clock shown")
    End Sub

    ' Tray: the form hides behind the icon and stays hidden until "Развернуть".
    Public Sub Tray_and_back()
        Start_program()
        UI(Sub() Form.Button18.PerformClick())
        ' The pauses give the tray switch time to take effect before visibility is read.
        Pause(1500)
        Check("True False", UI(Function() Form.NotifyIcon1.Visible & " " & Form.Visible))
        UI(Sub() Form.ToolStripMenuItem12.PerformClick())
        Pause(1500)
        Check("False True", UI(Function() Form.NotifyIcon1.Visible & " " & Form.Visible))
    End Sub

    ' Each menu item does what its toolbar button does.
    Public Sub Menu_items_do_what_their_buttons_do()
        Start_program()
        Check(4, UI(Function() Form.MenuStrip1.Items.Count))
        UI(Sub() Form.ToolStripMenuItem6.PerformClick())
        Check(True, Open_form("Form4") IsNot Nothing, "log")
        UI(Sub() Form.ToolStripMenuItem7.PerformClick())
        Check(True, Open_form("Form5") IsNot Nothing, "sensors")
        UI(Sub() Form.ToolStripMenuItem8.PerformClick())
        Dim Clock As Form = Open_form("Form6")
        Check(True, UI(Function() Clock.Visible), "clock")
        UI(Sub() Form.ToolStripMenuItem9.PerformClick())
        Check(True, Open_form("Form3") IsNot Nothing, "settings")
        Check("Aqua Control 2007|", Answering(Sub() Form.ToolStripMenuItem10.PerformClick(), DialogResult.OK), "about")
        Check("Aqua Control 2007|", Answering(Sub() Form.ToolStripButton7.PerformClick(), DialogResult.OK), "about")
        ' With no port open, both the save and the load item stop at the "Порт закрыт." box.
        Check("Порт закрыт.|", Answering(Sub() Form.ToolStripMenuItem14.PerformClick(), DialogResult.OK), "save")
        Check("Порт закрыт.|", Answering(Sub() Form.ToolStripMenuItem15.PerformClick(), DialogResult.OK), "load")
        UI(Sub() Form.ToolStripMenuItem4.PerformClick())
        Check(True, UI(Function() Form.NotifyIcon1.Visible), "tray")
        ' aqua.cfg is written with period 10 and no flags before exit.
        Write_cfg(10)
        ' Begin is used without EndInvoke because the form goes away. Program_ended then waits for
        ' the program's thread to finish.
        Begin(Sub() Form.ToolStripMenuItem2.PerformClick())
        Check(True, Program_ended(), "exit")
    End Sub

    ' The settings file holds six W frames of the memory 0000-02FF; loading it restores them.
    Public Sub Settings_file_saves_and_loads_the_memory()
        ' The bytes at 0010, 01FF and 02CC fall in 128-byte frames 0, 3 and 5 (0x1FF \ 0x80 = 3),
        ' so the first, a middle and the last frame are all covered.
        Start_device(Image(&H10, "AB", &H1FF, "CD", &H2CC, "12"))
        Start_program()
        Open_port()
        Dim Name As String = Path.Combine(Folder, "settings.txt")
        File.Delete(Name)
        UI(Sub() Form.SaveFileDialog1.FileName = Name)
        Answering(Sub() Form.ToolStripButton8.PerformClick(), DialogResult.OK)
        Dim Lines() As String = File.ReadAllLines(Name)
        Check(6, Lines.Length)
        For i As Integer = 0 To 5
            ' For i = 3 a line reads "W800180", then 256 hex digits of memory from 0180, then "Q".
            Check("W80" & Hex(i * &H80).PadLeft(4, "0"c) & Peek(i * &H80, &H80) & "Q", Lines(i))
        Next

        Poke(&H10, "00")
        Poke(&H1FF, "00")
        UI(Sub() Form.OpenFileDialog1.FileName = Name)
        Answering(Sub() Form.ToolStripButton9.PerformClick(), DialogResult.OK)
        Check("AB CD 12", Peek(&H10, 1) & " " & Peek(&H1FF, 1) & " " & Peek(&H2CC, 1))
        Poke(&H10, "00")
        Check(Send_again & Send_again, Retry_twice(Sub() Form.ToolStripButton9.PerformClick(), DialogResult.OK))
        Check("AB", Peek(&H10, 1))
    End Sub

End Module
