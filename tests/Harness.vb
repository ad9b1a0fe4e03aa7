' Runs each test in a process of its own (mono, under the ioctl shim), with the program started
' through its own entry point on an STA thread and the controller stand-in on COM1.
Module Harness

    Public Form As AquaControl2007.Aqua1
    Public Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Dim Ui_thread As Threading.Thread
    Dim Device_process As Process
    Dim Device_lines As New List(Of String)
    ' The question a failed send asks, as Retry_twice returns it.
    Public Const Send_again As String = "Ошибка при отправке данных. Повторить?|"

    Function Main(ByVal args() As String) As Integer
        If args.Length = 1 Then Return Run_one(args(0))
        Dim Failed As Integer = 0
        Dim Names As New List(Of String)
        For Each T As Type In GetType(Harness).Assembly.GetTypes()
            If T.Name.EndsWith("Tests") Then
                For Each M As Reflection.MethodInfo In T.GetMethods(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.DeclaredOnly)
                    If M.ReturnType Is GetType(Void) AndAlso M.GetParameters().Length = 0 Then Names.Add(T.Name & "." & M.Name)
                Next
            End If
        Next
        If args.Length = 2 Then Names.RemoveAll(Function(N) Not N.Contains(args(1)))
        For Each Name As String In Names
            Dim Info As New ProcessStartInfo("mono", "--debug """ & GetType(Harness).Assembly.Location & """ " & Name)
            Info.UseShellExecute = False
            Info.RedirectStandardOutput = True
            Info.RedirectStandardError = True
            Info.WorkingDirectory = Folder
            Info.EnvironmentVariables("LD_PRELOAD") = Path.Combine(Folder, "ptyshim.so")
            Dim Child As Process = Process.Start(Info)
            Dim Errors As Threading.Tasks.Task(Of String) = Child.StandardError.ReadToEndAsync()
            Dim Output As Threading.Tasks.Task(Of String) = Child.StandardOutput.ReadToEndAsync()
            If Not Child.WaitForExit(180000) Then Child.Kill()
            Child.WaitForExit()
            Kill_device()
            ' The child says PASSED itself: Mono's finalizers may still fail once it exits.
            If Output.Result.Contains("PASSED" & vbLf) Then
                Console.WriteLine("PASS " & Name)
            Else
                Console.WriteLine("FAIL " & Name & vbLf & Output.Result & Errors.Result)
                Failed += 1
            End If
        Next
        Console.WriteLine(Names.Count & " tests, " & Failed & " failed")
        Return If(Failed = 0, 0, 1)
    End Function

    Function Run_one(ByVal Name As String) As Integer
        Directory.SetCurrentDirectory(Folder)
        File.Delete(Path.Combine(Folder, "aqua.cfg"))
        Dim Parts() As String = Name.Split("."c)
        Try
            GetType(Harness).Assembly.GetType("AquaControl2007.Tests." & Parts(0)).GetMethod(Parts(1)).Invoke(Nothing, Nothing)
            Kill_device()
            Console.WriteLine("PASSED")
            Environment.Exit(0)
        Catch ex As Exception
            Console.WriteLine(Name & ": " & If(ex.InnerException, ex).ToString())
            Kill_device()
            Environment.Exit(1)
        End Try
        Return 1
    End Function

    ' ---- the controller stand-in ----

    ' Starts the stand-in on COM1 with the given memory image (hex text).
    Sub Start_device(ByVal Image As String)
        File.WriteAllText(Path.Combine(Folder, "device.hex"), Image)
        Dim Info As New ProcessStartInfo("mono", """" & Path.Combine(Folder, "Controller.exe") & """ device.hex COM1")
        Info.UseShellExecute = False
        Info.RedirectStandardOutput = True
        Info.WorkingDirectory = Folder
        Info.EnvironmentVariables.Remove("LD_PRELOAD")
        Device_process = Process.Start(Info)
        File.WriteAllText(Path.Combine(Folder, "device.pid"), CStr(Device_process.Id))
        Dim Ready As String = Device_process.StandardOutput.ReadLine()
        If Ready Is Nothing OrElse Not Ready.StartsWith("ready") Then Throw New Exception("stand-in did not start")
        Dim Reader As New Threading.Thread(Sub()
                                               Dim L As String = Device_process.StandardOutput.ReadLine()
                                               Do While L IsNot Nothing
                                                   SyncLock Device_lines
                                                       Device_lines.Add(L)
                                                   End SyncLock
                                                   L = Device_process.StandardOutput.ReadLine()
                                               Loop
                                           End Sub)
        Reader.IsBackground = True
        Reader.Start()
    End Sub

    ' Stops or continues the stand-in (kill -STOP / -CONT), as a controller that falls silent.
    Sub Signal_device(ByVal Signal As String)
        Process.Start("kill", "-" & Signal & " " & Device_process.Id).WaitForExit()
    End Sub

    Sub Kill_device()
        Dim Pid_file As String = Path.Combine(Folder, "device.pid")
        If Not File.Exists(Pid_file) Then Exit Sub
        Try
            Process.GetProcessById(CInt(File.ReadAllText(Pid_file))).Kill()
        Catch
        End Try
        File.Delete(Pid_file)
    End Sub

    ' The requests the stand-in has received so far.
    Function Requests() As List(Of String)
        SyncLock Device_lines
            Return New List(Of String)(Device_lines)
        End SyncLock
    End Function

    ' The stand-in's memory as its image file holds it (after an EQ).
    Function Device_image() As String
        Return File.ReadAllText(Path.Combine(Folder, "device.hex")).Replace(vbLf, "")
    End Function

    ' A memory image: 2 KiB of zeros with the given bytes (hex) at the given addresses.
    Function Image(ByVal ParamArray Parts() As Object) As String
        Dim Memory As New Text.StringBuilder(New String("0"c, 4096))
        For i As Integer = 0 To Parts.Length - 1 Step 2
            Memory.Remove(CInt(Parts(i)) * 2, CStr(Parts(i + 1)).Length)
            Memory.Insert(CInt(Parts(i)) * 2, CStr(Parts(i + 1)))
        Next
        Return Memory.ToString()
    End Function

    ' ---- the program ----

    ' Starts the program through its entry point and waits for its main form.
    Sub Start_program()
        Form = Nothing
        Dim Entry As Reflection.MethodInfo = GetType(AquaControl2007.Aqua1).Assembly.EntryPoint
        Ui_thread = New Threading.Thread(Sub() Entry.Invoke(Nothing, New Object() {New String() {}}))
        Ui_thread.SetApartmentState(Threading.ApartmentState.STA)
        Ui_thread.Start()
        For i As Integer = 1 To 600
            Threading.Thread.Sleep(100)
            Form = TryCast(Application.OpenForms("Aqua1"), AquaControl2007.Aqua1)
            If Form IsNot Nothing AndAlso Form.IsHandleCreated AndAlso Not Form.IsDisposed Then Exit For
            Form = Nothing
        Next
        If Form Is Nothing Then Throw New Exception("the main form did not open")
        UI(Sub()
           End Sub)
    End Sub

    ' Exits through Button6, answering its questions, and waits for the program to end.
    Function Exit_program(ByVal ParamArray Answers() As DialogResult) As String
        Dim Texts As String = ""
        Dim Result As IAsyncResult = Begin(Sub() Form.Button6.PerformClick())
        For Each Answer As DialogResult In Answers
            Texts = Texts & Next_message(Result, Answer) & "|"
        Next
        If Not Program_ended() Then Throw New Exception("the program did not end")
        Return Texts
    End Function

    ' True once the program has ended by itself.
    Function Program_ended() As Boolean
        If Not Ui_thread.Join(30000) Then Return False
        Form = Nothing
        Return True
    End Function

    ' Opens COM1 from the toolbar.
    Sub Open_port()
        UI(Sub() Form.ToolStripComboBox1.SelectedIndex = 0)
        Check(" COM1 Open", UI(Function() Form.StatusLabel2.Text))
    End Sub

    ' Writes bytes (hex) into the stand-in's memory through the program's open port.
    Sub Poke(ByVal Address As Integer, ByVal Data As String)
        UI(Sub()
               Form.SerialPort1.DiscardInBuffer()
               Form.SerialPort1.WriteLine("W" & Hex(Data.Length \ 2).PadLeft(2, "0"c) & Hex(Address).PadLeft(4, "0"c) & Data & "Q")
               Check("READY", Form.SerialPort1.ReadLine())
           End Sub)
    End Sub

    ' Reads bytes (hex) of the stand-in's memory through the program's open port.
    Function Peek(ByVal Address As Integer, ByVal Count As Integer) As String
        Return UI(Function()
                      Form.SerialPort1.DiscardInBuffer()
                      Form.SerialPort1.WriteLine("R" & Hex(Count).PadLeft(2, "0"c) & Hex(Address).PadLeft(4, "0"c) & "Q")
                      Return Form.SerialPort1.ReadLine()
                  End Function)
    End Function

    ' Writes aqua.cfg as the program does: twelve Boolean records, then the refresh period.
    Sub Write_cfg(ByVal Period As Decimal, ByVal ParamArray Flags() As Integer)
        FileOpen(9, Path.Combine(Folder, "aqua.cfg"), OpenMode.Random)
        For i As Integer = 1 To 12
            FilePut(9, Array.IndexOf(Flags, i) >= 0)
        Next
        FilePut(9, Period)
        FileClose(9)
    End Sub

    ' Reads aqua.cfg back: the twelve flags as "0"/"1" characters and the period.
    Function Read_cfg() As String
        Dim Flag As Boolean
        Dim Period As Decimal
        Dim Text As String = ""
        FileOpen(9, Path.Combine(Folder, "aqua.cfg"), OpenMode.Random)
        For i As Integer = 1 To 12
            FileGet(9, Flag)
            Text = Text & If(Flag, "1", "0")
        Next
        FileGet(9, Period)
        FileClose(9)
        Return Text & " " & Period
    End Function

    ' Runs an action on the program's thread once it is idle, failing on any message box.
    Sub UI(ByVal Action As Action)
        Dim Result As IAsyncResult = Begin(Action)
        Dim Box As String = Next_message(Result)
        If Box IsNot Nothing Then Throw New Exception("unexpected message: " & Box)
        Form.EndInvoke(Result)
    End Sub

    Function UI(Of T)(ByVal F As Func(Of T)) As T
        Dim Value As T
        UI(Sub() Value = F())
        Return Value
    End Function

    ' Starts an action on the program's thread, not inside one of its Wait pauses.
    Function Begin(ByVal Action As Action) As IAsyncResult
        Do
            Dim Idle As Boolean = CBool(Form.Invoke(Function() Not Form.Timer1.Enabled))
            If Idle Then Return Form.BeginInvoke(Action)
            Threading.Thread.Sleep(50)
        Loop
    End Function

    ' Runs an action that asks questions, answering each message box in turn; returns their texts.
    Function Answering(ByVal Action As Action, ByVal ParamArray Answers() As DialogResult) As String
        Dim Texts As String = ""
        Dim Result As IAsyncResult = Begin(Action)
        For Each Answer As DialogResult In Answers
            Dim Box As String = Next_message(Result, Answer)
            If Box Is Nothing Then Throw New Exception("no message box for " & Answer.ToString())
            Texts = Texts & Box & "|"
        Next
        Dim Extra As String = Next_message(Result)
        If Extra IsNot Nothing Then Throw New Exception("unexpected message: " & Extra)
        Form.EndInvoke(Result)
        Return Texts
    End Function

    ' Runs a job while the controller is silent, answering the boxes it opens first: its question
    ' comes, Yes asks again, and once the controller answers, Yes does the job. Returns the
    ' questions' texts.
    Function Retry_twice(ByVal Action As Action, ByVal ParamArray First() As DialogResult) As String
        Signal_device("STOP")
        Dim Result As IAsyncResult = Begin(Action)
        For Each Answer As DialogResult In First
            Next_message(Result, Answer)
        Next
        Dim Texts As String = Next_message(Result, DialogResult.Yes) & "|" & Next_message(Result, DialogResult.None) & "|"
        Signal_device("CONT")
        Pause(300)
        Next_message(Result, DialogResult.Yes)
        Check(Nothing, Next_message(Result), "third question")
        Form.EndInvoke(Result)
        Return Texts
    End Function

    ' Waits for the action to end or a message box to open; answers the box and returns its text.
    Function Next_message(ByVal Result As IAsyncResult, Optional ByVal Answer As DialogResult = DialogResult.Cancel) As String
        Dim Deadline As Date = Now.AddSeconds(60)
        Do Until Result.IsCompleted Or Now > Deadline
            Dim Text As String = CStr(Form.Invoke(Function() Close_message(Answer)))
            If Text IsNot Nothing Then Return Text
            Threading.Thread.Sleep(50)
        Loop
        If Not Result.IsCompleted Then Throw New Exception("the program did not finish")
        Return Nothing
    End Function

    ' Answers an open message box (its text is returned) or file dialog (its title is returned);
    ' DialogResult.None leaves the message box open.
    Function Close_message(ByVal Answer As DialogResult) As String
        For Each F As Form In Application.OpenForms
            If F.GetType().Name = "MessageBoxForm" AndAlso F.Visible AndAlso F.DialogResult = DialogResult.None Then
                Dim Field As Reflection.FieldInfo = F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If Answer <> DialogResult.None Then F.DialogResult = Answer
                Return CStr(Field.GetValue(F))
            End If
            If F.GetType().Name = "DialogForm" AndAlso F.Visible Then
                For Each B As Control In F.Controls
                    If TypeOf B Is Button AndAlso (B.Text = "Cancel") = (Answer = DialogResult.Cancel) AndAlso B.Text <> "Help" Then
                        CType(B, Button).PerformClick()
                        Return F.Text
                    End If
                Next
            End If
        Next
        Return Nothing
    End Function

    ' Clicks a control as the mouse does: its OnClick (a check box toggles itself first).
    Sub Click_on(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    ' Shows a tab as a click on its header does.
    Sub Show_tab(ByVal Index As Integer)
        Form.TabControl1.SelectedIndex = Index
        Click_on(Form.TabControl1)
    End Sub

    ' Pauses the test while the program runs on, e.g. for its timers.
    Sub Pause(ByVal Milliseconds As Integer)
        Threading.Thread.Sleep(Milliseconds)
    End Sub

    ' Checks a value that a timer of the program brings, waiting up to ten seconds for it.
    Sub Check_soon(ByVal Expected As Object, ByVal Actual As Func(Of Object), Optional ByVal What As String = "")
        Dim Deadline As Date = Now.AddSeconds(10)
        Do Until Object.Equals(Expected, UI(Actual)) Or Now > Deadline
            Pause(100)
        Loop
        Check(Expected, UI(Actual), What)
    End Sub

    Sub Check(ByVal Expected As Object, ByVal Actual As Object, Optional ByVal What As String = "")
        If Not Object.Equals(Expected, Actual) Then Throw New Exception(What & " expected <" & CStr(Expected) & "> but was <" & CStr(Actual) & ">")
    End Sub

End Module
