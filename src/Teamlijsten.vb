' Lists tournament participants in DataGridViewDeelnemers and prints that grid. Each list button
' clears the grid, sets the shared title algemeen, adds as many rows as its namenlijstNscore count
' and copies columns 1 and 2 of hoofdschema for every player whose code starts with that list's
' letter; Button6 copies all spelersteller players. Option Compare Text makes that letter test
' case-insensitive. Printing reads the grid back page by page in PrintDocument1_PrintPage, using
' the shared printregel as the next row to print, so each preview or print first resets it to 0.
' Load decides which list buttons can be pressed.
Option Compare Text

Imports System.Drawing.Printing

Public Class Teamlijsten

    ''' <summary>
    ''' Shows list 1: hoofdschema is scanned from index 1 to spelersteller, and every match fills
    ''' the next free row, so rows keep the order of hoofdschema.
    ''' </summary>
    Private Sub Lijst1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst1.Click

        Dim teller1 As Integer
        Dim teller2 As Single

        ' gegevens opruimen
        DataGridViewDeelnemers.Rows.Clear()
        algemeen = "Overzicht van alle deelnemers in lijst 1."
        ' Rows.Add(n) gives exactly n rows (the grid has no new-row line: Mono keeps no values
        ' in it), so namenlijst1score must equal the number of players whose code starts with
        ' namenlijst1scoreletter. More matches run past the last row. A score of 0 throws, which
        ' is why Load disables this button then.
        DataGridViewDeelnemers.Rows.Add(namenlijst1score)

        ' teller2 counts the rows filled so far; it is a Single but only ever holds whole numbers,
        ' and it is converted to an Integer when used as a row index.
        teller2 = 0.0
        For teller1 = 1 To spelersteller Step 1
            ' Mid with start 1 and length 1 takes the first character of the player's code in
            ' hoofdschema(1, i).
            If Mid(hoofdschema(1, teller1), 1, 1) = namenlijst1scoreletter Then
                ' Column 0 gets hoofdschema(1, i), which is the value whose first letter chose the
                ' list, and column 1 gets hoofdschema(2, i).
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(0).Value = hoofdschema(1, teller1)
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(1).Value = hoofdschema(2, teller1)
                teller2 = teller2 + 1
            End If
        Next teller1

    End Sub

    ''' <summary>
    ''' Same steps as Lijst1_Click for list 2, with namenlijst2score rows and
    ''' namenlijst2scoreletter; Button2 to Button5 repeat them for lists 3 to 6, each with its own
    ''' count and letter.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim teller1 As Integer
        Dim teller2 As Single

        DataGridViewDeelnemers.Rows.Clear()
        algemeen = "Overzicht van alle deelnemers in lijst 2."
        DataGridViewDeelnemers.Rows.Add(namenlijst2score)

        teller2 = 0.0
        For teller1 = 1 To spelersteller Step 1
            If Mid(hoofdschema(1, teller1), 1, 1) = namenlijst2scoreletter Then
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(0).Value = hoofdschema(1, teller1)
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(1).Value = hoofdschema(2, teller1)
                teller2 = teller2 + 1
            End If
        Next teller1
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim teller1 As Integer
        Dim teller2 As Single

        DataGridViewDeelnemers.Rows.Clear()
        algemeen = "Overzicht van alle deelnemers in lijst 3."
        DataGridViewDeelnemers.Rows.Add(namenlijst3score)

        teller2 = 0.0
        For teller1 = 1 To spelersteller Step 1
            If Mid(hoofdschema(1, teller1), 1, 1) = namenlijst3scoreletter Then
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(0).Value = hoofdschema(1, teller1)
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(1).Value = hoofdschema(2, teller1)
                teller2 = teller2 + 1
            End If
        Next teller1
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim teller1 As Integer
        Dim teller2 As Single

        DataGridViewDeelnemers.Rows.Clear()
        algemeen = "Overzicht van alle deelnemers in lijst 4."
        DataGridViewDeelnemers.Rows.Add(namenlijst4score)

        teller2 = 0.0
        For teller1 = 1 To spelersteller Step 1
            If Mid(hoofdschema(1, teller1), 1, 1) = namenlijst4scoreletter Then
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(0).Value = hoofdschema(1, teller1)
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(1).Value = hoofdschema(2, teller1)
                teller2 = teller2 + 1
            End If
        Next teller1
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim teller1 As Integer
        Dim teller2 As Single

        DataGridViewDeelnemers.Rows.Clear()
        algemeen = "Overzicht van alle deelnemers in lijst 5."
        DataGridViewDeelnemers.Rows.Add(namenlijst5score)

        teller2 = 0.0
        For teller1 = 1 To spelersteller Step 1
            If Mid(hoofdschema(1, teller1), 1, 1) = namenlijst5scoreletter Then
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(0).Value = hoofdschema(1, teller1)
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(1).Value = hoofdschema(2, teller1)
                teller2 = teller2 + 1
            End If
        Next teller1
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim teller1 As Integer
        Dim teller2 As Single

        DataGridViewDeelnemers.Rows.Clear()
        algemeen = "Overzicht van alle deelnemers in lijst 6."
        DataGridViewDeelnemers.Rows.Add(namenlijst6score)

        teller2 = 0.0
        For teller1 = 1 To spelersteller Step 1
            If Mid(hoofdschema(1, teller1), 1, 1) = namenlijst6scoreletter Then
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(0).Value = hoofdschema(1, teller1)
                Me.DataGridViewDeelnemers.Rows(teller2).Cells(1).Value = hoofdschema(2, teller1)
                teller2 = teller2 + 1
            End If
        Next teller1
    End Sub

    ''' <summary>
    ''' Shows every player with no letter test, so row i - 1 holds hoofdschema entry i.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim teller1 As Integer
        Dim teller2 As Single

        DataGridViewDeelnemers.Rows.Clear()
        algemeen = "Overzicht van alle deelnemers."
        ' Same row rule, so all spelersteller players fit.
        DataGridViewDeelnemers.Rows.Add(spelersteller)

        teller2 = 0.0
        For teller1 = 1 To spelersteller Step 1
            Me.DataGridViewDeelnemers.Rows(teller2).Cells(0).Value = hoofdschema(1, teller1)
            Me.DataGridViewDeelnemers.Rows(teller2).Cells(1).Value = hoofdschema(2, teller1)
            teller2 = teller2 + 1
        Next teller1
    End Sub

    ''' <summary>
    ''' Scales an image to a target size; with preserveAspectRatio it uses the smaller of the width
    ''' and height ratios, so the result fits inside the target without distortion, otherwise it
    ''' stretches to exactly that size.
    ''' </summary>
    Public Shared Function ResizeImage(ByVal image As Image, ByVal [size] As Size, Optional ByVal preserveAspectRatio As Boolean = True) As Image
        Dim newWidth As Integer
        Dim newHeight As Integer
        If preserveAspectRatio Then
            Dim originalWidth As Integer = image.Width
            Dim originalHeight As Integer = image.Height
            Dim percentWidth As Single = CSng([size].Width) / CSng(originalWidth)
            Dim percentHeight As Single = CSng([size].Height) / CSng(originalHeight)
            ' Example: a 200 x 100 image into 60 x 60 gives ratios 0.3 and 0.6; 0.3 is taken, so
            ' the result is 60 x 30.
            Dim percent As Single = If(percentHeight < percentWidth, percentHeight, percentWidth)
            newWidth = CInt(originalWidth * percent)
            newHeight = CInt(originalHeight * percent)
        Else
            newWidth = [size].Width
            newHeight = [size].Height
        End If
        ' The returned Bitmap is new and belongs to the caller, which must dispose it, as the
        ' PrintPage handler does.
        Dim newImage As Image = New Bitmap(newWidth, newHeight)
        Using graphicsHandle As Graphics = Graphics.FromImage(newImage)
            graphicsHandle.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            graphicsHandle.DrawImage(image, 0, 0, newWidth, newHeight)
        End Using
        Return newImage
    End Function

    ''' <summary>
    ''' Draws one page: logo and three heading lines, then a header row, then grid rows from
    ''' printregel onward until the next row would pass the bottom margin. It sets HasMorePages and
    ''' returns with printregel at the first unprinted row, so the next call continues there.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Hundredths of an inch on Mono's printer too, where text would land 100/72 off or be lost.
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' 72 points per inch times 0.72 gives one unit per hundredth of an inch, the unit of
        ' MarginBounds, so margins, column widths and the offsets below share one scale.
        e.Graphics.ScaleTransform(0.72, 0.72)
        With DataGridViewDeelnemers

            Dim cellFormat As New StringFormat(StringFormatFlags.LineLimit)
            Dim topMargin As Single = e.MarginBounds.Top
            Dim leftMargin As Single = e.MarginBounds.Left
            Dim rowHeight As Single = 0
            Dim logim As System.Drawing.Image
            Dim imgcopy As Image

            ' The logo is read from datapad on every page; FromFile throws if logo.jpg is missing.
            logim = System.Drawing.Image.FromFile(datapad + "/logo.jpg")
            imgcopy = ResizeImage(logim, New Size(60, 60), True)
            cellFormat.LineAlignment = StringAlignment.Center
            cellFormat.Trimming = StringTrimming.EllipsisCharacter

            ' Heading text starts 80 units right of the margin, which clears the logo scaled to at
            ' most 60 x 60.
            Dim leftmargin1 As Single = leftMargin + 80
            ' The logo is left out when illegaal is True, but the heading stays shifted right.
            If illegaal = False Then
                e.Graphics.DrawImage(imgcopy, leftMargin, topMargin)
            End If
            imgcopy.Dispose()
            logim.Dispose()
            e.Graphics.DrawString(koptekst, New Font("Arial", 11, FontStyle.Bold), Brushes.Black, leftmargin1, topMargin)
            ' Each heading line moves the pen down 25 units, the last one 20, before the table
            ' starts.
            topMargin = topMargin + 25
            e.Graphics.DrawString(koptekst1, New Font("Arial", 11, FontStyle.Bold), Brushes.Black, leftmargin1, topMargin)
            topMargin = topMargin + 25
            e.Graphics.DrawString("Deelnemende spelers. Evenement: " + evenement, New Font("Arial", 12, FontStyle.Bold), Brushes.Black, leftmargin1, topMargin)
            topMargin = topMargin + 20

            '(1) Print the column headers first
            leftMargin = e.MarginBounds.Left
            rowHeight = 0

            ' Header cells take their width from the grid columns and a fixed height of 20, side
            ' by side from the left margin.
            For Each col As DataGridViewColumn In DataGridViewDeelnemers.Columns
                Dim cellBound As New RectangleF(leftMargin, topMargin, col.Width, 20)

                e.Graphics.DrawRectangle(Pens.Black, cellBound.Left, cellBound.Top, cellBound.Width, cellBound.Height)
                e.Graphics.DrawString(col.HeaderText, .Font, Brushes.Black, cellBound, cellFormat)

                leftMargin += cellBound.Width
                rowHeight = Math.Max(rowHeight, cellBound.Height)
            Next

            topMargin += rowHeight

            Dim rw As DataGridViewRow
            Dim cl As DataGridViewCell

            ' Without a new-row line in the grid, RowCount is exactly the number of rows added by
            ' the last list button.
            While printregel < .RowCount
                rw = .Rows(printregel)
                leftMargin = e.MarginBounds.Left
                rowHeight = 0

                For Each cl In rw.Cells
                    ' Data cells use the cell's own size, so printed widths follow the column
                    ' widths set in the grid.
                    Dim cellBound As New RectangleF(leftMargin, topMargin, cl.Size.Width, cl.Size.Height)

                    e.Graphics.DrawRectangle(Pens.Black, cellBound.Left, cellBound.Top, cellBound.Width, cellBound.Height)
                    e.Graphics.DrawString(cl.FormattedValue.ToString(), .Font, Brushes.Black, cellBound, cellFormat)

                    leftMargin += cellBound.Width
                    rowHeight = Math.Max(rowHeight, cellBound.Height)
                Next

                topMargin += rowHeight
                printregel = printregel + 1

                ' The next row is assumed to be as high as this one. Example: bottom 1069, a
                ' 22-high row ending at 1050 gives 1072, so a new page is started if rows remain.
                If topMargin + rowHeight > e.MarginBounds.Bottom And printregel < .RowCount Then
                    e.HasMorePages = True

                    Return
                End If
            End While

            ' Reset after the last row so the next print or preview starts from the first row.
            printregel = 0

        End With

    End Sub

    ''' <summary>
    ''' Preview resets printregel so it starts at row 0 even if an earlier run stopped partway.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        printregel = 0
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Re-enables every list button, then disables those whose list is empty.
    ''' </summary>
    Private Sub Teamlijsten_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim aantalvul As Single

        ' aantalvul starts at the six lists and loses one per empty list.
        aantalvul = 6.0

        Lijst1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button1.Enabled = True


        ' aantalvul counts the lists that have players. Each empty list gets its button disabled,
        ' because Rows.Add(0) would throw.
        If namenlijst1score = 0 Then
            Lijst1.Enabled = False
            aantalvul = aantalvul - 1
        End If
        If namenlijst2score = 0 Then
            Button1.Enabled = False
            aantalvul = aantalvul - 1
        End If
        If namenlijst3score = 0 Then
            Button2.Enabled = False
            aantalvul = aantalvul - 1
        End If
        If namenlijst4score = 0 Then
            Button3.Enabled = False
            aantalvul = aantalvul - 1
        End If
        If namenlijst5score = 0 Then
            Button4.Enabled = False
            aantalvul = aantalvul - 1
        End If
        If namenlijst6score = 0 Then
            Button5.Enabled = False
            aantalvul = aantalvul - 1
        End If
        ' The all-players button is enabled only when at least two lists hold players.
        If aantalvul < 2.0 Then
            Button6.Enabled = False
        Else
            Button6.Enabled = True
        End If
        ' These three buttons are disabled each time the form loads.
        ExcelButton.Enabled = False
        AdobeButton.Enabled = False
        MailButton.Enabled = False


    End Sub

    ''' <summary>
    ''' Margins chosen here go into PrintDocument1, so PrintPage's MarginBounds use them in both
    ''' preview and print.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' paginainstellen
        PageSetupDialog1.Document = PrintDocument1
        PageSetupDialog1.ShowDialog()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' afdrukinstellingen
        PrintDialog1.Document = PrintDocument1
        ' OK prints the pages of the preview on the printer chosen here.
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            ' Reset so printing starts at the first grid row, whatever an earlier preview left in
            ' printregel.
            printregel = 0
            ' Mono leaves its own controller after OK, with which a later preview prints again.
            PrintDocument1.PrintController = New Printing.StandardPrintController
            PrintDocument1.Print()
        End If

    End Sub
End Class
