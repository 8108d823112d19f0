''' <summary>
''' Shows the absolute time between two moments, each built from a date picker and a time picker. On
''' every timer tick the pickers are read again, the difference is taken without regard to order,
''' and days, hours, minutes and seconds are written to labels. The Show_Years flag, set on load and
''' whenever the checkbox changes, is the only state the calculation reads besides the pickers, and
''' it decides whether whole 365-day years are split off the day count.
''' </summary>
Public Class Two_Points_Frm

    Public D As String
    Public M As String
    Public H As String
    Public S As String
    Public M_S As String
    Public Seconds As String
    Public Minutes As String
    Public Hours As String
    Public Days As String
    Public CX As Long
    Public DateOne As Date
    Public DateTwo As Date
    Public DateThree As Date
    Public Diff_Seconds As Long
    Public Diff_Years As Long
    Public Years As Double
    Public Diff_Seconds_SD As Long
    Public Display_Index As Long
    Public Days_Secs As Long
    Public Hours_Secs As Long
    Public Minutes_Secs As Long
    Public Seconds_Secs As Long
    Public Show_Years As Boolean

    ''' <summary>
    ''' Labels are refreshed only here, so a picker change shows up at the next tick rather than at
    ''' once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call Calc_Datetime()
    End Sub

    Sub Calc_Datetime()
        ' Point1 is DateTimePicker1's date with DateTimePicker2's time, Point2 DateTimePicker3's date
        ' with DateTimePicker4's time.
        DateOne = DateTimePicker1.Value.Date + DateTimePicker2.Value.TimeOfDay
        DateTwo = DateTimePicker3.Value.Date + DateTimePicker4.Value.TimeOfDay

        Dim Span As TimeSpan = DateTwo - DateOne
        ' Negating makes the result independent of which point is earlier, so a Point1 that is 90
        ' minutes after Point2 still shows 0 days, 1 hour, 30 minutes.
        If Span.Ticks < 0 Then Span = Span.Negate()

        ' Span.Days holds whole days only; the leftover hours, minutes and seconds come from the
        ' span's own components below.
        Dim Days_Count As Long = Span.Days
        If Show_Years = True Then
            ' Years are fixed 365-day blocks with no leap days, so 400 days shows 1 year and 35
            ' days.
            Years_Lbl.Text = Days_Count \ 365
            Days_Count = Days_Count Mod 365
        End If

        Days_Lbl.Text = Days_Count
        Hours_Lbl.Text = Span.Hours
        Mins_Lbl.Text = Span.Minutes
        Secs_Lbl.Text = Span.Seconds
    End Sub

    Private Sub Two_Points_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each point spans two pickers: 1 and 3 show only the date and 2 and 4 only the time, so
        ' all four start from the current moment, to the whole second as the pickers show it.
        Dim Moment As Date = CDate(Now.ToString())
        DateTimePicker1.Value = Moment 'Load current time values
        DateTimePicker2.Value = Moment
        DateTimePicker3.Value = Moment
        DateTimePicker4.Value = Moment


        ' Same logic as the checkbox handler, so the flag and label visibility match the
        ' checkbox's starting state before the first tick.
        If Show_Years_Chk.Checked = True Then 'if cb unchecked then hide the year label
            Show_Years = True
            Years_Lbl.Visible = True
            Label1.Visible = True
        ElseIf Show_Years_Chk.Checked = False Then
            Show_Years = False
            Years_Lbl.Visible = False
            Label1.Visible = False
        End If

        Years = 0

    End Sub

    Private Sub Show_Years_Chk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Show_Years_Chk.CheckedChanged
        ' The new setting reaches the year and day labels at the next tick.
        If Show_Years_Chk.Checked = True Then 'if cb unchecked then hide the year label
            Show_Years = True
            Years_Lbl.Visible = True
            Label1.Visible = True
        ElseIf Show_Years_Chk.Checked = False Then
            Show_Years = False
            Years_Lbl.Visible = False
            Label1.Visible = False
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Me.Close()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub

    Private Sub DateTimePicker3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker3.ValueChanged

    End Sub
End Class
