''' <summary>
''' Wait starts Aqua1.Timer1 with the pause and processes window messages until S_timer becomes
''' nonzero.
''' </summary>
Module Module2
    Public Directory_name As String
    Public S_timer As Byte
    Sub Wait(ByVal Pause_ms)
        S_timer = 0
        Aqua1.Timer1.Interval = Pause_ms
        Aqua1.Timer1.Enabled = True
        While S_timer = 0
            Application.DoEvents()
        End While
    End Sub
End Module
