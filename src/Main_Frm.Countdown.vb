' Counts down to saved dates and yearly events. A grid of entries, mirrored as child nodes in a
' tree, is edited through the calendar and time pickers, and the selected entry's remaining or
' elapsed time is shown in a bank of labels. Timer1 drives the display: each tick picks
' Calc_Datetime or Calc_Eventtime by Dates_Type, and both work out a target moment and pass it to
' Show_Span, which fills the labels and stores the target in DateOne for the running totals that
' Timer2 refreshes through Calc_Datetime_SD. Player_Status switches between running and paused,
' Timer4 types out the Display_Str caption and Timer5 blinks it. Full-screen and compact view
' rearrange the panels and restore them from the measurements Orginal_Mode_Measures takes on load,
' so those must be captured before any layout change.
Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the display to idle. Player_Status "Start" means nothing is running, so the next
    ''' Start_Cmd_Click starts Timer1. Display_Str is emptied further down before Timer4 can tick,
    ''' so Timer4's first tick finds index 0 equal to length 0, shows an empty caption and turns
    ''' itself off.
    ''' </summary>
    Sub Stop_Player()
        Player_Status = "Start"
        Start_Cmd.Image = My.Resources.Aqua_Play
        Start_Cmd_2.Image = My.Resources.Aqua_Play
        Stop_Cmd.Enabled = False
        Stop_Cmd_2.Enabled = False
        Timer1.Enabled = False
        Display_Index = 0
        Timer4.Enabled = True
        Timer5.Enabled = False
        Years_lbl.Text = ""
        Days_Lbl.Text = ""
        Hours_Lbl.Text = ""
        Mins_Lbl.Text = ""
        Secs_Lbl.Text = ""
        MilSecs_Lbl.Text = ""
        Ticker_Lbl.Text = ""
        ' Idle colours, undoing the black panel and deep pink labels that Show_Span sets on each
        ' Timer1 tick.
        Panel1.BackColor = Color.Silver
        Years_lbl.BackColor = Color.LavenderBlush
        Days_Lbl.BackColor = Color.LavenderBlush
        Hours_Lbl.BackColor = Color.LavenderBlush
        Mins_Lbl.BackColor = Color.LavenderBlush
        Secs_Lbl.BackColor = Color.LavenderBlush
        MilSecs_Lbl.BackColor = Color.LavenderBlush
        Label3.BackColor = Color.LavenderBlush
        Display_Str = ""
        ' Calc_Datetime_SD returns early while Timer1 is off, so these totals stay blank until the
        ' player runs again.
        Total_Years_Lbl.Text = ""
        Total_Days_Lbl.Text = ""
        Total_Hours_Lbl.Text = ""
        Total_Mins_Lbl.Text = ""
        Total_Secs_Lbl.Text = ""
    End Sub
    ''' <summary>
    ''' Resets the display the same way Stop_Player does, but leaves Player_Status, the buttons, the
    ''' totals and Display_Str alone, so Timer4 types the current Display_Str again from its first
    ''' character.
    ''' </summary>
    Sub Nothing_Selected()
        Timer1.Enabled = False
        Display_Index = 0
        Timer4.Enabled = True
        Timer5.Enabled = False
        Years_lbl.Text = ""
        Days_Lbl.Text = ""
        Hours_Lbl.Text = ""
        Mins_Lbl.Text = ""
        Secs_Lbl.Text = ""
        MilSecs_Lbl.Text = ""
        Ticker_Lbl.Text = ""
        Panel1.BackColor = Color.Silver
        Years_lbl.BackColor = Color.LavenderBlush
        Days_Lbl.BackColor = Color.LavenderBlush
        Hours_Lbl.BackColor = Color.LavenderBlush
        Mins_Lbl.BackColor = Color.LavenderBlush
        Secs_Lbl.BackColor = Color.LavenderBlush
        MilSecs_Lbl.BackColor = Color.LavenderBlush
        Label3.BackColor = Color.LavenderBlush
    End Sub

    ''' <summary>
    ''' Each click opens an empty MDI child numbered from m_ChildFormNumber, giving titles Window 1,
    ''' Window 2 and so on; nothing in this class lowers the counter when a child closes.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripMenuItem.Click, NewWindowToolStripMenuItem.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New System.Windows.Forms.Form
        ' Set the Parent Form of the Child window.
        ChildForm.MdiParent = Me
        ' Increment the counter.
        m_ChildFormNumber += 1
        ' Display the new form.
        ChildForm.Text = "Window " & m_ChildFormNumber
        ChildForm.Show()

    End Sub

    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        ' The dialog opens in the user's Documents folder and lists text files first.
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Filter strings come in description|pattern pairs, and the first pair is the one selected
        ' when the dialog opens.
        OpenFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If (OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            Dim FileName As String = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SaveFileDialog As New SaveFileDialog
        ' Uses the same starting folder and filter as OpenFile.
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If (SaveFileDialog.ShowDialog(Me)) = Windows.Forms.DialogResult.OK Then
            Dim File_name As String = SaveFileDialog.FileName
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close raises FormClosing, so this exit path also saves settings through
        ' Main_Frm_FormClosing.
        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CascadeToolStripMenuItem.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileVerticalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ' MdiChildren returns an array, so closing children during the loop does not disturb
            ' the iteration.
            ChildForm.Close()
        Next
    End Sub


    Private Sub Main_Frm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Runs on every way the form closes, including the Exit menu item.
        Save_Settings()

    End Sub

    Private Sub Main_Frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape acts only in full screen. With Zoom_Str "In" it goes to Zoom_Btm_Click; otherwise
        ' Full_Scr_Cmd_Click takes its "True" branch and restores the windowed layout.
        If e.KeyCode = Keys.Escape Then
            If Full_Screen_Str = "True" Then
                If Zoom_Str = "In" Then
                    Zoom_Btm_Click(Zoom_Btm, AcceptButton)
                Else
                    Full_Scr_Cmd_Click(Full_Scr_Cmd, AcceptButton)

                End If
            Else

            End If
        Else

        End If
    End Sub

    Private Sub Main_Frm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    Private Sub Main_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Must run first: it records the designer layout that Full_Scr_Cmd_Click and
        ' View_Mode_Cmd_Click restore from.
        Call Orginal_Mode_Measures()


        From_TreeView = False
        From_Grid = False
        From_Start = True


        ' These run before the row count is checked, so the branch below works on whatever the
        ' grid holds after them.
        Search_Settings()
        Search_Date()

        M_S = 0
        ' With an empty grid there is nothing to step through, stop or edit. From_Calendar makes
        ' Calc_Datetime track the calendar selection instead of a row.
        If DataGridView1.RowCount <= 0 Then


            Next_Cmd.Enabled = False
            Next_Cmd_2.Enabled = False

            Previous_Cmd.Enabled = False
            Previous_Cmd_2.Enabled = False

            Stop_Cmd.Enabled = False
            Stop_Cmd_2.Enabled = False

            From_Calendar = True

            Stop_Player()

            Rename_Btm.Enabled = False
            UpdateBtm.Enabled = False
            DeleteBtm.Enabled = False
            DeleteToolStripButton.Enabled = False
            UpdateStripButton.Enabled = False
            DeleteToolStripMenuItem.Enabled = False
            UpdateToolStripMenuItem.Enabled = False

        Else

            ' Row 0 is the first row, so there is nothing before it: only Next is enabled.
            If Row_no = 0 Then
                Next_Cmd.Enabled = True
                Next_Cmd_2.Enabled = True

                Previous_Cmd.Enabled = False
                Previous_Cmd_2.Enabled = False

            End If

            From_Calendar = False

            ' Timer1 runs from the start, so the first Start click pauses.
            Player_Status = "Pause"
            Start_Cmd.Image = My.Resources.Aqua_Pause
            Start_Cmd_2.Image = My.Resources.Aqua_Pause

            DataGridView1.Focus()
            Rename_Btm.Enabled = True
            UpdateBtm.Enabled = True
            DeleteBtm.Enabled = True
            DeleteToolStripButton.Enabled = True
            UpdateStripButton.Enabled = True
            DeleteToolStripMenuItem.Enabled = True
            UpdateToolStripMenuItem.Enabled = True
        End If

        ' Display_Index 0 makes Timer4 type the caption from its start. Full_Screen_Str "False"
        ' means the first Full_Scr_Cmd_Click enters full screen.
        Display_Index = 0
        Full_Screen_Str = "False"


        Show_Years_Str = "False"
        DateTreeView.ExpandAll()

    End Sub


    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' View_Mode_Cmd_Click resets Timer3_counter to 0. Ticks one to three raise it to 3, and
        ' the fourth hides the view-mode and full-screen buttons and stops the timer.
        If Timer3_counter = 3 Then

            View_Mode_Cmd.Visible = False
            Full_Scr_Cmd.Visible = False
            View_Mode_Cmd_2.Visible = False
            Full_Scr_Cmd_2.Visible = False
            Timer3.Enabled = False
        Else
            Timer3_counter = Timer3_counter + 1

        End If
    End Sub


    Private Sub Full_Scr_Cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Full_Scr_Cmd.Click
        ' Any error jumps to 100, which shows its text. The layout stays as far as it had got, and
        ' Full_Screen_Str keeps its old value.
        On Error GoTo 100


        If Full_Screen_Str = "False" Then

            ' View_Mode_Status "O" sends the next View_Mode_Cmd_Click into compact view. Zoom_Str
            ' "Out" makes Escape route back here.
            View_Mode_Status = "O"
            Zoom_Str = "Out"
            StatusStrip.Visible = False
            ToolStrip.Visible = False

            MenuStrip.Visible = False
            Panel2.Visible = False
            Panel4.Visible = False
            Panel7.Visible = False
            Panel10.Visible = False

            Me.FormBorderStyle = FormBorderStyle.None
            Me.WindowState = FormWindowState.Maximized
            Me.TopMost = True

            Panel11.BackColor = Color.WhiteSmoke

            ' Places Zoom_Btm 75 pixels in from the bottom-right corner: on a 1920 by 1080
            ' maximised form, Left is 1845 and Top is 1005.
            Zoom_Btm.Top = Me.Height - 100 + 25
            Zoom_Btm.Left = Me.Width - 100 + 25


            ' Panel3 is sized to hold Panel1 with Panel9 stacked under it, then centred. For
            ' example, a form 1920 wide and a panel 600 wide give Left 660; the Double results of
            ' / are converted to Integer.
            Panel3.Height = Panel1.Height + Panel9.Height
            Panel3.Width = Panel1.Width

            Panel3.Left = (Me.Width / 2) - (Panel3.Width / 2)
            Panel3.Top = (Me.Height / 2) - (Panel3.Height / 2)


            ' Panel1 takes Panel3's top-left corner and Panel9 sits directly below it.
            Panel1.Top = 0
            Panel1.Left = 0

            Panel9.Visible = True
            Panel9.Top = Panel1.Height
            Panel9.Left = Panel1.Left

            Panel11.Focus()

            ' Set last, so an error partway through leaves "False" and the next click tries
            ' entering again.
            Full_Screen_Str = "True"


        ElseIf Full_Screen_Str = "True" Then


            ' The restore branch puts back every position and size Orginal_Mode_Measures captured.
            Full_Screen = False
            ToolStrip.Visible = True

            MenuStrip.Visible = True
            Panel2.Visible = True
            Panel4.Visible = True
            Panel7.Visible = True
            Panel9.Visible = False
            Panel10.Visible = True

            Me.FormBorderStyle = FormBorderStyle.FixedSingle
            Me.WindowState = FormWindowState.Normal
            Me.TopMost = False
            Panel4.BackColor = Color.Lavender
            Panel11.BackColor = Color.Lavender


            Panel1.Top = Panel1_Int_top
            Panel1.Left = Panel1_Int_Left

            Panel3.Height = Panel3_Int_Height
            Panel3.Width = Panel3_Int_Width

            Panel3.Top = Panel3_Int_top
            Panel3.Left = Panel3_Int_Left

            Panel9.Visible = False
            Panel9.Top = Panel9_Int_top
            Panel9.Left = Panel9_Int_Left

            Me.Width = Me_Int_Width
            Me.Height = Me_Int_Height
            Me.Left = Me_Int_Left
            Me.Top = Me_Int_Top

            ' Timer7 would otherwise shrink Panel1 again after the restored layout is in place;
            ' Timer8 and Timer9 are stopped here as well.
            Timer7.Enabled = False
            Timer8.Enabled = False
            Timer9.Enabled = False

            Zoom_Btm.Visible = False
            Full_Screen_Str = "False"

        End If

        ' Keeps the normal path out of the error handler below.
        Exit Sub
100:

        MsgBox(Err.Description)

200:
    End Sub

    ''' <summary>
    ''' Toggles the player. Player_Status "Start" means stopped and "Pause" means running, named
    ''' after the action the button offers next.
    ''' </summary>
    Private Sub Start_Cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start_Cmd.Click


        ' Enabled in both branches, since running and paused both leave something to stop.
        Stop_Cmd.Enabled = True
        Stop_Cmd_2.Enabled = True

        If Player_Status = "Start" Then

            Start_Cmd.Image = My.Resources.Aqua_Pause
            Start_Cmd_2.Image = My.Resources.Aqua_Pause
            Player_Status = "Pause"
            ' Running: Timer1 writes Ticker_Lbl on each tick, so Timer4 and Timer5 are stopped to
            ' keep them from writing to it as well.
            Timer1.Enabled = True
            Timer5.Enabled = False
            Timer4.Enabled = False
            Ticker_Lbl.Text = ""


        ElseIf Player_Status = "Pause" Then


            Start_Cmd.Image = My.Resources.Aqua_Play
            Start_Cmd_2.Image = My.Resources.Aqua_Play
            Player_Status = "Start"

            Timer1.Enabled = False

            ' Paused: the last caption written by Show_Span is kept in Display_Str. Clearing
            ' Ticker_Lbl means Timer5's first tick shows that caption, and later ticks blink it.
            Display_Str = Ticker_Lbl.Text
            Timer5.Enabled = True
            Timer4.Enabled = False

            Ticker_Lbl.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Compact view shrinks the window to Panel1's size plus the menu strip height, with Panel9
    ''' under Panel1, and shows the ticker text as the window title.
    ''' </summary>
    Private Sub View_Mode_Cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles View_Mode_Cmd.Click

        ' Errors go to 100 and show their text, as in Full_Scr_Cmd_Click.
        On Error GoTo 100


        If View_Mode_Status = "O" Then


            Full_Screen_Str = "False"
            StatusStrip.Visible = False
            ToolStrip.Visible = False

            Me.FormBorderStyle = FormBorderStyle.FixedSingle
            Me.WindowState = FormWindowState.Normal
            MenuStrip.Visible = False
            Panel2.Visible = False
            Panel4.Visible = False
            Panel7.Visible = False
            Panel10.Visible = False

            ' Uses the Panel1 height captured at load rather than the current one.
            Panel3.Height = Panel1_Int_Height + Panel9.Height
            Panel3.Width = Panel1.Width

            Panel1.Top = 0
            Panel1.Left = 0
            Panel3.Top = -1
            Panel3.Left = -1

            Panel9.Visible = True

            Panel9.Top = Panel1_Int_Height
            Panel9.Left = 0


            Me.Width = Panel1.Width
            Me.Height = Panel1.Height + MenuStrip.Height

            View_Mode = True
            ' Both this handler and the Tick run on the UI thread, so resetting the counter after
            ' enabling the timer still happens before the first tick.
            Timer3.Enabled = True
            Timer3_counter = 0

            ' "C" sends the next click to the restore branch, and tells Timer5 to copy the
            ' blinking caption into the title bar.
            View_Mode_Status = "C"
            Me.Text = Ticker_Lbl.Text

            ' Topmost_Str "True" or "False" sets TopMost; any other value leaves it unchanged.
            If Topmost_Str = "True" Then
                Me.TopMost = True
            Else
                If Topmost_Str = "False" Then
                    Me.TopMost = False
                End If


            End If



        ElseIf View_Mode_Status = "C" Then


            ' Restores the layout captured at load, clears TopMost and resets the title.
            ToolStrip.Visible = True

            MenuStrip.Visible = True
            Panel2.Visible = True
            Panel4.Visible = True
            Panel7.Visible = True
            Panel10.Visible = True


            Panel1.Top = Panel1_Int_top
            Panel1.Left = Panel1_Int_Left

            Panel3.Height = Panel3_Int_Height
            Panel3.Width = Panel3_Int_Width

            Panel3.Top = Panel3_Int_top
            Panel3.Left = Panel3_Int_Left

            Panel9.Visible = False
            Panel9.Top = Panel9_Int_top
            Panel9.Left = Panel9_Int_Left

            Me.Width = Me_Int_Width
            Me.Height = Me_Int_Height
            Me.Left = Me_Int_Left
            Me.Top = Me_Int_Top

            View_Mode = False
            View_Mode_Status = "O"
            Me.TopMost = False
            Me.Text = "TimeOne"

            Timer8.Enabled = False


        End If

        Exit Sub


100:
        MsgBox(Err.Description)

200:
    End Sub


    ''' <summary>
    ''' Snapshots the designer layout used by both restore branches. Calling it again while in full
    ''' screen or compact view would store the altered layout, so it belongs before any mode change,
    ''' as in Main_Frm_Load.
    ''' </summary>
    Sub Orginal_Mode_Measures()

        Panel1_Int_top = Panel1.Top
        Panel1_Int_Left = Panel1.Left
        Panel1_Int_Width = Panel1.Width
        Panel1_Int_Height = Panel1.Height

        Panel11_Int_top = Panel11.Top
        Panel11_Int_Left = Panel11.Left
        Panel11_Int_Width = Panel11.Width
        Panel11_Int_Height = Panel11.Height

        Panel3_Int_top = Panel3.Top
        Panel3_Int_Left = Panel3.Left
        Panel3_Int_Width = Panel3.Width
        Panel3_Int_Height = Panel3.Height

        Panel9_Int_top = Panel9.Top
        Panel9_Int_Left = Panel9.Left

        Me_Int_Width = Me.Width
        Me_Int_Height = Me.Height
        Me_Int_Left = Me.Left
        Me_Int_Top = Me.Top

    End Sub

    Private Sub SaveDate_Btm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveDate_Btm.Click

        ' The calendar's date with DateTimePicker1's time, or with Use_Curr the moment now that
        ' Timer2 keeps in DateTimePicker3 and DateTimePicker2.
        Dim Day As Date = MonthCalendar1.SelectionRange.Start
        Dim Time_Picker As DateTimePicker = DateTimePicker1
        If Use_Curr = True Then
            Day = DateTimePicker3.Value.Date
            Time_Picker = DateTimePicker2
        End If

        ' Cancel also makes InputBox return an empty string, so a cancelled prompt adds nothing.
        Date_String = InputBox("Description:", "TimeOne")
        If Date_String = "" Then
            MsgBox("Please enter a description for this date!")
            Exit Sub
        End If

        ' A date is written as UpdateBtm_Click writes it; a yearly event as "Month, day".
        If Dates_Type = 0 Then
            ' CStr writes the date in the current culture's short form, and Calc_Datetime reads it
            ' back with CDate in the same culture.
            DataGridView1.Rows.Add(Date_String, CStr(Day), Time_Picker.Text)
        Else
            ' For example, 14 March becomes "March, 14". InvariantCulture keeps the month names
            ' the same in any locale, so Calc_Eventtime can find them again in the same array.
            DataGridView1.Rows.Add(Date_String, Globalization.CultureInfo.InvariantCulture.DateTimeFormat.MonthNames(Day.Month - 1) & ", " & Day.Day, Time_Picker.Text)
        End If
        ' Root node 0 holds dates and root node 1 yearly events. Children are added in the same
        ' order as grid rows, and DeleteBtm_Click relies on that when it removes a node by row
        ' index.
        DateTreeView.Nodes.Item(CInt(Dates_Type)).Nodes.Add(Date_String)
        DataGridView1.CurrentCell = DataGridView1.Item(1, DataGridView1.RowCount - 1)

        If Dates_Type = 0 Then
            Save_Date()
        ElseIf Dates_Type = 1 Then
            Save_Event()
        End If

        Timer6_counter = 0
        Display_Lbl.Text = Date_String & " saved"
        Display_Lbl.BackColor = SystemColors.Highlight
        Timer6.Enabled = True

        ' The new entry is tracked, and can be edited and deleted as on load.
        From_Calendar = False
        ' A stopped player is started so the new entry is tracked at once; a running one is left
        ' running.
        If Player_Status = "Start" Then Start_Cmd_Click(Start_Cmd, AcceptButton)
        For Each Item In New Object() {Rename_Btm, UpdateBtm, DeleteBtm, DeleteToolStripButton, UpdateStripButton, DeleteToolStripMenuItem, UpdateToolStripMenuItem}
            Item.Enabled = True
        Next

    End Sub

    Private Sub Use_Curr_Btm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Use_Curr_Btm.Click
        ' The flag is set only for this call and is cleared afterwards, even when
        ' SaveDate_Btm_Click exits early on an empty description.
        Use_Curr = True
        SaveDate_Btm_Click(SaveDate_Btm, AcceptButton)
        Use_Curr = False
    End Sub

    Private Sub UpdateBtm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateBtm.Click

        ' Only a row whose date cell is filled can be updated. The row keeps its description and
        ' takes the calendar date and DateTimePicker1's time.
        If DataGridView1.RowCount > 0 Then

            If DataGridView1.CurrentRow.Cells(1).Value <> "" Then

                If Dates_Type = 0 Then

                    ' Same culture-dependent format that SaveDate_Btm_Click writes for dates.
                    DataGridView1.Item(1, DataGridView1.CurrentRow.Index).Value = CStr(MonthCalendar1.SelectionRange.Start)
                    DataGridView1.Item(2, DataGridView1.CurrentRow.Index).Value = DateTimePicker1.Text

                    Date_String = DataGridView1.CurrentRow.Cells(0).Value

                    Timer6_counter = 0

                    Display_Lbl.Text = Date_String & "Date is updated"
                    Display_Lbl.BackColor = SystemColors.Highlight

                    Timer6.Enabled = True
                    Save_Date()
                ElseIf Dates_Type = 1 Then
                    ' SelectionStart.Month is always 1 to 12, so the chain always sets My_Month.
                    ' The names match InvariantCulture's, which Calc_Eventtime looks up.
                    Dim My_Month As String

                    If MonthCalendar1.SelectionStart.Month = 1 Then
                        My_Month = "January"
                    Else

                        If MonthCalendar1.SelectionStart.Month = 2 Then
                            My_Month = "February"
                        Else

                            If MonthCalendar1.SelectionStart.Month = 3 Then
                                My_Month = "March"
                            Else

                                If MonthCalendar1.SelectionStart.Month = 4 Then
                                    My_Month = "April"
                                Else

                                    If MonthCalendar1.SelectionStart.Month = 5 Then
                                        My_Month = "May"
                                    Else

                                        If MonthCalendar1.SelectionStart.Month = 6 Then
                                            My_Month = "June"
                                        Else

                                            If MonthCalendar1.SelectionStart.Month = 7 Then
                                                My_Month = "July"
                                            Else

                                                If MonthCalendar1.SelectionStart.Month = 8 Then
                                                    My_Month = "August"
                                                Else

                                                    If MonthCalendar1.SelectionStart.Month = 9 Then
                                                        My_Month = "September"
                                                    Else

                                                        If MonthCalendar1.SelectionStart.Month = 10 Then
                                                            My_Month = "October"
                                                        Else

                                                            If MonthCalendar1.SelectionStart.Month = 11 Then
                                                                My_Month = "November"
                                                            Else

                                                                If MonthCalendar1.SelectionStart.Month = 12 Then
                                                                    My_Month = "December"
                                                                End If

                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' Written as "Month, day", the same form SaveDate_Btm_Click uses for yearly
                    ' events.
                    DataGridView1.Item(1, DataGridView1.CurrentRow.Index).Value = My_Month & ", " & MonthCalendar1.SelectionRange.Start.Day
                    DataGridView1.Item(2, DataGridView1.CurrentRow.Index).Value = DateTimePicker1.Text

                    Date_String = DataGridView1.CurrentRow.Cells(0).Value

                    Timer6_counter = 0

                    Display_Lbl.Text = Date_String & "Date is updated"
                    Display_Lbl.BackColor = SystemColors.Highlight

                    Timer6.Enabled = True
                    Save_Event()

                End If

            Else
                MsgBox("Please select a saved date/time to update!")

            End If

        End If

    End Sub


    Private Sub Rename_Btm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rename_Btm.Click
        ' DataGridView1_CellEndEdit saves the new description, or puts back Cell_Text.
        If DataGridView1.RowCount > 0 Then
            ' Kept so that DataGridView1_CellEndEdit can tell whether the text changed and restore
            ' it when the new text is empty.
            Cell_Text = DataGridView1.CurrentRow.Cells(0).Value
            DataGridView1.CurrentCell = DataGridView1.CurrentRow.Cells(0)
            ' True selects all of the cell's text, so typing replaces the old description.
            DataGridView1.BeginEdit(True)
        End If
    End Sub

    Private Sub DeleteBtm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBtm.Click


        If DataGridView1.RowCount > 0 Then


            ' Read before the row is removed, for the "deleted" message below.
            Date_String = DataGridView1.CurrentRow.Cells(0).Value
        End If

        If DataGridView1.RowCount > 0 Then

            ' Removing the chosen node selects another; From_TreeView keeps that from choosing a list.
            From_TreeView = True
            If Dates_Type = 0 Then

                ' The tree node is removed by the current row's index before the row itself,
                ' because removing the row changes which row is current.
                DateTreeView.Nodes.Item(0).Nodes.Item(DataGridView1.CurrentRow.Index).Remove()

                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                Save_Date()
            ElseIf Dates_Type = 1 Then


                DateTreeView.Nodes.Item(1).Nodes.Item(DataGridView1.CurrentRow.Index).Remove()

                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                Save_Event()
            End If
            DateTreeView.SelectedNode = DateTreeView.Nodes.Item(Dates_Type)
            From_TreeView = False
            ' After a removal the grid has moved to another row; this selects that row's date
            ' cell.
            If DataGridView1.RowCount >= 1 Then
                DataGridView1.CurrentCell = DataGridView1.Item(1, DataGridView1.CurrentRow.Index)
                DataGridView1.CurrentRow.Selected = True
            End If


            Timer6_counter = 0

            Display_Lbl.Text = Date_String & " deleted"


            Display_Lbl.BackColor = SystemColors.Highlight
            Timer6.Enabled = True


        End If

        ' With the last entry gone, the form returns to the idle state Main_Frm_Load sets for an
        ' empty grid.
        If DataGridView1.RowCount = 0 Then
            Stop_Player()
            Rename_Btm.Enabled = False
            UpdateBtm.Enabled = False
            DeleteBtm.Enabled = False
            DeleteToolStripButton.Enabled = False
            UpdateStripButton.Enabled = False
            DeleteToolStripMenuItem.Enabled = False
            UpdateToolStripMenuItem.Enabled = False
        Else
            Rename_Btm.Enabled = True
            UpdateBtm.Enabled = True
            DeleteBtm.Enabled = True
            DeleteToolStripButton.Enabled = True
            UpdateStripButton.Enabled = True
            DeleteToolStripMenuItem.Enabled = True
            UpdateToolStripMenuItem.Enabled = True

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Dates_Type 0 tracks dates and 1 yearly events; any other value leaves the display
        ' untouched.
        If Dates_Type = 0 Then
            Calc_Datetime()
        ElseIf Dates_Type = 1 Then

            Calc_Eventtime()

        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Both pickers hold the current moment. Calc_Datetime_SD takes the date from
        ' DateTimePicker3 and the time of day from DateTimePicker2.
        DateTimePicker2.Value = Now
        DateTimePicker3.Value = Now
        Calc_Datetime_SD()
    End Sub

    Sub Calc_Datetime()
        ' The calendar's date with DateTimePicker1's time while From_Calendar, else the current row's
        ' date and time.
        If From_Calendar = True Then
            Show_Span(MonthCalendar1.SelectionStart.Date + DateTimePicker1.Value.TimeOfDay, "Calendar date")
        ElseIf DataGridView1.RowCount > 0 Then
            ' The date text and time text are joined with a space and parsed together by CDate.
            Show_Span(CDate(DataGridView1.CurrentRow.Cells(1).Value & " " & DataGridView1.CurrentRow.Cells(2).Value), DataGridView1.CurrentRow.Cells(0).Value)
        End If
    End Sub

    Sub Calc_Eventtime()
        ' A yearly event "March, 14" comes next at its time this year if still ahead, else next year.
        If DataGridView1.RowCount > 0 Then
            ' For "March, 14", Parts holds "March" and " 14". Trim gives "March", which is index 2
            ' in MonthNames, so Month_No is 3, and CInt reads " 14" as 14.
            Dim Parts() As String = Split(DataGridView1.CurrentRow.Cells(1).Value, ",")
            ' A name that is not found gives IndexOf -1, so Month_No is 0, which DateSerial rolls
            ' back to December of the year before.
            Dim Month_No As Integer = Array.IndexOf(Globalization.CultureInfo.InvariantCulture.DateTimeFormat.MonthNames, Trim(Parts(0))) + 1
            Dim Time_Of_Day As TimeSpan = CDate(DataGridView1.CurrentRow.Cells(2).Value).TimeOfDay

            DateTwo = DateSerial(Now.Year, Month_No, CInt(Parts(1))) + Time_Of_Day
            ' An event at 09:00 checked at 10:00 on its own day is already past, so the next
            ' year's date is used. DateSerial rolls day 29 of February in a non-leap year on to 1
            ' March.
            If DateTwo <= Now Then DateTwo = DateSerial(Now.Year + 1, Month_No, CInt(Parts(1))) + Time_Of_Day

            Show_Span(DateTwo, DataGridView1.CurrentRow.Cells(0).Value)
        End If
    End Sub

    ''' <summary>
    ''' Shows the span between now and Target: counting down before it, and once it has passed
    ''' counting up when Continous_Tr_Str is "True", else stopping.
    ''' </summary>
    Sub Show_Span(ByVal Target As Date, ByVal Desc As String)
        ' Positive while the target is still ahead, negative once it has passed.
        Dim Span As TimeSpan = Target - Now

        ' Zero counts as "time left", so the exact moment of the target does not stop the player.
        If Span.Ticks >= 0 Then
            Display_Str = Desc & " - time left"
        ElseIf Continous_Tr_Str = "True" Then
            Span = Span.Negate()
            Display_Str = Desc & " - time since"
        Else
            Stop_Player()
            Exit Sub
        End If

        ' Calc_Datetime_SD measures its totals to the same date.
        DateOne = Target
        ' Years are 365-day blocks, so 800 days show as 2 years and 70 days. With Years_lbl
        ' hidden, all 800 go to Days_Lbl.
        Diff_Days = Span.Days
        If Years_lbl.Visible Then
            Years_lbl.Text = Diff_Days \ 365
            Diff_Days = Diff_Days Mod 365
        End If

        Days_Lbl.Text = Diff_Days
        ' "00" pads single digits, so 7 shows as "07".
        Hours_Lbl.Text = Format(Span.Hours, "00")
        Mins_Lbl.Text = Format(Span.Minutes, "00")
        Secs_Lbl.Text = Format(Span.Seconds, "00")
        ' Two digits fill the label in every view.
        MilSecs_Lbl.Text = Format(Span.Milliseconds \ 10, "00")
        Ticker_Lbl.Text = Display_Str

        ' Stop_Player and Nothing_Selected put back the idle colours.
        Panel1.BackColor = Color.Black
        For Each Lbl As Label In New Label() {Years_lbl, Days_Lbl, Hours_Lbl, Mins_Lbl, Secs_Lbl, MilSecs_Lbl, Label3}
            Lbl.BackColor = Color.DeepPink
        Next
    End Sub

    Sub Calc_Datetime_SD()
        ' The totals are shown only while a date is tracked, so what Stop_Player clears stays clear.
        If Timer1.Enabled = False Then Exit Sub

        ' The span is taken as an absolute value, so the totals keep growing once a counted-up
        ' target has passed.
        Dim Span As TimeSpan = DateOne - (DateTimePicker3.Value.Date + DateTimePicker2.Value.TimeOfDay)
        If Span.Ticks < 0 Then Span = Span.Negate()

        ' A span of exactly 800 days shows 2.19 years, 800 days, 19,200 hours, 1,152,000 minutes
        ' and 69,120,000 seconds; Fix drops the partial unit.
        Total_Years_Lbl.Text = Format(Span.TotalDays / 365, "#,##0.00")
        Total_Days_Lbl.Text = Format(Fix(Span.TotalDays), "#,##0")
        Total_Hours_Lbl.Text = Format(Fix(Span.TotalHours), "#,##0")
        Total_Mins_Lbl.Text = Format(Fix(Span.TotalMinutes), "#,##0")
        Total_Secs_Lbl.Text = Format(Fix(Span.TotalSeconds), "#,##0")
    End Sub

    ''' <summary>
    ''' Typewriter effect. Each tick shows one more character of Display_Str, starting from none. A
    ''' 16-character caption takes 17 ticks, and the timer stops on the tick that shows all of it.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        Dim string_length As Integer, shown_text
        string_length = Len(Display_Str)
        shown_text = Mid(Display_Str, 1, Display_Index)
        If Display_Index = string_length Then Timer4.Enabled = False
        Ticker_Lbl.Text = shown_text
        Display_Index = Display_Index + 1

    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick


        ' Alternates between the full caption and blank on each tick to make it blink.
        If Ticker_Lbl.Text = "" Then
            Ticker_Lbl.Text = Display_Str
            ' In compact view the title bar blinks with it, showing the calendar caption or the
            ' current row's description.
            If View_Mode_Status = "C" Then
                If From_Calendar = True Then
                    Me.Text = Ticker_Lbl.Text
                Else
                    Me.Text = DataGridView1.CurrentRow.Cells(0).Value
                End If

            End If

        Else
            Ticker_Lbl.Text = ""

            If View_Mode_Status = "C" Then
                Me.Text = ""
            End If

        End If

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Callers set the highlight and reset the counter to 0. Ticks at counts 1, 3, 5 and 7
        ' highlight and those at 0, 2, 4 and 6 clear it, giving four flashes; at 8 the list
        ' heading comes back and the timer stops.
        If Timer6_counter = 8 Then

            If Dates_Type = 0 Then
                Display_Lbl.Text = "Dates"
            ElseIf Dates_Type = 1 Then

                Display_Lbl.Text = "Yearly Events"
            End If

            Display_Lbl.BackColor = Color.Lavender
            Timer6.Enabled = False


        ElseIf Timer6_counter = 1 Or Timer6_counter = 3 Or Timer6_counter = 5 Or Timer6_counter = 7 Then

            Display_Lbl.BackColor = SystemColors.Highlight

        Else
            Display_Lbl.BackColor = Color.Lavender

        End If

        Timer6_counter = Timer6_counter + 1

    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ' Once Timer7_counter has reached 4, Panel1 is shortened by Panel2's height once and the
        ' timer stops.
        If Timer7_counter = 4 Then
            Panel1.Height = Panel1.Height - Panel2.Height

            Timer7.Enabled = False
        Else
            Timer7_counter = Timer7_counter + 1

        End If
    End Sub


    Private Sub DataGridView1_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

        ' From_Grid is set for the length of the edit and cleared only after a changed description
        ' is saved.
        From_Grid = True

        ' A cell cleared to Nothing also equals "" in this comparison, so it counts as empty and
        ' gets Cell_Text back.
        If DataGridView1.CurrentCell.Value = "" Then

            MsgBox("Please enter a description for this date!")
            DataGridView1.CurrentCell.Value = Cell_Text
        Else

            ' Unchanged text is neither saved nor reloaded.
            If DataGridView1.CurrentCell.Value = Cell_Text Then

            Else
                If Dates_Type = 0 Then
                    Save_Date()
                    ' The list is reloaded after saving so the grid and tree reflect the new text, once
                    ' the grid has finished the edit that raised this event.
                    BeginInvoke(New MethodInvoker(AddressOf Search_Date))

                ElseIf Dates_Type = 1 Then

                    Save_Event()
                    ' Search_Date also handles the reload after a yearly event is renamed.
                    BeginInvoke(New MethodInvoker(AddressOf Search_Date))

                End If

                From_Grid = False

            End If
        End If

    End Sub


End Class
