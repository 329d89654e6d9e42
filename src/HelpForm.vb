''' <summary>
''' Shows the handleiding.rtf manual from deel.datapad when the form loads.
''' </summary>
Public Class HelpForm

    Private Sub HelpForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile(deel.datapad & "/handleiding.rtf")
    End Sub
End Class
