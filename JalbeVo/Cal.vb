' Shows a calendar that opens on today's date and can jump forward by a chosen number of weeks.
' Loading titles the window with today's long date, sets Calendar1 to now and fills the Dates
' list. Picking a list entry moves Calendar1 to the matching offset from the current moment, so
' item order must match the handler's index cases.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class Cal
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Today's day, year and month as numbers, captured on load and used only to build the window
    ''' title.
    ''' </summary>
    Dim mi_day As Short
    Dim mi_year As Short
    Dim mi_month As Short
    Dim mi_previndex As Short
    Private Sub Command7_Click()
        Calendar1.SetDate(Now)
    End Sub
    Private Sub Dates_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Dates.SelectedIndexChanged
        ' Index 0 is today, and index k from 1 to 15 adds 7*(k+1) days: index 1 gives 14 days and
        ' index 15 gives 112.
        Select Case Dates.SelectedIndex
            Case 0
                Calendar1.SetDate(Now)
            Case 1
                ' Adding whole days to the OLE Automation value keeps the current time of day.
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 14))
            Case 2
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 21))
            Case 3
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 28))
            Case 4
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 35))
            Case 5
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 42))
            Case 6
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 49))
            Case 7
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 56))
            Case 8
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 63))
            Case 9
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 70))
            Case 10
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 77))
            Case 11
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 84))
            Case 12
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 91))
            Case 13
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 98))
            Case 14
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 105))
            Case 15
                Calendar1.SetDate(Date.FromOADate(Now.ToOADate + 112))
            ' Any other index, such as -1 when nothing is selected, leaves the calendar unchanged.
            Case Else
        End Select
    End Sub
    Private Sub Cal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        mi_day = CShort(VB6.Format(Now, "dd"))
        mi_year = CShort(VB6.Format(Now, "yyyy"))
        mi_month = CShort(VB6.Format(Now, "mm"))
        ' The parts are joined as month/day/year and parsed with the invariant culture, so any
        ' regional setting reads that order the same way.
        Text = "Today is " & VB6.Format(Date.Parse(mi_month & "/" & mi_day & "/" & mi_year, System.Globalization.CultureInfo.InvariantCulture), "dddddd")
        Calendar1.SetDate(Now)
        ' Item positions become the handler's indices, and there is no one-week entry, so the
        ' second item is two weeks.
        Dates.Items.Add("Today")
        Dates.Items.Add("Plus 2 weeks")
        Dates.Items.Add("Plus 3 weeks")
        Dates.Items.Add("Plus 4 weeks")
        Dates.Items.Add("Plus 5 weeks")
        Dates.Items.Add("Plus 6 weeks")
        Dates.Items.Add("Plus 7 weeks")
        Dates.Items.Add("Plus 8 weeks")
        Dates.Items.Add("Plus 9 weeks")
        Dates.Items.Add("Plus 10 weeks")
        Dates.Items.Add("Plus 11 weeks")
        Dates.Items.Add("Plus 12 weeks")
        Dates.Items.Add("Plus 13 weeks")
        Dates.Items.Add("Plus 14 weeks")
        Dates.Items.Add("Plus 15 weeks")
        Dates.Items.Add("Plus 16 weeks")
    End Sub
End Class
