' Stand-in for the aquarium controller, a microcontroller on a serial port; it is not the device
' and not its firmware. It holds the controller's 2 KiB memory, loaded from a hex image file,
' and answers the program's requests on a pseudo-terminal linked under the name of a COM port:
'   R<cc><aaaa>Q        cc bytes of memory from address aaaa, as hex
'   W<cc><aaaa><data>Q  stores the bytes, READY
'   T<ddMMyy><HHmmss>Q  sets its clock, READY
'   DQ                  the live block at 02B0 (37 bytes)
'   MQ                  the 24-hour log at 0300 (slot byte and 24 records of 18 bytes), 5 lines
'   EQ                  writes the memory back to the image file, no answer
'   ZQ                  no answer
'   anything else       Unknown command
' Each request is printed on standard output. Usage: mono Controller.exe <image.hex> <COMn>
Public Module Controller

    Const O_RDWR As Integer = 2
    Const O_NOCTTY As Integer = &H100

    <DllImport("libc", SetLastError:=True)> Function posix_openpt(ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Function grantpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Function unlockpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Function ptsname(ByVal fd As Integer) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Function open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Function tcgetattr(ByVal fd As Integer, ByVal termios As Byte()) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Sub cfmakeraw(ByVal termios As Byte())
    End Sub
    <DllImport("libc", SetLastError:=True)> Function tcsetattr(ByVal fd As Integer, ByVal actions As Integer, ByVal termios As Byte()) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Function read(ByVal fd As Integer, ByVal buf As Byte(), ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Function write(ByVal fd As Integer, ByVal buf As Byte(), ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Function symlink(ByVal target As String, ByVal linkpath As String) As Integer
    End Function

    Dim Memory(2047) As Byte
    Dim Image_name As String
    Dim Clock As Date

    Sub Main(ByVal args() As String)
        Dim Master, n As Integer
        Dim Buffer(255) As Byte
        Dim Line As String = ""
        Dim Reply As String

        Image_name = args(0)
        Load_image()
        Master = Open_line(args(1))
        Console.WriteLine("ready")

        Do
            n = read(Master, Buffer, New IntPtr(Buffer.Length)).ToInt32()
            If n <= 0 Then
                Threading.Thread.Sleep(20)
                Continue Do
            End If
            For i As Integer = 0 To n - 1
                If Buffer(i) = 10 Then
                    Console.WriteLine(Line)
                    Reply = Answer(Line)
                    If Reply IsNot Nothing Then
                        Dim Data() As Byte = Text.Encoding.ASCII.GetBytes(Reply & vbLf)
                        write(Master, Data, New IntPtr(Data.Length))
                    End If
                    Line = ""
                ElseIf Buffer(i) <> 13 Then
                    Line = Line & ChrW(Buffer(i))
                End If
            Next
        Loop
    End Sub

    ' Opens a pseudo-terminal in raw mode, links its far end as Link and returns its near end.
    Function Open_line(ByVal Link As String) As Integer
        Dim Master, Slave As Integer
        Dim Termios(255) As Byte
        Master = posix_openpt(O_RDWR Or O_NOCTTY)
        If Master < 0 OrElse grantpt(Master) <> 0 OrElse unlockpt(Master) <> 0 Then
            Console.Error.WriteLine("no pseudo-terminal")
            Environment.Exit(1)
        End If
        Dim Slave_name As String = Marshal.PtrToStringAnsi(ptsname(Master))
        ' Holding the far end open keeps the line up while the program closes and reopens it.
        Slave = open(Slave_name, O_RDWR Or O_NOCTTY)
        tcgetattr(Slave, Termios)
        cfmakeraw(Termios)
        tcsetattr(Slave, 0, Termios)

        File.Delete(Link)
        If symlink(Slave_name, Link) <> 0 Then
            Console.Error.WriteLine("cannot link " & Link)
            Environment.Exit(1)
        End If
        Return Master
    End Function

    Function Answer(ByVal Line As String) As String
        Dim Count, Address, i As Integer
        Dim Data As String

        If Line.Length >= 8 And (Line.StartsWith("R") Or Line.StartsWith("W")) And Line.EndsWith("Q") Then
            Count = Val("&H" & Mid(Line, 2, 2))
            Address = Val("&H" & Mid(Line, 4, 4))
            If Address + Count <= Memory.Length Then
                If Line.StartsWith("R") And Line.Length = 8 Then Return Hex_of(Address, Count)
                If Line.StartsWith("W") Then
                    Data = Mid(Line, 8, Line.Length - 8)
                    For i = 0 To Math.Min(Count, Data.Length \ 2) - 1
                        Memory(Address + i) = CByte(Val("&H" & Mid(Data, i * 2 + 1, 2)) And 255)
                    Next
                    Return "READY"
                End If
            End If
        End If

        If Line.Length = 14 And Line.StartsWith("T") And Line.EndsWith("Q") Then
            If Date.TryParseExact(Mid(Line, 2, 12), "ddMMyyHHmmss", Nothing, Globalization.DateTimeStyles.None, Clock) Then
                Console.WriteLine("clock " & Clock.ToString("dd.MM.yyyy HH:mm:ss"))
                Return "READY"
            End If
        End If

        Select Case Line
            Case "DQ"
                Return Hex_of(&H2B0, 37)
            Case "MQ"
                Data = Hex_of(&H300, 1 + 24 * 18)
                Return Mid(Data, 1, 174) & vbLf & Mid(Data, 175, 174) & vbLf & Mid(Data, 349, 174) & vbLf & Mid(Data, 523, 174) & vbLf & Mid(Data, 697)
            Case "EQ"
                Save_image()
                Return Nothing
            Case "ZQ"
                Return Nothing
        End Select
        Return "Unknown command"
    End Function

    Function Hex_of(ByVal Address As Integer, ByVal Count As Integer) As String
        Dim Result As New Text.StringBuilder
        For i As Integer = Address To Address + Count - 1
            Result.Append(Memory(i).ToString("X2"))
        Next
        Return Result.ToString()
    End Function

    ' The image is hex text; white space is ignored and a short image leaves the rest zero.
    Sub Load_image()
        Dim Digits As String = ""
        For Each c As Char In File.ReadAllText(Image_name)
            If Uri.IsHexDigit(c) Then Digits = Digits & c
        Next
        For i As Integer = 0 To Math.Min(Memory.Length, Digits.Length \ 2) - 1
            Memory(i) = Convert.ToByte(Digits.Substring(i * 2, 2), 16)
        Next
    End Sub

    Sub Save_image()
        Dim Result As New Text.StringBuilder
        For i As Integer = 0 To Memory.Length - 1 Step 32
            Result.Append(Hex_of(i, 32)).Append(vbLf)
        Next
        File.WriteAllText(Image_name, Result.ToString())
        Console.WriteLine("saved " & Image_name)
    End Sub

End Module
