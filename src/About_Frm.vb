' Shows an about box: on load it sets the caption from the assembly title, falling back to the
' assembly name, and shows the product name. Hovering over either clickable label sets a hand
' cursor, and moving over bare form area restores the default. Label1 opens the license agreement
' modally, the web link label opens a web address, and the OK button closes the form.
Imports System.Reflection

Public NotInheritable Class About_Frm

#Region "Objects"


#End Region

    Private Sub About_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' An empty title falls back to the assembly name without extension, so an assembly named
        ' "Tool" gives the caption "About Tool".
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        LabelProductName.Text = My.Application.Info.ProductName
    End Sub


    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OkBtm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtm.Click
        Me.Close()
    End Sub

    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Labels raise their own MouseMove events, so this fires only over bare form area, undoing the
    ''' hand cursor set by the label handlers.
    ''' </summary>
    Private Sub About_Frm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' ShowDialog blocks this handler until the license window closes.
        LicenseAgreement_Frm.ShowDialog()
    End Sub

    Private Sub WebLink_Lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebLink_Lbl.Click
        Dim sTarget As String = "http://www.welrotecsolutions.com"
        ' Process.Start passes the address to the shell, which opens it in the default browser.
        Process.Start(sTarget)
    End Sub

    Private Sub WebLink_Lbl_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WebLink_Lbl.MouseMove
        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub Label1_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
