' Sends each menu entry, toolbar button and second button to the click handler of the matching
' main button, and handles the date tree, stepping through grid rows, the zoomed timer layout and
' the controls that hide themselves. Full_Screen_Str, View_Mode_Status and Zoom_Str are shared
' string flags that choose the context menu, tooltip text, layout and timers that apply. Mouse
' movement over the panels shows the mode buttons again and restarts the timers that hide them.
' Timer8, Timer9 and Timer10 count ticks from 0 and act on the fourth tick. The current grid row
' enables Next and Previous through DataGridView1_CurrentCellChanged, which keeps their handlers
' inside the grid.
Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

    '==========================================================
    Private Sub Panel11_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel11.MouseUp
        ' Only in full screen does the panel set ContextMenuStrip1 as the form's menu; otherwise
        ' the menu is cleared, so a right click shows nothing.
        If Full_Screen_Str = "True" Then
            ContextMenuStrip = ContextMenuStrip1
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' Removing the handler before adding it keeps exactly one subscription, so
                ' repeated right clicks never make one menu click run the full-screen toggle
                ' several times. In .NET, removing a handler that isn't attached does nothing.
                RemoveHandler ExitFullScreenToolStripMenuItem.Click, AddressOf ExitFullScreenToolStripMenuItem_Click
                AddHandler ExitFullScreenToolStripMenuItem.Click, AddressOf ExitFullScreenToolStripMenuItem_Click
            End If
        Else
            ContextMenuStrip = Nothing
        End If
    End Sub
    '==========================================================
    Private Sub ExitFullScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The form keeps this menu after full screen ends, so only a call made in full screen leaves it.
        If Full_Screen_Str = "True" Then
            ' Reuses the button's own handler, so leaving full screen from the menu takes the same
            ' path as the button.
            Full_Scr_Cmd_Click(Full_Scr_Cmd, AcceptButton)
        End If
    End Sub
    ''' <summary>
    ''' This and the following menu and toolbar entries pass the matching button as sender to its
    ''' click handler, so each action has a single implementation.
    ''' </summary>
    Private Sub UpdateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem1.Click, UpdateToolStripMenuItem.Click, UpdateStripButton.Click
        UpdateBtm_Click(UpdateBtm, AcceptButton)
    End Sub

    Private Sub RenameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameToolStripMenuItem.Click, RenameDateToolStripMenuItem.Click
        Rename_Btm_Click(Rename_Btm, AcceptButton)
    End Sub

    Private Sub DeleteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem1.Click
        DeleteBtm_Click(DeleteBtm, AcceptButton)
        ' Unlike the other delete entry, this one clears the form's context menu afterwards.
        ' Panel11_MouseUp sets it again on the next mouse-up in full screen.
        ContextMenuStrip = Nothing
    End Sub
    '==========================================================
    Private Sub DataGridView1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DataGridView1.MouseUp
    End Sub
    '==========================================================
    Private Sub ContextMenuStrip2_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening

    End Sub

    '==========================================================
    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        ' Show leaves help modeless beside the main form, while About and the dialogs below block
        ' it until they close.
        Help_Frm.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About_Frm.ShowDialog()
    End Sub

    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem1.Click, SaveToolStripButton.Click
        SaveDate_Btm_Click(SaveDate_Btm, AcceptButton)
    End Sub

    Private Sub UseCurrentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseCurrentToolStripMenuItem.Click
        Use_Curr_Btm_Click(Use_Curr_Btm, AcceptButton)
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click, DeleteToolStripButton.Click
        DeleteBtm_Click(DeleteBtm, AcceptButton)
    End Sub

    Private Sub DateTreeView_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles DateTreeView.AfterSelect
        ' Search_Date's refill and a delete change the tree, which selects again; From_TreeView keeps that out.
        If From_TreeView = True Then Exit Sub

        ' A root node is a list; an entry's node sits under its list at its row's index.
        Dim List_Index As Integer = If(e.Node.Parent Is Nothing, e.Node.Index, e.Node.Parent.Index)
        ' -1 marks a list node, which has no row to select. For example, the third entry under the
        ' second list gives List_Index 1 and Entry_Index 2.
        Dim Entry_Index As Integer = If(e.Node.Parent Is Nothing, -1, e.Node.Index)

        ' A different list means the grid holds the wrong rows. The clicked list becomes
        ' Dates_Type, Row_no takes the entry index (or -1), and the grid is emptied before
        ' Search_Date refills it.
        If List_Index <> Dates_Type Then
            Dates_Type = List_Index
            Row_no = Entry_Index
            DataGridView1.Rows.Clear()
            Search_Date()

            ' Timer6's last tick names the list in Display_Lbl.
            Timer6_counter = 8
            Timer6_Tick(Timer6, AcceptButton)
        ElseIf Entry_Index >= 0 Then
            ' The list is already loaded, so the code only moves the current cell to column 1 of
            ' the entry's row, which fires DataGridView1_CurrentCellChanged. Clicking that list's
            ' own node changes nothing.
            DataGridView1.CurrentCell = DataGridView1.Item(1, Entry_Index)
        End If
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Options_Frm.ShowDialog()
    End Sub

    Private Sub TwoPointsDifferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoPointsDifferenceToolStripMenuItem.Click
        Two_Points_Frm.ShowDialog()
    End Sub

    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        ' Hides the zoom button on the fourth tick after the last mouse movement, because
        ' Panel1_MouseMove resets the count to 0 and enables the timer.
        If Timer10_counter = 3 Then
            Zoom_Btm.Visible = False
        Else
            Timer10_counter = Timer10_counter + 1

        End If
    End Sub

    Private Sub Zoom_Btm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zoom_Btm.Click
        ' Zoom_Str "Out" means the small layout is showing, so this branch enlarges it. Any value
        ' other than "Out" or "In" makes the click do nothing.
        If Zoom_Str = "Out" Then
            ' The button bar stays hidden while zoomed in. It only comes back through
            ' Panel1_MouseMove after zooming out.
            Panel9.Visible = False
            Panel3.Width = 1050
            Panel3.Height = 225
            Panel1.Width = 1050
            Panel1.Height = 225
            ' Centres the display in the form. With a form 1366 wide, Left = 683 - 525 = 158, and
            ' the Double result is rounded into the Integer property.
            Panel3.Left = (Me.Width / 2) - (Panel3.Width / 2)
            Panel3.Top = (Me.Height / 2) - (Panel3.Height / 2)
            Dim Zoom_Font_, Zoom_Label_Font_ As Font
            ' The labels keep the designer's family at a larger size, in points.
            Zoom_Font_ = New Font("Microsoft Sans Serif", 55)
            Zoom_Label_Font_ = New Font("Microsoft Sans Serif", 12)
            ' The value labels sit left to right at Top 33 (days, hours, minutes, seconds, the
            ' separator Label3, milliseconds), with each caption label below at Top 175.
            Days_Lbl.Width = 250
            Days_Lbl.Height = 125
            Days_Lbl.Left = 27
            Days_Lbl.Top = 33
            Label2.Top = 175
            Label2.Left = 130
            Days_Lbl.Font = Zoom_Font_
            Label2.Font = Zoom_Label_Font_
            Hours_Lbl.Width = 175
            Hours_Lbl.Height = 125
            Hours_Lbl.Left = 293
            Hours_Lbl.Top = 33
            Label4.Top = 175
            Label4.Left = 355
            Hours_Lbl.Font = Zoom_Font_
            Label4.Font = Zoom_Label_Font_
            Mins_Lbl.Width = 175
            Mins_Lbl.Height = 125
            Mins_Lbl.Left = 485
            Mins_Lbl.Top = 33
            Label5.Top = 175
            Label5.Left = 555
            Mins_Lbl.Font = Zoom_Font_
            Label5.Font = Zoom_Label_Font_
            Secs_Lbl.Width = 175
            Secs_Lbl.Height = 125
            Secs_Lbl.Left = 677
            Secs_Lbl.Top = 33
            Label6.Top = 175
            Label6.Left = 745
            Secs_Lbl.Font = Zoom_Font_
            Label6.Font = Zoom_Label_Font_
            Label3.Width = 35
            Label3.Height = 125
            Label3.Left = 852
            Label3.Top = 33
            Label3.Font = Zoom_Label_Font_
            MilSecs_Lbl.Width = 125
            MilSecs_Lbl.Height = 125
            MilSecs_Lbl.Left = 887
            MilSecs_Lbl.Top = 33
            Label7.Top = 175
            Label7.Left = 925
            MilSecs_Lbl.Font = Zoom_Font_
            Label7.Font = Zoom_Label_Font_

            ' The image shows the action the next click will take, matching the tooltip set in
            ' Zoom_Btm_MouseHover.
            Zoom_Btm.Image = My.Resources.Zoom_Out
            Zoom_Str = "In"

        ElseIf Zoom_Str = "In" Then

            ' Restores the small 355 by 57 layout and centres it again with the same formula.
            ' Panel9 is not shown here.
            Panel3.Width = 355
            Panel3.Height = 57
            Panel1.Width = 355
            Panel1.Height = 57
            Panel3.Left = (Me.Width / 2) - (Panel3.Width / 2)
            Panel3.Top = (Me.Height / 2) - (Panel3.Height / 2)
            Dim Zoom_Font_, Zoom_Label_Font_ As Font
            Zoom_Font_ = New Font("Microsoft Sans Serif", 12)
            Zoom_Label_Font_ = New Font("Microsoft Sans Serif", 8.25)
            Days_Lbl.Width = 64
            Days_Lbl.Height = 20
            Days_Lbl.Left = 13
            Days_Lbl.Top = 14
            Label2.Left = 28
            Label2.Top = 38
            Days_Lbl.Font = Zoom_Font_
            Label2.Font = Zoom_Label_Font_
            Hours_Lbl.Width = 64
            Hours_Lbl.Height = 20
            Hours_Lbl.Left = 87
            Hours_Lbl.Top = 14
            Label4.Left = 103
            Label4.Top = 38
            Hours_Lbl.Font = Zoom_Font_
            Label4.Font = Zoom_Label_Font_
            Mins_Lbl.Width = 64
            Mins_Lbl.Height = 20
            Mins_Lbl.Left = 162
            Mins_Lbl.Top = 14
            Label5.Left = 179
            Label5.Top = 38
            Mins_Lbl.Font = Zoom_Font_
            Label5.Font = Zoom_Label_Font_
            Secs_Lbl.Width = 64
            Secs_Lbl.Height = 20
            Secs_Lbl.Left = 237
            Secs_Lbl.Top = 14
            Label6.Left = 255
            Label6.Top = 38
            Secs_Lbl.Font = Zoom_Font_
            Label6.Font = Zoom_Label_Font_
            Label3.Width = 10
            Label3.Height = 20
            Label3.Left = 297
            Label3.Top = 14
            Label3.Font = Zoom_Font_
            MilSecs_Lbl.Width = 31
            MilSecs_Lbl.Height = 20
            MilSecs_Lbl.Left = 307
            MilSecs_Lbl.Top = 14
            Label7.Left = 311
            Label7.Top = 38
            MilSecs_Lbl.Font = Zoom_Font_
            Label7.Font = Zoom_Label_Font_
            Zoom_Btm.Image = My.Resources.Zoom_In
            Zoom_Str = "Out"
        End If
    End Sub

    Private Sub Zoom_Btm_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zoom_Btm.MouseHover
        ' The tooltip names the action, so "Zoom In" appears while the small layout is showing.
        If Zoom_Str = "Out" Then
            ToolTip1.SetToolTip(Zoom_Btm, "Zoom In")
        Else
            ToolTip1.SetToolTip(Zoom_Btm, "Zoom Out")
        End If
    End Sub
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Help_Frm.Show()
    End Sub

    Private Sub Start_Cmd_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start_Cmd_2.Click
        Start_Cmd_Click(Start_Cmd, AcceptButton)
    End Sub

    Private Sub Stop_Cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stop_Cmd.Click, Stop_Cmd_2.Click
        ' Both stop buttons share Stop_Player.
        Stop_Player()
    End Sub

    Private Sub Next_Cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Next_Cmd.Click, Next_Cmd_2.Click
        ' Stays inside the grid because DataGridView1_CurrentCellChanged disables Next on the last
        ' row and when no row is current. Column 1 is the cell this form always selects.
        DataGridView1.CurrentCell = DataGridView1.Item(1, DataGridView1.CurrentRow.Index + 1)
    End Sub

    Private Sub Previous_Cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Previous_Cmd.Click, Previous_Cmd_2.Click
        ' Likewise relies on Previous being disabled on row 0 and when no row is current.
        DataGridView1.CurrentCell = DataGridView1.Item(1, DataGridView1.CurrentRow.Index - 1)
    End Sub

    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellChanged
        ' Next is there while a row follows the current one, Previous while one comes before it.
        Dim Row As Integer = If(DataGridView1.CurrentRow Is Nothing, -1, DataGridView1.CurrentRow.Index)
        ' With 5 rows and row 4 current, Next is disabled and Previous is enabled. With no current
        ' row, Row is -1 and both are disabled.
        Next_Cmd.Enabled = Row >= 0 And Row < DataGridView1.RowCount - 1
        Next_Cmd_2.Enabled = Next_Cmd.Enabled
        Previous_Cmd.Enabled = Row > 0
        Previous_Cmd_2.Enabled = Previous_Cmd.Enabled
    End Sub

    Private Sub CompactModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompactModeToolStripMenuItem.Click
        ' View_Mode_Cmd_Click toggles, so checking "O" first makes this entry set compact mode
        ' rather than flip it. The full-mode entry below does the reverse with "C".
        If View_Mode_Status = "O" Then View_Mode_Cmd_Click(View_Mode_Cmd, AcceptButton)
    End Sub

    Private Sub FullModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullModeToolStripMenuItem.Click
        If View_Mode_Status = "C" Then View_Mode_Cmd_Click(View_Mode_Cmd, AcceptButton)
    End Sub

    Private Sub View_Mode_Cmd_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles View_Mode_Cmd_2.Click
        ' The second button toggles without a check, just like the main one.
        View_Mode_Cmd_Click(View_Mode_Cmd, AcceptButton)
    End Sub

    Private Sub FullScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullScreenToolStripMenuItem.Click, Full_Scr_Cmd_2.Click
        ' Both entries toggle full screen through the main button's handler.
        Full_Scr_Cmd_Click(Full_Scr_Cmd, AcceptButton)
    End Sub

    Private Sub MinimizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' "Exit Full Screen" is offered only in full screen.
        e.Cancel = Full_Screen_Str <> "True"
    End Sub

    Private Sub Full_Scr_Cmd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Full_Scr_Cmd.MouseHover, Full_Scr_Cmd_2.MouseHover
        If Full_Screen_Str = "True" Then
            ' sender is whichever of the two buttons is hovered, so each gets its own tooltip
            ' naming the action a click will take.
            ToolTip1.SetToolTip(sender, "Exit Full Screen")
        Else
            ToolTip1.SetToolTip(sender, "Full Screen")
        End If
    End Sub

    Private Sub View_Mode_Cmd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles View_Mode_Cmd.MouseHover, View_Mode_Cmd_2.MouseHover
        If View_Mode_Status = "O" Then
            ToolTip1.SetToolTip(sender, "Compact Mode")
        Else
            ToolTip1.SetToolTip(sender, "Full Mode")
        End If
    End Sub

    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.MouseHover, Panel1.MouseMove, Panel2.MouseMove, Panel4.MouseMove, Panel9.MouseMove, Panel11.MouseMove
        ' Brings back what Timer3, Timer8, Timer9 and Timer10 hide, and in the compact view and full
        ' screen starts their count again.
        View_Mode_Cmd.Visible = True
        Full_Scr_Cmd.Visible = True
        View_Mode_Cmd_2.Visible = True
        Full_Scr_Cmd_2.Visible = True
        ' Timer3 is restarted only in compact view or full screen.
        If Full_Screen_Str = "True" Or View_Mode_Status = "C" Then
            Timer3_counter = 0
            Timer3.Enabled = True
        End If

        If Full_Screen_Str = "True" Then
            Zoom_Btm.Visible = True
            ' Each movement starts the zoom button's four-tick count again from 0.
            Timer10_counter = 0
            Timer10.Enabled = True
            ' Zoom_Btm_Click hides the button bar while zoomed in.
            If Zoom_Str = "Out" Then
                Panel9.Visible = True
                Timer9_counter = 0
                Timer9.Enabled = True
            End If
        ElseIf View_Mode_Status = "C" Then
            ' The compact window grows to show the button bar below the display.
            Me.Height = Panel9.Top + Panel9.Height + MenuStrip.Height
            ' Timer8 shrinks the window back after four ticks without movement.
            Timer8_counter = 0
            Timer8.Enabled = True
        End If
    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        ' The compact window shrinks back to the display on the fourth tick.
        If Timer8_counter = 3 Then
            ' Leaves only the display panel and the menu strip, and stops the timer until the next
            ' mouse movement restarts it.
            Me.Height = Panel1.Height + MenuStrip.Height
            Timer8.Enabled = False
        Else
            Timer8_counter = Timer8_counter + 1
        End If
    End Sub

    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        ' In full screen the button bar hides on the fourth tick without mouse movement.
        If Timer9_counter = 3 Then
            ' Stopping the timer keeps the bar hidden until Panel1_MouseMove shows it and restarts
            ' the count.
            Panel9.Visible = False
            Timer9.Enabled = False
        Else
            Timer9_counter = Timer9_counter + 1
        End If
    End Sub

End Class
