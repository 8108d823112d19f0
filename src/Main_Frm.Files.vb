Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

    Public Sub Save_Date()

        Dim writer As System.IO.StreamWriter
        Dim path As String

        'Set permission
        If System.Environment.OSVersion.Version.Major >= 6 Then
            path = Application.LocalUserAppDataPath
        Else
            path = My.Application.Info.DirectoryPath
        End If

        'Create file with permission to write
        Dim perm As New System.Security.Permissions.FileIOPermission( _
        System.Security.Permissions.FileIOPermissionAccess.Write, path & "\SD.txt")
        perm.SetPathList(Security.Permissions.FileIOPermissionAccess.Write, path & "\SD.txt")
        Try
            'demand permission
            perm.Demand()
        Catch ex As System.Security.SecurityException
            'If Fail to demand permission show error message
            MsgBox(ex.Message)
        End Try

        writer = My.Computer.FileSystem.OpenTextFileWriter(path & "\SD.txt", False)

        'Write data from DataGridView1 which is not Null to file
        For i = 0 To DataGridView1.RowCount - 1
            ' A null cell counts as "" in this comparison, so rows with no value in column 1 are
            ' also skipped.
            If DataGridView1.Item(1, i).Value <> "" Then
                ' Each kept row becomes one line "column0,column1,column2", and False above
                ' overwrites the whole file every save.
                writer.WriteLine(DataGridView1.Item(0, i).Value & "," & DataGridView1.Item(1, i).Value & "," & DataGridView1.Item(2, i).Value)
            End If
        Next

        writer.Close()

        ' The settings are rewritten with the list so that the saved row index matches the rows
        ' just written.
        Save_Settings()

200:
    End Sub

    Public Sub Save_Event()

        Dim writer As System.IO.StreamWriter
        Dim path As String

        'Set permission
        If System.Environment.OSVersion.Version.Major >= 6 Then
            path = Application.LocalUserAppDataPath
        Else
            path = My.Application.Info.DirectoryPath
        End If

        'Create file with permission to write
        Dim perm As New System.Security.Permissions.FileIOPermission( _
        System.Security.Permissions.FileIOPermissionAccess.Write, path & "\MD.txt")
        perm.SetPathList(System.Security.Permissions.FileIOPermissionAccess.Write, path & "\MD.txt")
        Try
            'demand permission
            perm.Demand()
        Catch ex As System.Security.SecurityException
            'If Fail to demand permission show error message
            MsgBox(ex.Message)
        End Try

        writer = My.Computer.FileSystem.OpenTextFileWriter(path & "\MD.txt", False)

        'Write data from DataGridView1 which is not Null to file
        For i = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Item(1, i).Value <> "" Then
                writer.WriteLine(DataGridView1.Item(0, i).Value & "," & DataGridView1.Item(1, i).Value & "," & DataGridView1.Item(2, i).Value)
            End If
        Next

        writer.Close()

        Save_Settings()

200:
    End Sub

    Public Sub Save_Settings()

        'Write program settings to file

        On Error GoTo 100

        Dim writer As System.IO.StreamWriter
        Dim path As String

        If System.Environment.OSVersion.Version.Major >= 6 Then
            path = Application.LocalUserAppDataPath
        Else
            path = My.Application.Info.DirectoryPath
        End If

        'Create permission
        Dim perm As New System.Security.Permissions.FileIOPermission( _
       System.Security.Permissions.FileIOPermissionAccess.Write, path & "\Settings.txt")
        perm.Demand()

        writer = My.Computer.FileSystem.OpenTextFileWriter(path & "\Settings.txt", False)

        Dim Row_no As Integer

        ' Row_no stays 0 when the current row's column 1 is empty, and it is -1 only when the grid
        ' has no rows.
        If DataGridView1.RowCount > 0 Then
            If DataGridView1.CurrentRow.Cells(1).Value <> "" Then
                Row_no = DataGridView1.CurrentRow.Index
            End If
        Else
            Row_no = -1
        End If

        ' The field order must match the indexes read in Search_Settings, for example
        ' "True,False,False,2,O,True,0".
        writer.WriteLine(Continous_Tr_Str & "," & Show_Years_Str & "," & Start_Up_Str & "," & Row_no & "," & View_Mode_Status & "," & Topmost_Str & "," & Dates_Type)
        writer.Close()

        Exit Sub

100:
        ' An error ends the save with its message, so a failed save does not stop the program.
        MsgBox(Err.Description)

