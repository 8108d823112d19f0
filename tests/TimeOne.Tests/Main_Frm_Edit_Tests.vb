''' <summary>
''' Drives Main_Frm's save, rename, update and delete commands and its tree, then checks SD.txt and
''' MD.txt in the temporary data folder against the grid and tree. Files are seeded with Write
''' before Open_Main so the form reads them as it shows; tree node 0 lists SD.txt and node 1 the
''' yearly MD.txt.
''' </summary>
Public Class Main_Frm_Edit_Tests
    Inherits Data_Folder

    <Fact>
    Public Sub Save_adds_a_date_to_the_file_and_tree()
        Dim Form = Open_Main()
        Form.MonthCalendar1.SetDate(#5/1/2031#)
        Form.DateTimePicker1.Value = #5/1/2031 6:30:00 AM#

        ' The save prompt opens modally inside PerformClick; Answer's timer finds it, types
        ' Holiday and clicks OK.
        Answer("Holiday", Sub() Form.SaveDate_Btm.PerformClick())

        ' CStr writes the expected date in the current culture's short form, so the check does not
        ' fix one format.
        Assert.StartsWith("Holiday," & CStr(#5/1/2031#) & ",", Read("SD.txt"))
        Assert.Equal("Holiday", Form.DateTreeView.Nodes(0).Nodes(0).Text)
        Assert.True(Form.Timer1.Enabled)
        Assert.True(Form.DeleteBtm.Enabled)
    End Sub

    <Fact>
    Public Sub Save_in_yearly_events_writes_month_and_day()
        ' With these settings the save goes to MD.txt and the yearly list in node 1.
        Write("Settings.txt", "True,False,False,0,O,True,1")
        Dim Form = Open_Main()
        Form.MonthCalendar1.SetDate(#3/14/2030#)

        Answer("Pi day", Sub() Form.SaveToolStripMenuItem1.PerformClick())

        ' Month and day are kept as "March, 14", a value holding its own comma.
        Assert.StartsWith("Pi day,March, 14,", Read("MD.txt"))
        Assert.Equal("Pi day", Form.DateTreeView.Nodes(1).Nodes(0).Text)
    End Sub

    <Fact>
    Public Sub Save_Current_saves_the_moment_now()
        Dim Form = Open_Main()
        Pump()

        Answer("Now", Sub() Form.Use_Curr_Btm.PerformClick())

        ' Split gives name, date and time; date and time are joined back and must fall within the
        ' last five seconds.
        Dim Saved = Read("SD.txt").Split(","c)
        Assert.Equal("Now", Saved(0))
        Assert.InRange(CDate(Saved(1) & " " & Saved(2)), Now.AddSeconds(-5), Now)
        Assert.False(Form.Use_Curr)
    End Sub

    <Fact>
    Public Sub An_empty_description_is_refused_and_nothing_saved()
        Dim Form = Open_Main()
        Dim Message As String = Nothing

        ' Nested Answer calls meet the description prompt and the message after an empty answer,
        ' filling "" and clicking OK in each; Message is the caption the inner call caught.
        Answer("", Sub() Message = Answer("", Sub() Form.SaveDate_Btm.PerformClick()))

        Assert.NotNull(Message)
        Assert.Equal(0, Form.DataGridView1.RowCount)
        Assert.False(IO.File.Exists(IO.Path.Combine(Data_Path, "SD.txt")))
    End Sub
    <Fact>
    Public Sub Rename_reaches_the_file()
        Write("SD.txt", "Trip,12/20/2030,3:00:00 PM", "Landing,7/20/1969,8:17:00 PM")
        Write("MD.txt", "Birthday,March, 14,9:00:00 AM")
        Dim Form = Open_Main()
        Form.DateTreeView.SelectedNode = Form.DateTreeView.Nodes(0).Nodes(1)

        ' Rename opens the grid cell for editing; setting its editing control and ending the edit
        ' commits the new name as typing would.
        Form.RenameDateToolStripMenuItem.PerformClick()
        Form.DataGridView1.EditingControl.Text = "Moon landing"
        Form.DataGridView1.EndEdit()
        Pump()

        Assert.Contains("Moon landing,7/20/1969,", Read("SD.txt"))
        Assert.Equal("Moon landing", Form.DateTreeView.Nodes(0).Nodes(1).Text)
        ' Refilling the tree after the rename is no choice of the other list.
        Assert.Equal({"Trip", "Moon landing"}, Form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(Row) CStr(Row.Cells(0).Value)))
        Assert.Equal(1, Form.DataGridView1.CurrentRow.Index)
        Assert.Equal(1, Form.DateTreeView.Nodes(1).Nodes.Count)

        ' Selecting node 1 must switch the grid to the yearly list.
        Form.DateTreeView.SelectedNode = Form.DateTreeView.Nodes(1)
        Assert.Equal("Birthday", Form.DataGridView1.CurrentRow.Cells(0).Value)
    End Sub

    <Fact>
    Public Sub Update_gives_the_entry_the_calendar_date()
        Write("SD.txt", "Trip,12/20/2030,3:00:00 PM")
        Dim Form = Open_Main()
        Form.MonthCalendar1.SetDate(#1/2/2032#)

        ' With one entry loaded, Update changes that row's date to the calendar's and keeps its
        ' name.
        Form.UpdateStripButton.PerformClick()

        Assert.StartsWith("Trip," & CStr(#1/2/2032#) & ",", Read("SD.txt"))
    End Sub

    <Fact>
    Public Sub Delete_removes_the_entry_from_the_file_and_tree()
        Write("SD.txt", "Trip,12/20/2030,3:00:00 PM", "Landing,7/20/1969,8:17:00 PM")
        Write("MD.txt", "Birthday,March, 14,9:00:00 AM")
        Dim Form = Open_Main()
        Form.DateTreeView.SelectedNode = Form.DateTreeView.Nodes(0).Nodes(1)

        Form.DeleteToolStripButton.PerformClick()

        Assert.Equal("Trip,12/20/2030,3:00:00 PM", Read("SD.txt").Trim())
        Assert.Equal(1, Form.DateTreeView.Nodes(0).Nodes.Count)
    End Sub

    <Fact>
    Public Sub Choosing_a_list_in_the_tree_shows_it()
        Write("SD.txt", "Trip,12/20/2030,3:00:00 PM")
        Write("MD.txt", "Birthday,March, 14,9:00:00 AM", "Pi day,March, 14,1:59:00 PM")
        Dim Form = Open_Main()

        Form.DateTreeView.SelectedNode = Form.DateTreeView.Nodes(1)
        Assert.Equal("Yearly Events", Form.Display_Lbl.Text)
        Assert.Equal("Birthday", Form.DataGridView1.CurrentRow.Cells(0).Value)

        Form.DateTreeView.SelectedNode = Form.DateTreeView.Nodes(1).Nodes(1)
        Assert.Equal("Pi day", Form.DataGridView1.CurrentRow.Cells(0).Value)

        Form.DateTreeView.SelectedNode = Form.DateTreeView.Nodes(0).Nodes(0)
        Assert.Equal(1, Form.DataGridView1.RowCount)
        Assert.Equal("Trip", Form.DataGridView1.CurrentRow.Cells(0).Value)
    End Sub
End Class
