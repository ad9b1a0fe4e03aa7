' The sensors page: live readings, load lines and the alarm.
Public Module SensorsTests

    ' The live block of DQ: battery, two skipped bytes, twelve words, the line byte, eight modes.
    Function Live(ByVal T1 As String, ByVal Lines As String, ByVal Modes As String) As String
        Return "E2040000" & T1 & "F800" & New String("0"c, 24) & "C102B20240013601" & Lines & Modes
    End Function

    ' Readings, line states, modes, PWM percentage and charging, refreshed by Timer5 at the
    ' period that aqua.cfg gives.
    Public Sub Sensors_page_shows_the_live_block()
        Write_cfg(2)
        Start_device(Image(&H2B0, Live("FD00", "05", "0001000000000000"), &H235, "01", &H29B, "80", &H2AD, "01"))
        Start_program()
        Open_port()
        Check("12,5 25,3 24,8 0 7,05 6,9 320 310", UI(Function() Form.TextBox18.Text & " " & Form.TextBox10.Text & " " & Form.TextBox11.Text & " " & Form.TextBox12.Text & " " & Form.TextBox22.Text & " " & Form.TextBox23.Text & " " & Form.TextBox24.Text & " " & Form.TextBox25.Text))
        Check("True False True False", UI(Function() Form.CheckBox16.Checked & " " & Form.CheckBox17.Checked & " " & Form.CheckBox18.Checked & " " & Form.CheckBox23.Checked))
        Check("Auto Manual Auto", UI(Function() Form.ComboBox1.Text & " " & Form.ComboBox3.Text & " " & Form.ComboBox4.Text))
        ' PWM 1 active: line 3 is not switched by hand, and its level shows in percent.
        Check("False False True", UI(Function() Form.CheckBox18.Enabled & " " & Form.ComboBox4.Enabled & " " & Form.CheckBox19.Enabled))
        Check("True True False  50%", UI(Function() Form.GroupBox6.Visible & " " & Form.TextBox19.Enabled & " " & Form.TextBox20.Enabled & " " & Form.TextBox19.Text))
        Check("True Зарядка", UI(Function() Form.Label170.Visible & " " & Form.Label170.Text))

        Poke(&H2B4, "1401")
        Dim Poked As Date = Now
        Check_soon("27,6", Function() Form.TextBox10.Text, "after Timer5")
        Check(True, Now < Poked.AddSeconds(4), "refreshed within the period")
    End Sub

    ' Line 3 by hand: the line byte goes to 02CC and the next DQ shows it back.
    Public Sub Line_switch_writes_the_line_byte()
        Start_device(Image())
        Start_program()
        Open_port()
        UI(Sub() Click_on(Form.CheckBox18))
        Check(True, Requests().Contains("W0102CC04Q"), "frame")
        Check("04", Peek(&H2CC, 1))
        UI(Sub() Click_on(Form.CheckBox16))
        Check("05", Peek(&H2CC, 1))
        Check("True True", UI(Function() Form.CheckBox16.Checked & " " & Form.CheckBox18.Checked))
        Check(Send_again & Send_again, Retry_twice(Sub() Click_on(Form.CheckBox17)))
        Check("07", Peek(&H2CC, 1))
    End Sub

    ' A checked reading outside its band raises the alarm; back inside, it clears.
    Public Sub Alarm_shows_a_reading_outside_its_band()
        Start_device(Image(&HF2, "F000", &H102, "0401", &H112, "01", &H1DA, "A802", &H1DE, "D002", &H1E2, "01", &H2B0, Live("1801", "00", "0000000000000000")))
        Start_program()
        Open_port()
        Check("True Авария: Т1", UI(Function() Form.ToolStripStatusLabel2.Visible & " " & Form.ToolStripStatusLabel2.Text))

        Poke(&H2B4, "FA00")
        UI(Sub() Click_on(Form.TabPage1))
        Check(False, UI(Function() Form.ToolStripStatusLabel2.Visible), "alarm at 25.0")

        Poke(&H2C4, "E803")
        UI(Sub() Click_on(Form.TabPage1))
        Check("True Авария: PH-1", UI(Function() Form.ToolStripStatusLabel2.Visible & " " & Form.ToolStripStatusLabel2.Text))

        ' In the tray, a rising alarm shows one balloon; one that goes on shows no more.
        UI(Sub() Form.Button18.PerformClick())
        Poke(&H2B4, "1801")
        UI(Sub() Click_on(Form.TabPage1))
        Check(Nothing, Balloon(), "balloon while the alarm goes on")
        Poke(&H2B4, "FA00")
        Poke(&H2C4, "C102")
        UI(Sub() Click_on(Form.TabPage1))
        Poke(&H2B4, "1801")
        UI(Sub() Click_on(Form.TabPage1))
        Check("Авария: Т1", Balloon(), "balloon")
    End Sub

    ' The text of the tray icon's balloon, which is then closed; Nothing when none shows.
    Function Balloon() As String
        Return UI(Function()
                      For Each F As Form In Application.OpenForms
                          If F.GetType().Name = "BalloonWindow" AndAlso F.Visible Then
                              F.Close()
                              Return F.Text
                          End If
                      Next
                      Return Nothing
                  End Function)
    End Function

End Module
