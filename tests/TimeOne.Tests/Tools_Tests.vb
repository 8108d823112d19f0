Public Class Tools_Tests
    Inherits Data_Folder

    <Fact>
    Public Sub Options_OK_keeps_the_choices_and_Cancel_writes_nothing()
        ' Mono keeps its registry under HOME, which it reads once; here both it and stubs/run-key.sh,
        ' which gives the store its Run key, use the test's folder.
        GetType(Object).Assembly.GetType("Microsoft.Win32.KeyHandler").GetField("user_store", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, IO.Path.Combine(Root, ".mono/registry"))
        Dim Stub As New ProcessStartInfo("sh", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "run-key.sh")) With {.UseShellExecute = False}
        Stub.EnvironmentVariables("HOME") = Root
        Process.Start(Stub).WaitForExit()
        Write("Settings.txt", "True,False,False,-1,O,True,0")
        Dim Form = Open_Main()

        ' Unticks Continuous Tracking, ticks Run at start up, and closes the dialog with Button.
        Dim Choose =
            Sub(Button As String)
                On_Dialog(
                    Sub(Dialog)
                        Dim Options = DirectCast(Dialog, TimeOne.Options_Frm)
                        Options.Continous_Tr_Chk.Checked = False
                        Options.StartUp_Chk.Checked = True
                        Click(Dialog, Button)
                    End Sub, Sub() Form.OptionsToolStripMenuItem.PerformClick())
            End Sub

        Choose("Cancel")
        Assert.Equal("True,False,False,-1,O,True,0", Read("Settings.txt").Trim())

        Choose("Ok")
        Assert.Equal("False,False,True,-1,O,True,0", Read("Settings.txt").Trim())
        Dim Run = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
        Assert.Equal(Application.ExecutablePath, Run.GetValue("MyApp"))

        ' A current row with no date still saves the settings, with row 0.
        Write("SD.txt", "Trip,,10:00:00 AM")
        Form.Search_Date()
        Choose("Ok")
        Assert.Equal("False,False,True,0,O,True,0", Read("Settings.txt").Trim())
    End Sub

    <Fact>
    Public Sub Two_Points_Difference_shows_the_span_from_the_point_it_opens_with()
        Dim Form = Open_Main()
        Dim Shown As String = Nothing

        ' Point1 stays as the tool opens; only Point2 is set, a day and two hours past Point1's shown time.
        On_Dialog(
            Sub(Dialog)
                Dim Tool = DirectCast(Dialog, TimeOne.Two_Points_Frm)
                Dim Point1 As Date = Tool.DateTimePicker1.Value.Date + Tool.DateTimePicker2.Value.TimeOfDay
                Dim Point2 As Date = New Date(Point1.Year, Point1.Month, Point1.Day, Point1.Hour, Point1.Minute, Point1.Second).AddHours(26)
                Tool.DateTimePicker3.Value = Point2
                Tool.DateTimePicker4.Value = Point2
                Pump(100)
                Shown = String.Join(" ", Tool.Days_Lbl.Text, Tool.Hours_Lbl.Text, Tool.Mins_Lbl.Text, Tool.Secs_Lbl.Text)
                Click(Dialog, "Ok")
            End Sub, Sub() Form.TwoPointsDifferenceToolStripMenuItem.PerformClick())

        Assert.Equal("1 2 0 0", Shown)
    End Sub

    <Fact>
    Public Sub F1_shows_Help_and_About_opens_the_licence()
        Dim Form = Open_Main()
        ' F1 as the keyboard sends it: a key-down message that the form hands to its menu's shortcuts.
        Raise(Form, "ProcessCmdKey", Message.Create(Form.Handle, &H100, New IntPtr(Keys.F1), IntPtr.Zero), Keys.F1)
        Dim Help = Application.OpenForms.OfType(Of TimeOne.Help_Frm)().Single()
        Assert.StartsWith("TimeOne counts down to a saved date", Help.RichTextBox1.Text)
        Help.Close()

        Dim Licence As String = Nothing
        On_Dialog(
            Sub(About)
                Licence = On_Dialog(Sub(Dialog) Click(Dialog, "Ok"), Sub() Raise(DirectCast(About, TimeOne.About_Frm).Label1, "OnClick", EventArgs.Empty))
                Click(About, "Ok")
            End Sub, Sub() Form.AboutToolStripMenuItem.PerformClick())
        Assert.Equal("License Agreement", Licence)
    End Sub
End Class
