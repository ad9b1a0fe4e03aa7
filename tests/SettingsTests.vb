' Program settings in aqua.cfg: Form3, the start that reads them and the exit that writes them.
Public Module SettingsTests

    Function Settings_form() As AquaControl2007.Form3
        Return UI(Function() CType(Application.OpenForms("Form3"), AquaControl2007.Form3))
    End Function

    ' Form3 saves "open the port at start", COM1 and "sync the clock at start"; the next start
    ' opens COM1 and sets the controller's clock by itself.
    Public Sub Saved_settings_open_the_port_at_the_next_start()
        Start_device(Image())
        Start_program()
        UI(Sub() Form.ToolStripButton3.PerformClick())
        Dim Settings As AquaControl2007.Form3 = Settings_form()
        Check(False, UI(Function() Settings.CheckBox2.Checked Or Settings.RadioButton1.Checked), "shown on a missing file")
        UI(Sub()
               Settings.CheckBox2.Checked = True
               Settings.RadioButton1.Checked = True
               Settings.CheckBox4.Checked = True
               Settings.Button1.PerformClick()
           End Sub)
        Check("011000000001 10", Read_cfg())
        Exit_program()

        Start_program()
        Check_soon(" COM1 Open", Function() Form.StatusLabel2.Text)
        Check("COM1", UI(Function() Form.ToolStripComboBox1.Text))
        Check(True, Requests().Exists(Function(L) L.StartsWith("clock ")), "clock set")
    End Sub

    ' With "start minimised to the tray" saved, the next start shows only the tray icon.
    Public Sub Tray_setting_starts_in_the_tray()
        Start_program()
        UI(Sub() Form.ToolStripMenuItem9.PerformClick())
        Dim Settings As AquaControl2007.Form3 = Settings_form()
        UI(Sub()
               Settings.CheckBox3.Checked = True
               Settings.Button1.PerformClick()
           End Sub)
        Exit_program()

        Start_program()
        Check(True, UI(Function() Form.NotifyIcon1.Visible), "tray icon")
        Check_soon(False, Function() Form.Visible, "form shown")
    End Sub

    ' Form3 shows what the file holds; Cancel closes it without writing.
    Public Sub Settings_form_shows_the_file_and_cancel_keeps_it()
        Write_cfg(7, 1, 5, 12)
        Start_program()
        UI(Sub() Form.ToolStripButton3.PerformClick())
        Dim Settings As AquaControl2007.Form3 = Settings_form()
        Check("True False True False True", UI(Function() Settings.CheckBox1.Checked & " " & Settings.CheckBox2.Checked & " " & Settings.RadioButton3.Checked & " " & Settings.CheckBox3.Checked & " " & Settings.CheckBox4.Checked))
        UI(Sub()
               Settings.CheckBox1.Checked = False
               Settings.RadioButton8.Checked = True
               Settings.Button2.PerformClick()
           End Sub)
        Check(Nothing, Settings_form(), "Form3 open")
        Check("100010000001 7", Read_cfg())
    End Sub

    ' Exit asks before saving to the controller's memory: Cancel stays, Yes sends EQ, and the
    ' refresh period is written to aqua.cfg and read back at the next start.
    Public Sub Exit_saves_to_the_controller_and_keeps_the_period()
        Write_cfg(10)
        Start_device(Image())
        Start_program()
        Open_port()
        Check("Сохранить изменения в энергонезависимой памяти микроконтроллера?|", Answering(Sub() Form.Button6.PerformClick(), DialogResult.Cancel))
        Check(True, UI(Function() Form.SerialPort1.IsOpen), "port open after Cancel")
        Poke(&H2CC, "81")
        UI(Sub() Form.NumericUpDown8.Value = 3)
        Exit_program(DialogResult.Yes)
        Check(True, Requests().Contains("EQ"), "EQ sent")
        Pause(500)
        Check("81", Mid(Device_image(), &H2CC * 2 + 1, 2), "memory saved")
        Check("000000000000 3", Read_cfg())

        Start_program()
        Check(3D, UI(Function() Form.NumericUpDown8.Value))
        Check(3000, UI(Function() Form.Timer5.Interval))
    End Sub

    ' Closing the window exits as Button6 does.
    Public Sub Closing_the_window_exits_like_the_exit_button()
        Write_cfg(4)
        Start_device(Image())
        Start_program()
        Open_port()
        Dim Result As IAsyncResult = Begin(Sub() Form.Close())
        Check("Сохранить изменения в энергонезависимой памяти микроконтроллера?", Next_message(Result, DialogResult.Yes))
        Check(True, Program_ended(), "ended")
        Check(True, Requests().Contains("EQ"), "EQ sent")
        Check("000000000000 4", Read_cfg())
    End Sub

    ' With flag 1 set, exit saves to the controller's memory without asking.
    Public Sub Exit_saves_without_asking_when_set()
        Write_cfg(10, 1)
        Start_device(Image())
        Start_program()
        Open_port()
        Exit_program()
        Check(True, Requests().Contains("EQ"), "EQ sent")
    End Sub

End Module
