' Options dialog that keeps the application's preferences in a comma-separated Settings.txt and
' turns launch at logon on or off. Loading runs Search_Settings, which fills Main_Frm's shared
' string fields and the check boxes from the file. OK copies the check boxes into those fields,
' updates the Run registry value, then Save_Settings rewrites the file from Main_Frm's fields and
' grid.
Imports System.IO
Imports Microsoft.Win32

Public Class Options_Frm

    ''' <summary>
    ''' Opened and closed within Ok_Btm_Click.
    ''' </summary>
    Public rkApp As RegistryKey

    Private Sub Ok_Btm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok_Btm.Click

        ' Any failure below skips closing the form; the handler reloads Settings.txt into
        ' Main_Frm's fields and the check boxes, replacing the values copied here.
        On Error GoTo MyErrorHandler

        If Continous_Tr_Chk.Checked = True Then
            Main_Frm.Continous_Tr_Str = "True"
        ElseIf Continous_Tr_Chk.Checked = False Then
            Main_Frm.Continous_Tr_Str = "False"
        End If

        If StartUp_Chk.Checked = True Then
            Main_Frm.Start_Up_Str = "True"
        Else
            Main_Frm.Start_Up_Str = "False"
        End If

        ' Windows starts each value under this Run key at user logon, so a value holding the
        ' executable path launches the program then.
        rkApp = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)

        If StartUp_Chk.Checked = True Then
            rkApp.SetValue("MyApp", Application.ExecutablePath)
        Else
            rkApp.DeleteValue("MyApp", False)
        End If
        rkApp.Close()

        Save_Settings()

        Me.Close()

        Exit Sub

MyErrorHandler:
        MsgBox(Err.Description)
        Search_Settings()

    End Sub

    ''' <summary>
    ''' Writes one line of seven comma-separated fields in this order: continuous tracking, show
    ''' years, start up, selected row index, view mode, topmost, dates type. Search_Settings reads
    ''' back only fields 0, 1, 2 and 5.
    ''' </summary>
    Public Function Save_Settings()

        On Error GoTo MyErrorHandler

        Dim Directory As String

        ' Major version 6 or later uses per-user local app data, earlier versions the executable's
        ' folder; Search_Settings makes the same choice.
        If Not Environment.OSVersion.Version.Major < 6 Then
            Directory = Application.LocalUserAppDataPath
        Else
            Directory = My.Application.Info.DirectoryPath
        End If


        ' Try and demand required permissions to write to the directory.
        Dim Perm As New System.Security.Permissions.FileIOPermission( _
            System.Security.Permissions.FileIOPermissionAccess.Write, _
                Directory & "\Settings.txt")
        ' If the demand fails, the handler shows the error and nothing is written.
        Perm.Demand()

        'Create an instance of StreamWriter to write text to a file.
        '********************************************************************
        Dim sw As StreamWriter = New StreamWriter( _
            Directory & "\Settings.txt")

        ' For example, with three rows and the third one selected and holding a date, the fourth
        ' field written is 2.
        If Main_Frm.DataGridView1.RowCount > 0 Then
            ' The row index is 0 when the current row's date is empty, as in Main_Frm.Save_Settings.
            sw.WriteLine(Main_Frm.Continous_Tr_Str & "," _
                         & Main_Frm.Show_Years_Str & "," _
                         & Main_Frm.Start_Up_Str & "," _
                         & IIf(Main_Frm.DataGridView1.CurrentRow.Cells(1).Value <> "", Main_Frm.DataGridView1.CurrentRow.Index, 0) & "," _
                         & Main_Frm.View_Mode_Status & "," _
                         & Main_Frm.Topmost_Str & "," _
                         & Main_Frm.Dates_Type)
        Else
            ' With an empty grid, -1 is stored as the row index.
            sw.WriteLine(Main_Frm.Continous_Tr_Str & "," _
                         & Main_Frm.Show_Years_Str & "," _
                         & Main_Frm.Start_Up_Str & "," _
                         & -1 & "," _
                         & Main_Frm.View_Mode_Status & "," _
                         & Main_Frm.Topmost_Str & "," _
                         & Main_Frm.Dates_Type
                         )
        End If


        'Close the file
        '********************************************************************
        sw.Close()

        Exit Function


