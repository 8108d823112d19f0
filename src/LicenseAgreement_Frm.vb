''' <summary>
''' Displays read-only text in a fixed-size dialog centred on its parent and kept off the taskbar;
''' clicking Ok closes it.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class LicenseAgreement_Frm
    Inherits System.Windows.Forms.Form

    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents OkBtm As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.OkBtm = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 12)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(390, 200)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = "The text of the licence agreement is not part of these sources."
        '
        'OkBtm
        '
        Me.OkBtm.Location = New System.Drawing.Point(329, 222)
        Me.OkBtm.Name = "OkBtm"
        Me.OkBtm.Size = New System.Drawing.Size(73, 27)
        Me.OkBtm.TabIndex = 1
        Me.OkBtm.Text = "&Ok"
        Me.OkBtm.UseVisualStyleBackColor = True
        '
        'LicenseAgreement_Frm
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(414, 261)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.OkBtm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LicenseAgreement_Frm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "License Agreement"
        Me.ResumeLayout(False)
    End Sub

    Private Sub OkBtm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtm.Click
        Me.Close()
    End Sub
End Class
