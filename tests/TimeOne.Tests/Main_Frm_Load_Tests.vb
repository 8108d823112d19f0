''' <summary>
''' Checks what Main_Frm shows from seeded files once loaded and after Pump lets its timers run:
''' grid and tree contents, and the ticker for a future, past or yearly date.
''' </summary>
Public Class Main_Frm_Load_Tests
    Inherits Data_Folder

    <Fact>
    Public Sub Saved_entries_reach_the_grid_and_tree()
        ' The first name holds a comma yet must reach grid and tree whole.
        Write("SD.txt", "Launch, day,12/20/2030,3:00:00 PM", "Landing,7/20/1969,8:17:00 PM")
        Write("MD.txt", "Birthday,March, 14,9:00:00 AM")

        Dim Form = Open_Main()

        Assert.Equal(2, Form.DataGridView1.RowCount)
        Assert.Equal("Launch, day", Form.DataGridView1.Item(0, 0).Value)
        Assert.Equal("7/20/1969", Form.DataGridView1.Item(1, 1).Value)
        Assert.Equal({"Launch, day", "Landing"}, Form.DateTreeView.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(N) N.Text))
        Assert.Equal("Birthday", Form.DateTreeView.Nodes(1).Nodes(0).Text)
    End Sub

    <Fact>
    Public Sub A_future_date_counts_down_with_its_totals()
        Dim Target As Date = Now.AddDays(3).AddHours(5)
        ' Three days and five hours ahead: after the Pump a moment has passed, so hours read 04
        ' and total hours 3*24+4 = 76.
        Write("SD.txt", "Trip," & Target.ToString("M/d/yyyy") & "," & Target.ToString("h:mm:ss tt"))

        Dim Form = Open_Main()
        Pump()

        Assert.Equal("Trip - time left", Form.Ticker_Lbl.Text)
        Assert.Equal("3", Form.Days_Lbl.Text)
        Assert.Equal("04", Form.Hours_Lbl.Text)
        Assert.Equal("76", Form.Total_Hours_Lbl.Text)

        ' Stopped, the totals stay clear.
        Form.Stop_Player()
        Pump()
        Assert.Equal("", Form.Total_Days_Lbl.Text)
        Assert.Equal("", Form.Days_Lbl.Text)
    End Sub

    <Fact>
    Public Sub A_past_date_counts_up_or_stops_without_continuous_tracking()
        Write("SD.txt", "Landing,7/20/1969,8:17:00 PM")

        Dim Form = Open_Main()
        Pump()
        Assert.Equal("Landing - time since", Form.Ticker_Lbl.Text)
        ' Days since is counted from the saved moment to now.
        Assert.Equal(CStr((Now - #7/20/1969 8:17:00 PM#).Days), Form.Days_Lbl.Text)

        ' With continuous tracking off, a past date stops the timer and clears the display.
        Form.Continous_Tr_Str = "False"
        Pump()
        Assert.False(Form.Timer1.Enabled)
        Assert.Equal("", Form.Days_Lbl.Text)
    End Sub

    <Fact>
    Public Sub A_yearly_event_counts_down_to_its_next_date()
        Write("Settings.txt", "True,False,False,0,O,True,1")
        Write("MD.txt", "Birthday,March, 14,9:00:00 AM")

        Dim Form = Open_Main()
        Pump()

        Dim Next_Date As Date = DateSerial(Now.Year, 3, 14).AddHours(9)
        ' Next occurrence: this year's March 14 at 9:00, or next year's once that has passed.
        If Next_Date <= Now Then Next_Date = Next_Date.AddYears(1)
        Assert.Equal("Birthday - time left", Form.Ticker_Lbl.Text)
        Assert.Equal(CStr((Next_Date - Now).Days), Form.Days_Lbl.Text)
    End Sub
End Class
