''' <summary>
''' Opens Cal from the launcher and checks that the title shows today's long date and that choosing
''' an entry in Dates moves the calendar's selection.
''' </summary>
Public Class CalendarTests
    <Fact>
    Public Sub TheTitleIsTodayAndTheListMovesTheCalendarOn()
        Dim calendar As JalbeVo.Cal = DirectCast(Open(Launcher().Calendar, "Cal"), JalbeVo.Cal)

        Assert.Equal("Today is " & Today.ToString("dddd, MMMM d, yyyy"), calendar.Text)
        Assert.Equal(Today, calendar.Calendar1.SelectionStart.Date)
        calendar.Dates.SelectedIndex = 1
        Assert.Equal(Today.AddDays(14), calendar.Calendar1.SelectionStart.Date)
        calendar.Dates.SelectedIndex = 15
        ' Both points fit index n giving n + 1 weeks ahead: 1 gives 14 days and 15 gives 112.
        Assert.Equal(Today.AddDays(112), calendar.Calendar1.SelectionStart.Date)
    End Sub
End Class
