' The program's forms share one display and its default instances, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test a temporary data folder (Mono keeps Application.LocalUserAppDataPath under
''' XDG_DATA_HOME) and a fresh Main_Frm default instance, shown as the program shows it.
''' </summary>
Public MustInherit Class Data_Folder
    Implements IDisposable

    Protected ReadOnly Root As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Protected Sub New()
        IO.Directory.CreateDirectory(Root)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Root)
    End Sub

    Protected ReadOnly Property Data_Path As String
        Get
            Return Application.LocalUserAppDataPath
        End Get
    End Property

    Protected Sub Write(ByVal Name As String, ByVal ParamArray Lines() As String)
        IO.File.WriteAllLines(IO.Path.Combine(Data_Path, Name), Lines)
    End Sub

    Protected Function Read(ByVal Name As String) As String
        Return IO.File.ReadAllText(IO.Path.Combine(Data_Path, Name))
    End Function

    Protected Function Open_Main() As TimeOne.Main_Frm
        Dim Form As TimeOne.Main_Frm = TimeOne.My.MyProject.Forms.Main_Frm
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    ''' <summary>Lets the form's timers run for a while, as the message loop does.</summary>
    Protected Sub Pump(Optional ByVal Milliseconds As Integer = 300)
        Dim Until As Date = Now.AddMilliseconds(Milliseconds)
        Do While Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Runs Action and hands the modal dialog it opens (the newest, where one opens another) to
    ''' Handle, which must close it. Returns the dialog's caption, or Nothing if none opened.
    ''' </summary>
    Protected Function On_Dialog(ByVal Handle As Action(Of Form), ByVal Action As Action) As String
        Dim Caption As String = Nothing
        Dim Watch As New Timer With {.Interval = 50}
        AddHandler Watch.Tick,
            Sub()
                Dim Dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(F) F.Modal AndAlso F.IsHandleCreated)
                If Dialog IsNot Nothing Then
                    Watch.Stop()
                    Caption = Dialog.Text
                    Handle(Dialog)
                End If
            End Sub
        Watch.Start()
        Action()
        Watch.Dispose()
        Return Caption
    End Function

    ''' <summary>Clicks the dialog's button that reads Text, as a user would.</summary>
    Protected Sub Click(ByVal Dialog As Form, ByVal Text As String)
        Dialog.Controls.OfType(Of Button)().First(Function(B) B.Text.Replace("&", "") = Text).PerformClick()
    End Sub

    ''' <summary>Runs Action and answers the dialog it opens: types Text into its text box and clicks OK.</summary>
    Protected Function Answer(ByVal Text As String, ByVal Action As Action) As String
        Return On_Dialog(
            Sub(Dialog)
                For Each Box In Dialog.Controls.OfType(Of TextBox)()
                    Box.Text = Text
                Next
                Click(Dialog, "OK")
            End Sub, Action)
    End Function

    ''' <summary>
    ''' Raises a control's or timer's event as Windows Forms does, through its protected On... method,
    ''' or hands a form a key through its protected ProcessCmdKey.
    ''' </summary>
    Protected Sub Raise(ByVal Target As Object, ByVal Method As String, ByVal ParamArray Args() As Object)
        Target.GetType().GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, Args)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TimeOne.My.MyProject.Forms.Main_Frm = Nothing
        IO.Directory.Delete(Root, True)
    End Sub
End Class
