<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Two_Points_Frm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Two_Points_Frm))
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Show_Years_Chk = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Secs_Lbl = New System.Windows.Forms.Label
        Me.Mins_Lbl = New System.Windows.Forms.Label
        Me.Hours_Lbl = New System.Windows.Forms.Label
        Me.Days_Lbl = New System.Windows.Forms.Label
        Me.Years_Lbl = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.CustomFormat = "MM/dd/yyyy"
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker4.Location = New System.Drawing.Point(117, 29)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.ShowUpDown = True
        Me.DateTimePicker4.Size = New System.Drawing.Size(86, 20)
        Me.DateTimePicker4.TabIndex = 50
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.GroupBox1.Controls.Add(Me.DateTimePicker4)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox1.Location = New System.Drawing.Point(248, 86)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 75)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Point2"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CustomFormat = "MM/dd/yyyy"
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(11, 29)
        Me.DateTimePicker3.MaxDate = New Date(2300, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker3.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePicker3.TabIndex = 49
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "MM/dd/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(11, 29)
        Me.DateTimePicker1.MaxDate = New Date(2300, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePicker1.TabIndex = 49
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "MM/dd/yyyy"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(117, 29)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(86, 20)
        Me.DateTimePicker2.TabIndex = 50
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(483, 131)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 27)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.GroupBox3.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox3.Location = New System.Drawing.Point(25, 86)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(217, 75)
        Me.GroupBox3.TabIndex = 59
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Point1"
        '
        'Show_Years_Chk
        '
        Me.Show_Years_Chk.AutoSize = True
        Me.Show_Years_Chk.Location = New System.Drawing.Point(483, 38)
        Me.Show_Years_Chk.Name = "Show_Years_Chk"
        Me.Show_Years_Chk.Size = New System.Drawing.Size(83, 17)
        Me.Show_Years_Chk.TabIndex = 58
        Me.Show_Years_Chk.Text = "Show Years"
        Me.Show_Years_Chk.UseVisualStyleBackColor = True
        Me.Show_Years_Chk.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Secs_Lbl)
        Me.Panel1.Controls.Add(Me.Mins_Lbl)
        Me.Panel1.Controls.Add(Me.Hours_Lbl)
        Me.Panel1.Controls.Add(Me.Days_Lbl)
        Me.Panel1.Controls.Add(Me.Years_Lbl)
        Me.Panel1.Location = New System.Drawing.Point(80, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(332, 57)
        Me.Panel1.TabIndex = 62
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(264, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Secs"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(187, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Mins"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(107, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Hours"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(30, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Days"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Years"
        Me.Label1.Visible = False
        '
        'Secs_Lbl
        '
        Me.Secs_Lbl.BackColor = System.Drawing.Color.DeepPink
        Me.Secs_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Secs_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Secs_Lbl.ForeColor = System.Drawing.Color.White
        Me.Secs_Lbl.Location = New System.Drawing.Point(247, 14)
        Me.Secs_Lbl.Name = "Secs_Lbl"
        Me.Secs_Lbl.Size = New System.Drawing.Size(64, 20)
        Me.Secs_Lbl.TabIndex = 4
        Me.Secs_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mins_Lbl
        '
        Me.Mins_Lbl.BackColor = System.Drawing.Color.DeepPink
        Me.Mins_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mins_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mins_Lbl.ForeColor = System.Drawing.Color.White
        Me.Mins_Lbl.Location = New System.Drawing.Point(170, 14)
        Me.Mins_Lbl.Name = "Mins_Lbl"
        Me.Mins_Lbl.Size = New System.Drawing.Size(64, 20)
        Me.Mins_Lbl.TabIndex = 3
        Me.Mins_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hours_Lbl
        '
        Me.Hours_Lbl.BackColor = System.Drawing.Color.DeepPink
        Me.Hours_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Hours_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours_Lbl.ForeColor = System.Drawing.Color.White
        Me.Hours_Lbl.Location = New System.Drawing.Point(92, 14)
        Me.Hours_Lbl.Name = "Hours_Lbl"
        Me.Hours_Lbl.Size = New System.Drawing.Size(64, 20)
        Me.Hours_Lbl.TabIndex = 2
        Me.Hours_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Days_Lbl
        '
        Me.Days_Lbl.BackColor = System.Drawing.Color.DeepPink
        Me.Days_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Days_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Days_Lbl.ForeColor = System.Drawing.Color.White
        Me.Days_Lbl.Location = New System.Drawing.Point(15, 14)
        Me.Days_Lbl.Name = "Days_Lbl"
        Me.Days_Lbl.Size = New System.Drawing.Size(64, 20)
        Me.Days_Lbl.TabIndex = 1
        Me.Days_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Years_Lbl
        '
        Me.Years_Lbl.BackColor = System.Drawing.Color.DeepPink
        Me.Years_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Years_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Years_Lbl.ForeColor = System.Drawing.Color.White
        Me.Years_Lbl.Location = New System.Drawing.Point(-9, 10)
        Me.Years_Lbl.Name = "Years_Lbl"
        Me.Years_Lbl.Size = New System.Drawing.Size(64, 20)
        Me.Years_Lbl.TabIndex = 0
        Me.Years_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Years_Lbl.Visible = False
        '
        'Two_Points_Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(569, 179)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Show_Years_Chk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Two_Points_Frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TimeOne - Two Points Difference"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Show_Years_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Secs_Lbl As System.Windows.Forms.Label
    Friend WithEvents Mins_Lbl As System.Windows.Forms.Label
    Friend WithEvents Hours_Lbl As System.Windows.Forms.Label
    Friend WithEvents Days_Lbl As System.Windows.Forms.Label
    Friend WithEvents Years_Lbl As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