MyErrorHandler:
        MsgBox(Err.Description)

    End Function

    Private Sub Cancel_Btm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Btm.Click

        Me.Close()

    End Sub

    Private Sub Options_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Search_Settings()

    End Sub

    ''' <summary>
    ''' Each row read overwrites the previous values, so only the last line counts; fields 3, 4 and
    ''' 6 are not used here.
    ''' </summary>
    Public Sub Search_Settings()

        On Error GoTo MyErrorHandler

        Dim Directory As String

        If Not Environment.OSVersion.Version.Major < 6 Then
            Directory = Application.LocalUserAppDataPath
        Else
            Directory = My.Application.Info.DirectoryPath
        End If

        'Search the File Names
        '********************************************************************
        Dim MyReader As New _
        Microsoft.VisualBasic.FileIO.TextFieldParser( _
        Directory & "\Settings.txt")

        Using (MyReader)
            Dim currentRow As String()

            'Structure of the File
            '********************************************************************
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")

            'Keep going through all the rows
            '********************************************************************
            Do Until MyReader.EndOfData
                currentRow = MyReader.ReadFields()
                ' A row with fewer than six fields raises an index error; the handler reports it
                ' and the check boxes are not updated.
                Main_Frm.Continous_Tr_Str = currentRow(0)
                Main_Frm.Show_Years_Str = currentRow(1)
                Main_Frm.Start_Up_Str = currentRow(2)
                Main_Frm.Topmost_Str = currentRow(5)
            Loop

            MyReader.Close()

        End Using

        ' A stored value other than exactly "True" or "False" leaves the matching check box as it
        ' was.
        If Main_Frm.Continous_Tr_Str = "True" Then
            Continous_Tr_Chk.Checked = True
        ElseIf Main_Frm.Continous_Tr_Str = "False" Then
            Continous_Tr_Chk.Checked = False
        End If

        If Main_Frm.Show_Years_Str = "True" Then
            Show_Years_Chk.Checked = True
        ElseIf Main_Frm.Show_Years_Str = "False" Then
            Show_Years_Chk.Checked = False
        End If


        ' If this changes TopMost_Chk, its CheckedChanged handler runs and writes the same value
        ' back to Main_Frm.Topmost_Str.
        If Main_Frm.Topmost_Str = "True" Then
            TopMost_Chk.Checked = True
        ElseIf Main_Frm.Topmost_Str = "False" Then
            TopMost_Chk.Checked = False
        End If

        If Main_Frm.Start_Up_Str = "True" Then
            StartUp_Chk.Checked = True
        ElseIf Main_Frm.Start_Up_Str = "False" Then
            StartUp_Chk.Checked = False
        End If


        Exit Sub


MyErrorHandler:
        MsgBox(Err.Description)

    End Sub

    Private Sub Continous_Tr_Chk_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Continous_Tr_Chk.MouseHover
        ToolTip1.SetToolTip(Continous_Tr_Chk, "If checked, will continue tracking and calculates time elapsed after a future date is expired")
    End Sub

    ''' <summary>
    ''' Unlike the other options, topmost is copied into Main_Frm on every toggle rather than in
    ''' Ok_Btm_Click.
    ''' </summary>
    Private Sub TopMost_Chk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TopMost_Chk.CheckedChanged
        If TopMost_Chk.Checked Then
            Main_Frm.Topmost_Str = "True"
        ElseIf Not TopMost_Chk.Checked Then
            Main_Frm.Topmost_Str = "False"
        End If

    End Sub

    Private Sub StartUp_Chk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartUp_Chk.CheckedChanged

    End Sub
End Class