200:
    End Sub

    Public Sub Search_Settings()

        'Open file of the progrms settings get all settings

        On Error GoTo 100

        Dim Path As String

        'Set permission
        If System.Environment.OSVersion.Version.Major >= 6 Then
            Path = Application.LocalUserAppDataPath
        Else
            Path = My.Application.Info.DirectoryPath
        End If

        If My.Computer.FileSystem.FileExists(Path & "\Settings.txt") Then

            Dim reader As FileIO.TextFieldParser
            reader = New FileIO.TextFieldParser(Path & "\Settings.txt")
            Dim currentRow As String()

            Using (reader)
                reader.TextFieldType = FileIO.FieldType.Delimited
                reader.SetDelimiters(",")

                ' Each line overwrites every setting, so the last line in the file decides the
                ' values, and Calc_Datetime runs once per line.
                Do While Not reader.EndOfData
                    currentRow = reader.ReadFields()

                    Continous_Tr_Str = currentRow(0)
                    Show_Years_Str = currentRow(1)
                    Start_Up_Str = currentRow(2)
                    ' A non-numeric value here or a line with fewer than seven fields jumps to the
                    ' message below, and the settings after it are not loaded.
                    Row_no = CInt(currentRow(3))
                    View_Mode_Status = currentRow(4)
                    Topmost_Str = currentRow(5)
                    Dates_Type = currentRow(6)

                    Calc_Datetime()

                Loop
                reader.Close()
            End Using

            If Show_Years_Str = "True" Then
                Years_lbl.Visible = True
                Label1.Visible = True
            ElseIf Show_Years_Str = "False" Then
                Years_lbl.Visible = False
                Label1.Visible = False
            End If

            ' The saved mode is flipped here, and then the view mode click handler is called with
            ' it.
            If View_Mode_Status = "O" Then
                View_Mode_Status = "C"
            Else
                View_Mode_Status = "O"
            End If

            View_Mode_Cmd_Click(View_Mode_Cmd, AcceptButton)

        Else

            ' These defaults are used only when Settings.txt does not exist yet.
            Continous_Tr_Str = "True"
            Show_Years_Str = "False"
            Start_Up_Str = "False"
            Years_lbl.Visible = False
            Label1.Visible = False
            View_Mode_Status = "O"
            Topmost_Str = "True"
            Dates_Type = 0
            Display_Lbl.Text = "Dates"

        End If

        Exit Sub

100:
        MsgBox(Err.Description)

200:
    End Sub

    Public Sub Search_Date()

        'Open the files of saved dates (SD.txt) and yearly events (MD.txt) and list them

        Dim Path As String

        If System.Environment.OSVersion.Version.Major >= 6 Then
            Path = Application.LocalUserAppDataPath
        Else
            Path = My.Application.Info.DirectoryPath
        End If

        ' A reload after an edit keeps the row that was current.
        If DataGridView1.RowCount > 0 Then Row_no = DataGridView1.CurrentRow.Index

        DataGridView1.Rows.Clear()

        ' Clearing the tree selects another node; From_TreeView keeps that from choosing a list,
        ' and the shown list's node is selected again so that a click on the other list switches.
        From_TreeView = True
        For Type = 0 To 1
            DateTreeView.Nodes.Item(Type).Nodes.Clear()

            Dim File_Name As String = Path & IIf(Type = 0, "\SD.txt", "\MD.txt")
            If My.Computer.FileSystem.FileExists(File_Name) Then
                For Each Line As String In System.IO.File.ReadAllLines(File_Name)
                    ' Each line is "description,date,time"; a yearly event's date "March, 14" holds one
                    ' more comma, so the date and time are taken from the end of the line.
                    Dim Fields() As String = Split(Line, ",")
                    Dim Date_Start As Integer = UBound(Fields) - 1 - Type
                    If Date_Start < 1 Then Continue For

                    Dim Desc As String = Join(Fields.Take(Date_Start).ToArray(), ",")
                    DateTreeView.Nodes.Item(Type).Nodes.Add(Desc)
                    If Type = Dates_Type Then
                        DataGridView1.Rows.Add(Desc, Join(Fields.Skip(Date_Start).Take(Type + 1).ToArray(), ","), Fields(UBound(Fields)))
                    End If
                Next
            End If
        Next
        DateTreeView.SelectedNode = DateTreeView.Nodes.Item(Dates_Type)
        From_TreeView = False

        If Row_no >= 0 And Row_no < DataGridView1.RowCount Then
            DataGridView1.CurrentCell = DataGridView1.Item(1, Row_no)
        End If

    End Sub

End Class
