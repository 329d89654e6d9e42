''' <summary>
''' The form shows read-only text loaded from resources.
''' </summary>
Public Class Whatnew

    Private Sub Whatnew_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono draws the wrapped lines of a text with CR LF line ends over earlier lines.
        TextBox1.Text = TextBox1.Text.Replace(vbCrLf, Environment.NewLine)
    End Sub
End Class
