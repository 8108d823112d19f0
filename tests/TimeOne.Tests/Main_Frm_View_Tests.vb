''' <summary>
''' Checks view changes on Main_Frm: compact, full and full-screen modes reached from the menu and
''' left by Escape or the context menu, and the compact buttons that hide and return. Protected
''' event methods are called through Raise.
''' </summary>
Public Class Main_Frm_View_Tests
    Inherits Data_Folder

    <Fact>
    Public Sub The_menu_reaches_each_view_and_back()
        Dim Form = Open_Main()
        ' The starting size is what full mode and leaving full screen must restore.
        Dim Size As Size = Form.Size

        Form.CompactModeToolStripMenuItem.PerformClick()
        Assert.Equal("C", Form.View_Mode_Status)
        Assert.Equal(Form.Panel1.Width, Form.Width)
        Assert.False(Form.MenuStrip.Visible)

        Form.FullModeToolStripMenuItem.PerformClick()
        Assert.Equal("O", Form.View_Mode_Status)
        Assert.Equal(Size, Form.Size)

        Form.FullScreenToolStripMenuItem.PerformClick()
        Assert.Equal("True", Form.Full_Screen_Str)
        Assert.Equal(FormBorderStyle.None, Form.FormBorderStyle)

        ' Escape leaves full screen.
        Raise(Form, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.Equal("False", Form.Full_Screen_Str)
        Assert.Equal(Size, Form.Size)
        Assert.True(Form.MenuStrip.Visible)
    End Sub

    <Fact>
    Public Sub Exit_Full_Screen_leaves_once_when_joined_twice()
        Dim Form = Open_Main()
        Form.Full_Scr_Cmd.PerformClick()
        ' Two right mouse-ups on Panel11; the exit item must still leave full screen with the
        ' FixedSingle border back.
        Raise(Form.Panel11, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        Raise(Form.Panel11, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))

        Form.ExitFullScreenToolStripMenuItem.PerformClick()

        Assert.Equal("False", Form.Full_Screen_Str)
        Assert.Equal(FormBorderStyle.FixedSingle, Form.FormBorderStyle)
    End Sub

    <Fact>
    Public Sub Hidden_buttons_come_back_on_mouse_movement_and_hide_again()
        Dim Form = Open_Main()
        Form.View_Mode_Cmd.PerformClick()
        Dim Compact_Height As Integer = Form.Height
        ' Setting the counter to 3 and raising one tick brings the hide without waiting on
        ' Timer3's interval.
        Form.Timer3_counter = 3
        Raise(Form.Timer3, "OnTick", EventArgs.Empty)
        Assert.False(Form.View_Mode_Cmd_2.Visible)

        Raise(Form.Panel1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
        Assert.True(Form.View_Mode_Cmd_2.Visible)
        ' Showing the buttons grows the form by Panel9's height.
        Assert.Equal(Compact_Height + Form.Panel9.Height, Form.Height)

        Form.Timer8_counter = 3
        ' Timer8 does the same for the return to compact height.
        Raise(Form.Timer8, "OnTick", EventArgs.Empty)
        Assert.Equal(Compact_Height, Form.Height)
    End Sub
End Class
