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
        Assert.StartsWith("False,False,True,", Read("Settings.txt"))
        Dim Run = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
        Assert.Equal(Application.ExecutablePath, Run.GetValue("MyApp"))
    End Sub

    <Fact>
    Public Sub Two_Points_Difference_shows_the_span_between_its_points()
        Dim Form = Open_Main()
        Dim Shown As String = Nothing

        On_Dialog(
            Sub(Dialog)
                Dim Tool = DirectCast(Dialog, TimeOne.Two_Points_Frm)
                Tool.DateTimePicker1.Value = #1/1/2030 10:00:00 PM#
                Tool.DateTimePicker2.Value = #1/1/2030 10:00:00 PM#
                Tool.DateTimePicker3.Value = #1/3/2030 12:03:04 AM#
                Tool.DateTimePicker4.Value = #1/3/2030 12:03:04 AM#
                Pump(100)
                Shown = String.Join(" ", Tool.Days_Lbl.Text, Tool.Hours_Lbl.Text, Tool.Mins_Lbl.Text, Tool.Secs_Lbl.Text)
                Click(Dialog, "Ok")
            End Sub, Sub() Form.TwoPointsDifferenceToolStripMenuItem.PerformClick())

        Assert.Equal("1 2 3 4", Shown)
    End Sub
End Class
