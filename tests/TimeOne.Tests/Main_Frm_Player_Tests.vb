''' <summary>
''' Checks the player controls: Next and Previous step through the SD.txt entries and disable at the
''' ends, and Stop and Start in the compact view clear and resume the countdown.
''' </summary>
Public Class Main_Frm_Player_Tests
    Inherits Data_Folder

    <Fact>
    Public Sub Next_and_Previous_move_the_tracked_entry_and_stop_at_the_ends()
        Write("SD.txt", "First,12/20/2030,3:00:00 PM", "Second,7/20/1969,8:17:00 PM")
        Dim Form = Open_Main()
        ' Tracking starts on the first entry, so Previous is off.
        Assert.False(Form.Previous_Cmd.Enabled)

        Form.Next_Cmd.PerformClick()
        Pump()
        Assert.Equal("Second - time since", Form.Ticker_Lbl.Text)
        Assert.False(Form.Next_Cmd.Enabled)
        Assert.True(Form.Previous_Cmd.Enabled)

        Form.Previous_Cmd.PerformClick()
        Pump()
        Assert.Equal("First - time left", Form.Ticker_Lbl.Text)
        Assert.True(Form.Next_Cmd.Enabled)
        Assert.False(Form.Previous_Cmd_2.Enabled)
    End Sub

    <Fact>
    Public Sub Stop_clears_the_display_and_Start_tracks_again_in_the_compact_view()
        Write("SD.txt", "Trip,12/20/2030,3:00:00 PM")
        Dim Form = Open_Main()
        ' The _2 buttons are the ones this test presses after switching view.
        Form.View_Mode_Cmd.PerformClick()
        Application.DoEvents()

        Form.Stop_Cmd_2.PerformClick()
        Pump()
        Assert.Equal("", Form.Days_Lbl.Text)
        Assert.False(Form.Stop_Cmd_2.Enabled)

        Form.Start_Cmd_2.PerformClick()
        Pump()
        Assert.Equal("Trip - time left", Form.Ticker_Lbl.Text)
        Assert.NotEqual("", Form.Days_Lbl.Text)
    End Sub
End Class
