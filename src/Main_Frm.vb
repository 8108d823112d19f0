' Partial declaration of the main window's designer half: it holds the controls as WithEvents
' fields so event handlers elsewhere in the class can bind to them by Handles, plus a block of
' public fields (strings, Long and Double values, counters, panel geometry, flags, dates) that any
' code in the class or holding a form reference can read and change. The constructor calls
' InitializeComponent to build the controls, and Dispose frees the components container before the
' base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events with a Handles clause instead of
    ''' AddHandler calls.
    ''' </summary>
    Friend WithEvents Total_Secs_Lbl As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Total_Years_Lbl As System.Windows.Forms.Label
    Friend WithEvents Total_Days_Lbl As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Display_Lbl As System.Windows.Forms.Label
    Friend WithEvents Rename_Btm As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Previous_Cmd_2 As System.Windows.Forms.Button
    Friend WithEvents Full_Scr_Cmd_2 As System.Windows.Forms.Button
    Friend WithEvents View_Mode_Cmd_2 As System.Windows.Forms.Button
    Friend WithEvents Stop_Cmd_2 As System.Windows.Forms.Button
    Friend WithEvents Next_Cmd_2 As System.Windows.Forms.Button
    Friend WithEvents Start_Cmd_2 As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Saved_Desc As DataGridViewTextBoxColumn
    Friend WithEvents Saved_Date As DataGridViewTextBoxColumn
    Friend WithEvents Saved_Time As DataGridViewTextBoxColumn
    Friend WithEvents CountUpDown As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each Timer raises Tick on the UI thread, and the matching TimerN_counter field declared
    ''' below is available to count those ticks.
    ''' </summary>
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExitFullScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UpdateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Years_lbl As System.Windows.Forms.Label
    Friend WithEvents Zoom_Btm As System.Windows.Forms.Button
    Friend WithEvents Timer10 As System.Windows.Forms.Timer

    ''' <summary>
    ''' One Dim-style line gives every listed name the trailing type, so all of these are String and
    ''' start as Nothing, not as an empty string.
    ''' </summary>
    Public D, M, H, S, M_S, Seconds, Minutes, Hours, Display_Str, Player_Status, View_Mode_Status As String
    Public Full_Screen_Str, Topmost_Str, Zoom_Str, Dates_Type, Date_String, Days, Continous_Tr_Str, Show_Years_Str, Start_Up_Str, Cell_Text As String
    ''' <summary>
    ''' These Long fields start at zero until assigned.
    ''' </summary>
    Public CX, Diff_Seconds, Diff_Seconds_Final, Diff_Years, Diff_Days, Diff_Hours, Diff_Mins, Diff_Seconds_SD As Long
    Public Display_Index, Days_Secs, Hours_Secs, Minutes_Secs, Seconds_Secs As Long
    Public Years, NewY As Double
    Public StatusBar_CT, Timer2_counter, Get_Index, Timer3_counter, Timer6_counter, Timer7_counter, Timer8_counter, Timer9_counter, Timer10_counter, Row_no, Cur_row As Integer
    ''' <summary>
    ''' Each group of four integers is named left, top, width and height for one panel or for the
    ''' form itself.
    ''' </summary>
    Public Panel1_Int_Left, Panel1_Int_top, Panel1_Int_Width, Panel1_Int_Height As Integer
    Public Panel3_Int_Left, Panel3_Int_top, Panel3_Int_Width, Panel3_Int_Height As Integer
    Public Panel11_Int_Left, Panel11_Int_top, Panel11_Int_Width, Panel11_Int_Height As Integer
    Public Panel9_Int_Left, Panel9_Int_top, Panel9_Int_Width, Panel9_Int_Height As Integer
    Public Me_Int_Width, Me_Int_Height, Me_Int_Left, Me_Int_Top As Integer
    ''' <summary>
    ''' Boolean fields start as False.
    ''' </summary>
    Public Continous_Tr, Show_Years, Use_Curr, From_Calendar, From_TreeView, From_Grid, Full_Screen, From_Start, View_Mode As Boolean
    ''' <summary>
    ''' Date fields start at Date.MinValue.
    ''' </summary>
    Public DateOne, DateTwo, DateThree As Date
    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form's Dispose still runs even if disposing the container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone; components may also be Nothing if no designer component was added to
            ' it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
