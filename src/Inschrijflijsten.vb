Option Compare Text

Imports System.Drawing.Printing

''' <summary>
''' (Voor)inschrijflijsten: a sheet on which participants register before an event. A title, a
''' chosen number of numbered lines with Nr, Naam and an empty column to sign, optionally filled
''' from a name list (*.lst in datapad).
''' </summary>
Public Class Inschrijflijsten

    Private Sub Inschrijflijsten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.ColumnCount = 3
        DataGridView1.Columns(0).HeaderText = "Nr"
        DataGridView1.Columns(0).Width = 40
        DataGridView1.Columns(1).HeaderText = "Naam"
        DataGridView1.Columns(1).Width = 250
        DataGridView1.Columns(2).HeaderText = "Handtekening"
        DataGridView1.Columns(2).Width = 250
        DataGridView1.RowTemplate.Height = 30
        TextBox1.Text = evenement
        For Each bestand As System.IO.FileInfo In New System.IO.DirectoryInfo(datapad).GetFiles("*.lst")
            ComboBoxLijst.Items.Add(bestand.Name)
        Next
    End Sub

    ''' <summary>Numbers the lines; a chosen name list fills the names, one a line.</summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim namen() As String = {}
        If ComboBoxLijst.Text <> "" Then
            namen = System.IO.File.ReadAllLines(datapad & "/" & ComboBoxLijst.Text).Where(Function(n) n <> "").ToArray
        End If
        DataGridView1.Rows.Clear()
        For regel As Integer = 1 To Math.Max(NumericUpDown1.Value, namen.Length)
            DataGridView1.Rows.Add(regel, If(regel <= namen.Length, namen(regel - 1), ""), "")
        Next
    End Sub

    ''' <summary>
    ''' Draws what heads every printed page: the logo (only when registered), koptekst, koptekst1
    ''' and the heading line. Returns where the page's content starts.
    ''' </summary>
    Public Shared Function Kop(ByVal e As PrintPageEventArgs, ByVal regel As String) As Single
        Dim topMargin As Single = e.MarginBounds.Top
        Dim leftmargin1 As Single = e.MarginBounds.Left + 80
        ' Read on every page, as the other printouts do.
        Dim logim As Image = System.Drawing.Image.FromFile(datapad + "/logo.jpg")
        If illegaal = False Then
            e.Graphics.DrawImage(Teamlijsten.ResizeImage(logim, New Size(60, 60), True), e.MarginBounds.Left, topMargin)
        End If
        e.Graphics.DrawString(koptekst, New Font("Arial", 11, FontStyle.Bold), Brushes.Black, leftmargin1, topMargin)
        e.Graphics.DrawString(koptekst1, New Font("Arial", 11, FontStyle.Bold), Brushes.Black, leftmargin1, topMargin + 25)
        e.Graphics.DrawString(regel, New Font("Arial", 12, FontStyle.Bold), Brushes.Black, leftmargin1, topMargin + 50)
        Return topMargin + 80
    End Function

    ''' <summary>The column headers, then the rows from printregel on until the page is full.</summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Hundredths of an inch on Mono's printer too, where text would land 100/72 off or be lost.
        e.Graphics.PageUnit = GraphicsUnit.Point
        e.Graphics.ScaleTransform(0.72, 0.72)
        Dim cellFormat As New StringFormat(StringFormatFlags.LineLimit)
        cellFormat.LineAlignment = StringAlignment.Center
        cellFormat.Trimming = StringTrimming.EllipsisCharacter
        Dim topMargin As Single = Kop(e, "Inschrijflijst: " + TextBox1.Text)
        Dim leftMargin As Single = e.MarginBounds.Left
        For Each col As DataGridViewColumn In DataGridView1.Columns
            Dim cellBound As New RectangleF(leftMargin, topMargin, col.Width, 20)
            e.Graphics.DrawRectangle(Pens.Black, cellBound.Left, cellBound.Top, cellBound.Width, cellBound.Height)
            e.Graphics.DrawString(col.HeaderText, DataGridView1.Font, Brushes.Black, cellBound, cellFormat)
            leftMargin += cellBound.Width
        Next
        topMargin += 20
        While printregel < DataGridView1.RowCount
            leftMargin = e.MarginBounds.Left
            For Each cl As DataGridViewCell In DataGridView1.Rows(printregel).Cells
                Dim cellBound As New RectangleF(leftMargin, topMargin, cl.Size.Width, cl.Size.Height)
                e.Graphics.DrawRectangle(Pens.Black, cellBound.Left, cellBound.Top, cellBound.Width, cellBound.Height)
                e.Graphics.DrawString(cl.FormattedValue.ToString(), DataGridView1.Font, Brushes.Black, cellBound, cellFormat)
                leftMargin += cellBound.Width
            Next
            topMargin += DataGridView1.Rows(printregel).Height
            printregel = printregel + 1
            If topMargin + DataGridView1.RowTemplate.Height > e.MarginBounds.Bottom And printregel < DataGridView1.RowCount Then
                e.HasMorePages = True
                Return
            End If
        End While
        printregel = 0
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        printregel = 0
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prints on the printer chosen here. Mono's print preview has no working print button.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        PrintDialog1.Document = PrintDocument1
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            printregel = 0
            ' Mono leaves its own controller after OK, with which a later preview prints again.
            PrintDocument1.PrintController = New Printing.StandardPrintController
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PageSetupDialog1.Document = PrintDocument1
        PageSetupDialog1.ShowDialog()
    End Sub
End Class
