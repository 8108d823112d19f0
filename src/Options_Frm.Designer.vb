<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options_Frm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Continous_Tr_Chk = New System.Windows.Forms.CheckBox
        Me.Show_Years_Chk = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TopMost_Chk = New System.Windows.Forms.CheckBox
        Me.StartUp_Chk = New System.Windows.Forms.CheckBox
        Me.Cancel_Btm = New System.Windows.Forms.Button
        Me.Ok_Btm = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(6, 11)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(350, 193)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Lavender
        Me.TabPage1.Controls.Add(Me.Continous_Tr_Chk)
        Me.TabPage1.Controls.Add(Me.Show_Years_Chk)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(342, 167)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        '
        'Continous_Tr_Chk
        '
        Me.Continous_Tr_Chk.AutoSize = True
        Me.Continous_Tr_Chk.Location = New System.Drawing.Point(21, 27)
        Me.Continous_Tr_Chk.Name = "Continous_Tr_Chk"
        Me.Continous_Tr_Chk.Size = New System.Drawing.Size(118, 17)
        Me.Continous_Tr_Chk.TabIndex = 2
        Me.Continous_Tr_Chk.Text = "Continous Tracking"
        Me.Continous_Tr_Chk.UseVisualStyleBackColor = True
        '
        'Show_Years_Chk
        '
        Me.Show_Years_Chk.AutoSize = True
        Me.Show_Years_Chk.Location = New System.Drawing.Point(21, 66)
        Me.Show_Years_Chk.Name = "Show_Years_Chk"
        Me.Show_Years_Chk.Size = New System.Drawing.Size(83, 17)
        Me.Show_Years_Chk.TabIndex = 3
        Me.Show_Years_Chk.Text = "Show Years"
        Me.Show_Years_Chk.UseVisualStyleBackColor = True
        Me.Show_Years_Chk.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Lavender
        Me.TabPage2.Controls.Add(Me.TopMost_Chk)
        Me.TabPage2.Controls.Add(Me.StartUp_Chk)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(342, 167)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "System"
        '
        'TopMost_Chk
        '
        Me.TopMost_Chk.AutoSize = True
        Me.TopMost_Chk.Location = New System.Drawing.Point(24, 79)
        Me.TopMost_Chk.Name = "TopMost_Chk"
        Me.TopMost_Chk.Size = New System.Drawing.Size(162, 17)
        Me.TopMost_Chk.TabIndex = 2
        Me.TopMost_Chk.Text = "Show on top (Compact view)"
        Me.TopMost_Chk.UseVisualStyleBackColor = True
        '
        'StartUp_Chk
        '
        Me.StartUp_Chk.AutoSize = True
        Me.StartUp_Chk.Location = New System.Drawing.Point(24, 35)
        Me.StartUp_Chk.Name = "StartUp_Chk"
        Me.StartUp_Chk.Size = New System.Drawing.Size(96, 17)
        Me.StartUp_Chk.TabIndex = 1
        Me.StartUp_Chk.Text = "Run at start up"
        Me.StartUp_Chk.UseVisualStyleBackColor = True
        '
        'Cancel_Btm
        '
        Me.Cancel_Btm.Location = New System.Drawing.Point(279, 211)
        Me.Cancel_Btm.Name = "Cancel_Btm"
        Me.Cancel_Btm.Size = New System.Drawing.Size(70, 30)
        Me.Cancel_Btm.TabIndex = 5
        Me.Cancel_Btm.Text = "&Cancel"
        Me.Cancel_Btm.UseVisualStyleBackColor = True
        '
        'Ok_Btm
        '
        Me.Ok_Btm.Location = New System.Drawing.Point(191, 210)
        Me.Ok_Btm.Name = "Ok_Btm"
        Me.Ok_Btm.Size = New System.Drawing.Size(70, 30)
        Me.Ok_Btm.TabIndex = 4
        Me.Ok_Btm.Text = "&Ok"
        Me.Ok_Btm.UseVisualStyleBackColor = True
        '
        'Options_Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(368, 259)
        Me.Controls.Add(Me.Cancel_Btm)
        Me.Controls.Add(Me.Ok_Btm)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Options_Frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TimeOne - Options"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Continous_Tr_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents Show_Years_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents StartUp_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents Cancel_Btm As System.Windows.Forms.Button
    Friend WithEvents Ok_Btm As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TopMost_Chk As System.Windows.Forms.CheckBox
End Class
