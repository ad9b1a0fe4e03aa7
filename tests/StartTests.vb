' The start, the port and the controller's clock.
Public Module StartTests

    ' The start-up form loads, and choosing COM1 with the stand-in attached opens the port.
    Public Sub Port_opens_from_the_toolbar()
        Start_device(Image())
        Start_program()
        Check("Aqua Control 2007", UI(Function() Form.Text))
        UI(Sub() Form.ToolStripComboBox1.SelectedIndex = 0)
        Check(" COM1 Open", UI(Function() Form.StatusLabel2.Text))
        Check("PQ", Requests()(0))
        Check(True, UI(Function() Form.Button2.Enabled), "time sync enabled")
    End Sub

    ' A port with nothing behind it cannot open; a device of another kind (here one that echoes)
    ' and a controller that stays silent close it again.
    Public Sub Port_closes_without_an_answering_controller()
        Start_device(Image())
        Start_program()
        Check("Невозможно открыть порт COM2|", Answering(Sub() Form.ToolStripComboBox1.SelectedIndex = 1, DialogResult.OK))
        Check(" COM-port CLOSE", UI(Function() Form.StatusLabel2.Text))

        Dim Other As Integer = Controller.Controller.Open_line("COM3")
        Dim Echo As New Threading.Thread(Sub()
                                             Dim Buffer(255) As Byte
                                             Do
                                                 Dim n As Integer = Controller.Controller.read(Other, Buffer, New IntPtr(Buffer.Length)).ToInt32()
                                                 If n > 0 Then Controller.Controller.write(Other, Buffer, New IntPtr(n)) Else Pause(20)
                                             Loop
                                         End Sub)
        Echo.IsBackground = True
        Echo.Start()
        Check("Микроконтроллер не ответил|", Answering(Sub() Form.ToolStripComboBox1.SelectedIndex = 2, DialogResult.OK))
        Check(False, UI(Function() Form.SerialPort1.IsOpen), "port open")

        Signal_device("STOP")
        Check("Микроконтроллер не ответил.|", Answering(Sub() Form.ToolStripComboBox1.SelectedIndex = 0, DialogResult.OK))
        Check(False, UI(Function() Form.SerialPort1.IsOpen), "port open")
        Check(" COM-port CLOSE", UI(Function() Form.StatusLabel2.Text))
        Check(False, UI(Function() Form.Button2.Enabled), "time sync enabled")
    End Sub

    ' Button2 sends T, then day, month and two-digit year, then hours, minutes and seconds.
    Public Sub Clock_sync_sends_the_date_then_the_time()
        Start_device(Image())
        Start_program()
        Open_port()
        Dim Before As Date = Now
        UI(Sub() Form.Button2.PerformClick())
        Check("Time Ok", UI(Function() Form.StatusLabel1.Text))
        Dim Frame As String = Requests().Find(Function(L) L.StartsWith("T"))
        Dim Sent As Date = Date.ParseExact(Mid(Frame, 2, 12), "ddMMyyHHmmss", Nothing)
        Check(True, Sent >= Before.AddSeconds(-1) And Sent <= Now.AddSeconds(1), "time sent " & Frame)
        Check(True, Requests().Contains("clock " & Sent.ToString("dd.MM.yyyy HH:mm:ss")), "clock set")
        Check(Send_again & Send_again, Retry_twice(Sub() Form.Button2.PerformClick()))
        Check("Time Ok", UI(Function() Form.StatusLabel1.Text))
    End Sub

    ' Each job that needs the controller says "Порт закрыт." while the port is closed.
    Public Sub Jobs_say_the_port_is_closed()
        Start_program()
        For Each Job As KeyValuePair(Of Integer, Button) In New Dictionary(Of Integer, Button) From {
                {3, Form.Button15}, {4, Form.Button13}, {5, Form.Button17}, {7, Form.Button1}}
            UI(Sub() Show_tab(Job.Key))
            Check("Порт закрыт.|", Answering(Sub() Job.Value.PerformClick(), DialogResult.OK), Job.Value.Name)
        Next
        Check("Порт закрыт.|", Answering(Sub() Form.Button7.PerformClick(), DialogResult.OK), "Button7")
        UI(Sub() Show_tab(0))
        Check("Порт закрыт.|", Answering(Sub() Click_on(Form.CheckBox16), DialogResult.OK), "line switch")
        Check("Порт закрыт.|", Answering(Sub() Form.ToolStripButton8.PerformClick(), DialogResult.OK), "save file")
        Check("Порт закрыт.|", Answering(Sub() Form.ToolStripButton9.PerformClick(), DialogResult.OK), "load file")
    End Sub

End Module
