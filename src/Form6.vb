''' <summary>
''' On each Timer1 tick, shows characters 12 to 19 of the current date-time text. A counter
''' alternates the second label: three ticks show the date, then three show the weekday name.
''' </summary>
Public Class Form6
    Dim i As Byte
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = Mid(Now, 12, 8)
        i = i + 1
        If i > 3 Then Label2.Text = WeekdayName(Weekday(Today, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday) Else Label2.Text = Today()
        If i > 5 Then i = 0
    End Sub
End Class
