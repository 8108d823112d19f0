''' <summary>
''' Help window form whose constructor only builds its designer-defined controls.
''' </summary>
Public Class Help_Frm

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Public Sub New()
        InitializeComponent()

    End Sub
End Class
