''' <summary>
''' On load, fills a 70-column grid from deel.hoofdschema, with one row per deel.spelersteller; the
''' array's first index picks the column and its second the row, both 1-based.
''' </summary>
Public Class Controleschema

    Private Sub Controleschema_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridViewtotaal.ColumnCount = 70
        DataGridViewtotaal.Refresh()
        DataGridViewtotaal.Rows.Add(deel.spelersteller)
        For x = 1 To deel.spelersteller
            For y = 1 To 70

                DataGridViewtotaal.Rows(x - 1).Cells(y - 1).Value = deel.hoofdschema(y, x)

            Next
        Next
    End Sub

End Class
