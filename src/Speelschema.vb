' Builds a playing schedule in a grid, in one of five views, and prints it with a preview. Four
' buttons fill compact all-round views: two take their rows from schema1, as team numbers or as
' names through Zoekteam, and two take their rows from hoofdschema, sorted on column 0. Maakronde
' shows the one round picked in NumericUpDown1, with three names per team. Every filler sets
' lijstgevuld, the heading algemeen and printlandscape; Pagina applies these to the page settings,
' and PrintPage then redraws the grid cell by cell, using printregel as the row cursor across
' pages. Zoekteam and Zoeknaam take their input and return their results through shared variables
' (zoekspeler, tempsingle, naam1 to naam3), so callers set them just before each call and read
' them just after.
Option Compare Text
Public Class Speelschema
    ''' <summary>
    ''' lijstgevuld becomes True once any view has filled the grid, and Button7 refuses a preview
    ''' until then; printlandscape is the orientation chosen by the last filler, which Pagina
    ''' applies.
    ''' </summary>
    Dim lijstgevuld, printlandscape As Boolean
    ''' <summary>
    ''' cw is the width of each team column and c0 the width of column 0; each filler sets both
    ''' before calling Zetkolommen, which reads them.
    ''' </summary>
    Dim cw, c0 As Single

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If lijstgevuld = False Then MsgBox("Kies eerst welk soort lijst u wenst!") : Exit Sub
        Pagina()
        ' Pagina runs before the document is attached, so the preview starts at row 0 and uses the
        ' orientation of the current view.
        PrintPreviewDialogSchema.Document = PrintDocumentSchema
        PrintPreviewDialogSchema.ShowDialog()
    End Sub

    ''' <summary>The first grid row, orientation and margins, for the preview and the print.</summary>
    Private Sub Pagina()
        printregel = 0
        ' Orientation is written again on every call, so a choice made in the page setup dialog
        ' lasts only until the next preview or print.
        If printlandscape = True Then
            PrintDocumentSchema.DefaultPageSettings.Landscape = True

        Else : PrintDocumentSchema.DefaultPageSettings.Landscape = False

        End If
        ' Margins are in hundredths of an inch; only left and top are reset to 20, while right and
        ' bottom keep whatever page setup set.
        PrintDocumentSchema.DefaultPageSettings.Margins.Left = 20
        PrintDocumentSchema.DefaultPageSettings.Margins.Top = 20
    End Sub
    ''' <summary>
    ''' Scales an image into size. With preserveAspectRatio it keeps the shape: a 300x150 image into
    ''' 60x60 gives ratios 0.2 and 0.4, takes 0.2 and returns a 60x30 image. Without it the image is
    ''' stretched to exactly size.
    ''' </summary>
    Public Shared Function ResizeImage(ByVal image As Image, ByVal size As Size, Optional ByVal preserveAspectRatio As Boolean = True) As Image
        Dim newWidth As Integer
        Dim newHeight As Integer
        If preserveAspectRatio Then
            Dim originalWidth As Integer = image.Width
            Dim originalHeight As Integer = image.Height
            Dim percentWidth As Single = CSng(size.Width) / CSng(originalWidth)
            Dim percentHeight As Single = CSng(size.Height) / CSng(originalHeight)
            Dim percent As Single
            ' Taking the smaller ratio makes both sides fit inside size; the other side ends up
            ' shorter than its limit.
            If percentHeight < percentWidth Then
                percent = percentHeight
            Else
                percent = percentWidth
            End If
            newWidth = CInt(originalWidth * percent)
            newHeight = CInt(originalHeight * percent)
        Else
            newWidth = size.Width
            newHeight = size.Height
        End If
        ' The caller owns the new bitmap and disposes it. A side that rounds to 0 makes Bitmap
        ' throw ArgumentException: a 1000x1 image into 60x60 gives percent 0.06 and height
        ' CInt(0.06) = 0.
        Dim newImage As Image = New Bitmap(newWidth, newHeight)
        Using graphicsHandle As Graphics = Graphics.FromImage(newImage)
            graphicsHandle.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            graphicsHandle.DrawImage(image, 0, 0, newWidth, newHeight)
        End Using
        Return newImage
    End Function

    ''' <summary>
    ''' Called once per page. printregel is the row cursor kept between calls, so each page redraws
    ''' logo, headings and column headers and then continues at the row where the previous page
    ''' stopped. It is set back to 0 after the last row, so a later print or preview starts
    ''' again at the top.
    ''' </summary>
    Private Sub PrintDocumentSchema_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentSchema.PrintPage
        ' Hundredths of an inch on Mono's printer too, where text would land 100/72 off or be lost.
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' One unit becomes 0.72 point, and 0.72/72 inch is 1/100 inch, so drawing coordinates
        ' match MarginBounds, which is in hundredths.
        e.Graphics.ScaleTransform(0.72, 0.72)
        With DataGridViewSchema
            ' LineLimit draws only lines that fit whole in the cell rectangle, LineAlignment
            ' centres them vertically, and EllipsisCharacter marks text that was cut.
            Dim strFormat As New StringFormat(StringFormatFlags.LineLimit)

            ' Initial x and y values for row
            Dim yPos As Single = e.MarginBounds.Top
            Dim xPos As Single = e.MarginBounds.Left
            Dim h As Single = 0

            strFormat.LineAlignment = StringAlignment.Center
            strFormat.Trimming = StringTrimming.EllipsisCharacter
            'Heading
            Dim imp As Image = System.Drawing.Bitmap.FromFile(datapad + "/logo.jpg")
            Dim thumb As Image = ResizeImage(imp, New Size(60, 60))
            ' When illegaal is set only the logo is skipped; the heading texts still start 80
            ' units to the right, past the 60-unit thumbnail.
            If illegaal = False Then e.Graphics.DrawImage(thumb, xPos, yPos)
            thumb.Dispose()
            imp.Dispose()
            Dim tempcx As Single
            tempcx = xPos + 80
            e.Graphics.DrawString(koptekst, New Font("Arial", 11, FontStyle.Regular), Brushes.Black, tempcx, _
                  yPos)
            ' The steps 25 + 25 + 22 + 22 put the column headers 94 units below the top margin on
            ' every page.
            yPos += 25
            e.Graphics.DrawString(koptekst1, New Font("Arial", 11, FontStyle.Regular), Brushes.Black, tempcx, _
                  yPos)
            yPos += 25
            e.Graphics.DrawString(algemeen, New Font("Arial", 11, FontStyle.Bold), Brushes.Black, tempcx, _
                  yPos)
            yPos += 22
            e.Graphics.DrawString("Evenement: " & evenement, New Font("Arial", 11, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left, _
                  yPos)
            yPos += 22
            xPos = e.MarginBounds.Left

            h = 0
            ' First draw the header and determine the max height
            Dim col As DataGridViewColumn
            ' Grid pixel widths are used directly as hundredths of an inch, so a 250-wide column
            ' prints 2.5 inches wide and a 2-wide spacer prints as a thin gap; header cells are a
            ' fixed 20 high.
            For Each col In DataGridViewSchema.Columns
                Dim r0 As New RectangleF(xPos, yPos, col.Width, 20)
                e.Graphics.DrawRectangle(Pens.Black, r0.Left, r0.Top, r0.Width, r0.Height)
                e.Graphics.DrawString(col.HeaderText, .Font, Brushes.Black, r0, strFormat)
                xPos += r0.Width
                h = Math.Max(h, r0.Height)
            Next
            yPos += h
            ' Then draw the cell, relying on the information we have
            ' about the header. Also check whether next row will fit
            While printregel < .RowCount

                ' printregel is not reset here, so after a page break this loop resumes at the
                ' first row not yet drawn.
                Dim row As DataGridViewRow = .Rows(printregel)

                Dim cell As DataGridViewCell
                xPos = e.MarginBounds.Left
                h = 0
                For Each cell In row.Cells
                    ' cell.Size carries the grid's row heights into the print, including the
                    ' three-line rows that Maakronde sets.
                    Dim r1 As New RectangleF(xPos, yPos, cell.Size.Width, cell.Size.Height)
                    e.Graphics.DrawRectangle(Pens.Black, r1.Left, r1.Top, r1.Width, r1.Height)
                    e.Graphics.DrawString(cell.FormattedValue.ToString(), .Font, Brushes.Black, r1, strFormat)
                    xPos += r1.Width
                    h = Math.Max(h, r1.Height)
                Next
                yPos += h
                printregel += 1
                ' Bottom is checked only after a row has been drawn, so a row is never split and
                ' every page gets at least one row. The last row's height h stands in for the next
                ' row's: if Bottom is 1149, yPos 1140 with h 22 gives 1162, and a new page starts.
                If yPos + h > e.MarginBounds.Bottom And printregel < .RowCount Then
                    e.HasMorePages = True
                    ' Leaving here keeps printregel on the next row; the next PrintPage call
                    ' redraws logo, headings and column headers before continuing.
                    Exit Sub
                End If
            End While
            ' HasMorePages stays False on this last page, so the print ends here.
            printregel = 0
        End With
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        PrintDialogSchema.Document = PrintDocumentSchema
        ' OK prints the pages of the preview on the printer chosen here.
        If PrintDialogSchema.ShowDialog() = DialogResult.OK Then
            ' Pagina resets printregel, so printing starts at the top even if an earlier preview
            ' was closed mid-document.
            Pagina()
            ' Mono leaves its own controller after OK, with which a later preview prints again.
            PrintDocumentSchema.PrintController = New Printing.StandardPrintController
            PrintDocumentSchema.Print()
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The dialog edits DefaultPageSettings in place; only paper choice and the right and
        ' bottom margins survive, because Pagina overwrites the rest.
        PageSetupDialogSchema.Document = PrintDocumentSchema
        PageSetupDialogSchema.ShowDialog()
    End Sub

    Private Sub Speelschema_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Three columns exist before any view is chosen, which is enough for Maakronde's layout.
        DataGridViewSchema.ColumnCount = 3
        ' The round picker runs from 1 to the number of rounds.
        NumericUpDown1.Maximum = wedstrijden
        NumericUpDown1.Minimum = 1
        ' The export and mail buttons stay disabled; nothing in this form enables them.
        ExcelButton.Enabled = False
        AdobeButton.Enabled = False
        MailButton.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Rows are cleared before ColumnCount changes, so no old row is kept with a new column
        ' layout.
        DataGridViewSchema.Rows.Clear()
        lijstgevuld = True
        If wedstrijden > 3 Then printlandscape = True Else printlandscape = False
        algemeen = "Speelschema. Verkort overzicht met teamnummers"
        ' Three columns per round: column 0 plus two team columns for round 1, then a spacer and
        ' two team columns for each later round.
        DataGridViewSchema.ColumnCount = wedstrijden * 3
        ' Rows.Add(n) adds n empty rows; rondelijst1 must be at least the number of filled schema1
        ' rows, or Rows(idx2) throws ArgumentOutOfRangeException.
        DataGridViewSchema.Rows.Add(rondelijst1)
        cw = 50
        c0 = 15
        Zetkolommen()
        Dim idx, idx2 As Single
        idx = 1
        idx2 = 0
        ' schema1 row idx (from 1) fills grid row idx - 1. Round r takes schema1 entries 2r - 1
        ' and 2r into cells 3r - 2 and 3r - 1; round 4, for example, takes 7 and 8 into cells 10
        ' and 11.
        While schema1(1, idx) <> Nothing
            DataGridViewSchema.Rows(idx2).Cells(1).Value = schema1(1, idx)
            DataGridViewSchema.Rows(idx2).Cells(2).Value = schema1(2, idx)
            ' Rounds beyond six get columns but no values.
            If wedstrijden >= 2 Then
                DataGridViewSchema.Rows(idx2).Cells(4).Value = schema1(3, idx)
                DataGridViewSchema.Rows(idx2).Cells(5).Value = schema1(4, idx)
            End If
            If wedstrijden >= 3 Then
                DataGridViewSchema.Rows(idx2).Cells(7).Value = schema1(5, idx)
                DataGridViewSchema.Rows(idx2).Cells(8).Value = schema1(6, idx)
            End If
            If wedstrijden >= 4 Then
                DataGridViewSchema.Rows(idx2).Cells(10).Value = schema1(7, idx)
                DataGridViewSchema.Rows(idx2).Cells(11).Value = schema1(8, idx)
            End If
            If wedstrijden >= 5 Then
                DataGridViewSchema.Rows(idx2).Cells(13).Value = schema1(9, idx)
                DataGridViewSchema.Rows(idx2).Cells(14).Value = schema1(10, idx)
            End If
            If wedstrijden >= 6 Then
                DataGridViewSchema.Rows(idx2).Cells(16).Value = schema1(11, idx)
                DataGridViewSchema.Rows(idx2).Cells(17).Value = schema1(12, idx)
            End If
            idx += 1
            idx2 += 1
        End While
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DataGridViewSchema.Rows.Clear()
        lijstgevuld = True
        If wedstrijden > 3 Then printlandscape = True Else printlandscape = False
        algemeen = "Speelschema. Verkort overzicht met spelersnummers."
        DataGridViewSchema.ColumnCount = wedstrijden * 3
        DataGridViewSchema.Rows.Add(rondelijst1)
        cw = 83
        c0 = 15
        Zetkolommen()
        Dim idx, idx2 As Single
        idx = 1
        idx2 = 0
        While schema1(1, idx) <> Nothing
            ' tempsingle tells Zoekteam which round's team number to match; it is set once per
            ' round and serves both of that round's lookups.
            tempsingle = 1
            ' zoekspeler carries the number into Zoekteam and the joined names back out, so it is
            ' set before each call and read right after.
            zoekspeler = schema1(1, idx)
            Zoekteam()
            DataGridViewSchema.Rows(idx2).Cells(1).Value = zoekspeler
            zoekspeler = schema1(2, idx)
            Zoekteam()
            DataGridViewSchema.Rows(idx2).Cells(2).Value = zoekspeler
            If wedstrijden >= 2 Then
                tempsingle = 2
                zoekspeler = schema1(3, idx)
                Zoekteam()
                DataGridViewSchema.Rows(idx2).Cells(4).Value = zoekspeler
                zoekspeler = schema1(4, idx)
                Zoekteam()
                DataGridViewSchema.Rows(idx2).Cells(5).Value = zoekspeler

            End If
            If wedstrijden >= 3 Then
                tempsingle = 3
                zoekspeler = schema1(5, idx)
                Zoekteam()
                DataGridViewSchema.Rows(idx2).Cells(7).Value = zoekspeler
                zoekspeler = schema1(6, idx)
                Zoekteam()
                DataGridViewSchema.Rows(idx2).Cells(8).Value = zoekspeler
            End If
            If wedstrijden >= 4 Then
                tempsingle = 4
                zoekspeler = schema1(7, idx)
                Zoekteam()
                DataGridViewSchema.Rows(idx2).Cells(10).Value = zoekspeler
                zoekspeler = schema1(8, idx)
                Zoekteam()
                DataGridViewSchema.Rows(idx2).Cells(11).Value = zoekspeler
            End If
            If wedstrijden >= 5 Then
                tempsingle = 5
                zoekspeler = schema1(9, idx)
                Zoekteam()
                DataGridViewSchema.Rows(idx2).Cells(13).Value = zoekspeler
                zoekspeler = schema1(10, idx)
                Zoekteam()
                DataGridViewSchema.Rows(idx2).Cells(14).Value = zoekspeler
            End If
            If wedstrijden >= 6 Then
                tempsingle = 6
                zoekspeler = schema1(11, idx)
                Zoekteam()
                DataGridViewSchema.Rows(idx2).Cells(16).Value = zoekspeler
                zoekspeler = schema1(12, idx)
                Zoekteam()
                DataGridViewSchema.Rows(idx2).Cells(17).Value = zoekspeler
            End If
            idx += 1
            idx2 += 1
        End While
    End Sub
    ''' <summary>
    ''' Finds the team whose number for round tempsingle equals zoekspeler and replaces zoekspeler
    ''' with its three names, also left in naam1 to naam3. Round r reads the number from column 4r -
    ''' 3 and the names from 4r - 2 to 4r; round 3 uses column 9, then 10 to 12. tempsingle must be
    ''' 1 to 6. team1 to team6 are searched in order and the first match wins. Without a match
    ''' (BBBBB, the bye) zoekspeler stays and naam1 holds it, naam2 and naam3 empty.
    ''' </summary>
    Private Sub Zoekteam()
        Dim idx0 As Single
        ' Presetting naam1 and clearing naam2 and naam3 is what leaves a bye, or any unmatched
        ' number, showing as the number itself.
        naam1 = zoekspeler : naam2 = Nothing : naam3 = Nothing
        ' Round r gives idx0 = 4r - 2; for round 3 that is 10, so the number is read from column
        ' 9.
        If tempsingle = 1 Then idx0 = 2
        If tempsingle = 2 Then idx0 = 6
        If tempsingle = 3 Then idx0 = 10
        If tempsingle = 4 Then idx0 = 14
        If tempsingle = 5 Then idx0 = 18
        If tempsingle = 6 Then idx0 = 22
        ' The six lists are searched with the same code, differing only in array and count; a
        ' count of 0 skips that list. The = test ignores case because of Option Compare Text.
        For idx As Integer = 1 To teamlijst1
            If team1((idx0 - 1), idx) = zoekspeler Then
                naam1 = team1(idx0, idx)
                naam2 = team1((idx0 + 1), idx)
                naam3 = team1((idx0 + 2), idx)
                ' The names are joined with two spaces: "A", "B", "C" becomes "A  B  C".
                zoekspeler = naam1 & "  " & naam2 & "  " & naam3
                Exit Sub
            End If
        Next
        For idx As Integer = 1 To teamlijst2
            If team2((idx0 - 1), idx) = zoekspeler Then
                naam1 = team2(idx0, idx)
                naam2 = team2((idx0 + 1), idx)
                naam3 = team2((idx0 + 2), idx)
                zoekspeler = naam1 & "  " & naam2 & "  " & naam3
                Exit Sub
            End If
        Next
        For idx As Integer = 1 To teamlijst3
            If team3((idx0 - 1), idx) = zoekspeler Then
                naam1 = team3(idx0, idx)
                naam2 = team3((idx0 + 1), idx)
                naam3 = team3((idx0 + 2), idx)
                zoekspeler = naam1 & "  " & naam2 & "  " & naam3
                Exit Sub
            End If
        Next
        For idx As Integer = 1 To teamlijst4
            If team4((idx0 - 1), idx) = zoekspeler Then
                naam1 = team4(idx0, idx)
                naam2 = team4((idx0 + 1), idx)
                naam3 = team4((idx0 + 2), idx)
                zoekspeler = naam1 & "  " & naam2 & "  " & naam3
                Exit Sub
            End If
        Next
        For idx As Integer = 1 To teamlijst5
            If team5((idx0 - 1), idx) = zoekspeler Then
                naam1 = team5(idx0, idx)
                naam2 = team5((idx0 + 1), idx)
                naam3 = team5((idx0 + 2), idx)
                zoekspeler = naam1 & "  " & naam2 & "  " & naam3
                Exit Sub
            End If
        Next
        For idx As Integer = 1 To teamlijst6
            If team6((idx0 - 1), idx) = zoekspeler Then
                naam1 = team6(idx0, idx)
                naam2 = team6((idx0 + 1), idx)
                naam3 = team6((idx0 + 2), idx)
                zoekspeler = naam1 & "  " & naam2 & "  " & naam3
                Exit Sub
            End If
        Next

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DataGridViewSchema.Rows.Clear()
        lijstgevuld = True
        If wedstrijden > 3 Then printlandscape = True Else printlandscape = False
        algemeen = "Speelschema. Verkort overzicht op naam - nummer."
        DataGridViewSchema.ColumnCount = wedstrijden * 3
        DataGridViewSchema.Rows.Add(spelersteller)
        cw = 80
        c0 = 135
        Zetkolommen()
        Dim idx0 As Integer
        Dim idx2 As Integer
        Dim idx3 As Single
        ' The shared tempsingle is the loop variable here, so after this loop it holds wedstrijden
        ' + 1.
        For tempsingle = 1 To wedstrijden '  1 To 6
            'END IDX0 geeft dus de tweede kolom aan. Kan veranderen
            idx0 = (tempsingle * 3) - 2
            idx2 = (tempsingle * 10) - 10 + 4
            idx3 = 1
            While hoofdschema(1, idx3) <> Nothing
                ' Column 0 is written again in every round with the same text; column 2 comes
                ' first and column 1 follows in brackets.
                DataGridViewSchema.Rows(idx3 - 1).Cells(0).Value = hoofdschema(2, idx3) & " (" & hoofdschema(1, idx3) & ")"

                ' Column idx2 + 3 of each block is skipped; only columns +0 to +2 and +4 to +6 are
                ' shown.
                DataGridViewSchema.Rows(idx3 - 1).Cells(idx0).Value = hoofdschema(idx2, idx3) & " " & hoofdschema(idx2 + 1, idx3) & " " & hoofdschema(idx2 + 2, idx3)
                DataGridViewSchema.Rows(idx3 - 1).Cells(idx0 + 1).Value = hoofdschema(idx2 + 4, idx3) & " " & hoofdschema(idx2 + 5, idx3) & " " & hoofdschema(idx2 + 6, idx3)

                idx3 += 1
            End While
            idx3 = 1
        Next
        ' All values are text, so the sort is textual: "10 (...)" sorts before "2 (...)".
        DataGridViewSchema.Sort(DataGridViewSchema.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

    End Sub
    Private Sub Zetkolommen()
        ' Mono refuses a Width below MinimumWidth (5 by default); the spacers are 2 wide.
        For Each col As DataGridViewColumn In DataGridViewSchema.Columns
            col.MinimumWidth = 2
        Next
        ' ColumnCount must already be set, because Columns(n) throws for a column that does not
        ' exist; the spacer in each round needs ColumnCount of at least 3r.
        DataGridViewSchema.Columns(0).Width = c0
        DataGridViewSchema.Columns(0).HeaderText = "Naam"
        DataGridViewSchema.Columns(1).Width = cw
        ' Each round's two headers read as one label, "Ronde" and then the round number, for
        ' example "Ronde | 2".
        DataGridViewSchema.Columns(1).HeaderText = "Ronde"
        DataGridViewSchema.Columns(2).Width = cw
        DataGridViewSchema.Columns(2).HeaderText = "1"
        ' Beige marks the team columns, setting them off from column 0 and the spacers.
        DataGridViewSchema.Columns(1).DefaultCellStyle.BackColor = Color.Beige
        DataGridViewSchema.Columns(2).DefaultCellStyle.BackColor = Color.Beige
        If wedstrijden >= 2 Then
            ' Width 2 is accepted only because every column's MinimumWidth was lowered above.
            DataGridViewSchema.Columns(3).Width = 2
            DataGridViewSchema.Columns(3).HeaderText = " "
            DataGridViewSchema.Columns(4).Width = cw
            DataGridViewSchema.Columns(4).HeaderText = "Ronde"
            DataGridViewSchema.Columns(5).Width = cw
            DataGridViewSchema.Columns(5).HeaderText = "2"
            DataGridViewSchema.Columns(4).DefaultCellStyle.BackColor = Color.Beige
            DataGridViewSchema.Columns(5).DefaultCellStyle.BackColor = Color.Beige
        End If
        If wedstrijden >= 3 Then
            DataGridViewSchema.Columns(6).Width = 2
            DataGridViewSchema.Columns(6).HeaderText = " "
            DataGridViewSchema.Columns(7).Width = cw
            DataGridViewSchema.Columns(7).HeaderText = "Ronde"
            DataGridViewSchema.Columns(8).Width = cw
            DataGridViewSchema.Columns(8).HeaderText = "3"
            DataGridViewSchema.Columns(7).DefaultCellStyle.BackColor = Color.Beige
            DataGridViewSchema.Columns(8).DefaultCellStyle.BackColor = Color.Beige
        End If
        If wedstrijden >= 4 Then
            DataGridViewSchema.Columns(9).Width = 2
            DataGridViewSchema.Columns(9).HeaderText = " "
            DataGridViewSchema.Columns(10).Width = cw
            DataGridViewSchema.Columns(10).HeaderText = "Ronde"
            DataGridViewSchema.Columns(11).Width = cw
            DataGridViewSchema.Columns(11).HeaderText = "4"
            DataGridViewSchema.Columns(10).DefaultCellStyle.BackColor = Color.Beige
            DataGridViewSchema.Columns(11).DefaultCellStyle.BackColor = Color.Beige
        End If
        If wedstrijden >= 5 Then
            DataGridViewSchema.Columns(12).Width = 2
            DataGridViewSchema.Columns(12).HeaderText = " "
            DataGridViewSchema.Columns(13).Width = cw
            DataGridViewSchema.Columns(13).HeaderText = "Ronde"
            DataGridViewSchema.Columns(14).Width = cw
            DataGridViewSchema.Columns(14).HeaderText = "5"
            DataGridViewSchema.Columns(13).DefaultCellStyle.BackColor = Color.Beige
            DataGridViewSchema.Columns(14).DefaultCellStyle.BackColor = Color.Beige
        End If
        If wedstrijden >= 6 Then
            DataGridViewSchema.Columns(15).Width = 2
            DataGridViewSchema.Columns(15).HeaderText = " "
            DataGridViewSchema.Columns(16).Width = cw
            DataGridViewSchema.Columns(16).HeaderText = "Ronde"
            DataGridViewSchema.Columns(17).Width = cw
            DataGridViewSchema.Columns(17).HeaderText = "6"
            DataGridViewSchema.Columns(16).DefaultCellStyle.BackColor = Color.Beige
            DataGridViewSchema.Columns(17).DefaultCellStyle.BackColor = Color.Beige
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        DataGridViewSchema.Rows.Clear()
        lijstgevuld = True
        If wedstrijden > 3 Then printlandscape = True Else printlandscape = False
        algemeen = "Speelschema. Verkort overzicht op nummer - naam."
        DataGridViewSchema.ColumnCount = wedstrijden * 3
        DataGridViewSchema.Rows.Add(spelersteller)
        cw = 80
        c0 = 135
        Zetkolommen()
        Dim idx0 As Integer
        Dim idx2 As Integer
        Dim idx3 As Single
        For tempsingle = 1 To wedstrijden '  1 To 6
            'END IDX0 geeft dus de tweede kolom aan. Kan veranderen
            idx0 = (tempsingle * 3) - 2
            idx2 = (tempsingle * 10) - 10 + 4
            idx3 = 1
            While hoofdschema(1, idx3) <> Nothing
                ' Same layout as Button3, but column 0 has column 1 first with column 2 in
                ' brackets, so the sort below orders rows by column 1.
                DataGridViewSchema.Rows(idx3 - 1).Cells(0).Value = hoofdschema(1, idx3) & " (" & hoofdschema(2, idx3) & ")"

                DataGridViewSchema.Rows(idx3 - 1).Cells(idx0).Value = hoofdschema(idx2, idx3) & " " & hoofdschema(idx2 + 1, idx3) & " " & hoofdschema(idx2 + 2, idx3)
                DataGridViewSchema.Rows(idx3 - 1).Cells(idx0 + 1).Value = hoofdschema(idx2 + 4, idx3) & " " & hoofdschema(idx2 + 5, idx3) & " " & hoofdschema(idx2 + 6, idx3)

                idx3 += 1
            End While
            idx3 = 1
        Next
        DataGridViewSchema.Sort(DataGridViewSchema.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
    End Sub


    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Setting Value inside the handler raises ValueChanged again; the inner call builds the
        ' grid and the outer call then builds it once more.
        If NumericUpDown1.Value = 0 Then NumericUpDown1.Value = 1
        Maakronde()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Maakronde()
    End Sub
    Private Sub Maakronde()

        ' Portrait is enough here: 40 + 250 + 250 = 540 units, or 5.4 inches.
        printlandscape = False
        lijstgevuld = True
        DataGridViewSchema.Rows.Clear()
        DataGridViewSchema.ColumnCount = 3
        algemeen = "Speelschema. Overzicht met namen per ronde "
        ' One row per schema1 pairing; as in Button1, rondelijst1 must cover every filled row.
        DataGridViewSchema.Rows.Add(rondelijst1)
        Dim cwc As Single = 250
        DataGridViewSchema.Columns(0).Width = 40
        DataGridViewSchema.Columns(0).HeaderText = "Baan"
        DataGridViewSchema.Columns(1).Width = cwc
        DataGridViewSchema.Columns(1).HeaderText = "Ronde"
        DataGridViewSchema.Columns(2).Width = cwc
        ' Str puts a leading space before a positive number, so round 3 shows as " 3".
        DataGridViewSchema.Columns(2).HeaderText = Str(NumericUpDown1.Value)

        Dim idx As Single
        Dim idx2, idx0 As Integer
        Dim naam4, tempstring As String

        idx0 = 0
        ' Round r reads team B from schema1 column 2r and team A from 2r - 1; round 3 reads
        ' columns 5 and 6.
        idx = NumericUpDown1.Value * 2 '2,4,6,8,10 of 12
        idx2 = 1
        naam4 = Nothing
        ' Zoekteam then reads this round's number column from each team list.
        tempsingle = NumericUpDown1.Value
        While schema1(1, idx2) <> Nothing
            DataGridViewSchema.Rows(idx0).Cells(2).Value = schema1(idx, idx2)

            zoekspeler = schema1(idx - 1, idx2)
            ' naam0 keeps the raw team number, because Zoekteam overwrites zoekspeler.
            naam0 = zoekspeler
            Zoekteam()
            ' Zoeknaam must follow Zoekteam, since it extends the naam1 to naam3 that Zoekteam has
            ' just set.
            Zoeknaam()
            ' CR LF puts the three players on separate lines. The row is made tall enough below,
            ' and the printout follows that height.
            tempstring = naam1 & Chr(13) & Chr(10) & naam2 & Chr(13) & Chr(10) & naam3
            DataGridViewSchema.Rows(idx0).Cells(1).Value = tempstring
            zoekspeler = schema1(idx, idx2)
            naam0 = zoekspeler
            Zoekteam()
            Zoeknaam()
            tempstring = naam1 & Chr(13) & Chr(10) & naam2 & Chr(13) & Chr(10) & naam3
            DataGridViewSchema.Rows(idx0).Cells(2).Value = tempstring
            ' Mono does not size the rows to their cells: three lines, the cell's border and padding.
            DataGridViewSchema.Rows(idx0).Height = DataGridViewSchema.Font.Height * 3 + 8

            If CheckBaan.Checked = True Then
                ' The lane is the schema1 row number, so the lanes run " 1", " 2" and so on down
                ' the grid, whatever the round.
                DataGridViewSchema.Rows(idx0).Cells(0).Value = Str(idx2)
                DataGridViewSchema.Columns(0).HeaderText = "Baan"
            Else
                DataGridViewSchema.Rows(idx0).Cells(0).Value = ""
                DataGridViewSchema.Columns(0).HeaderText = ""
            End If
            idx2 += 1
            idx0 += 1
        End While

    End Sub

    ''' <summary>
    ''' Adds "-" and the hoofdschema column 2 value to each of naam1 to naam3 whose text equals
    ''' hoofdschema column 1, ignoring case; a name with no match stays as it is.
    ''' </summary>
    Private Sub Zoeknaam()
        For idx As Integer = 1 To spelersteller
            ' The three tests are independent, so one hoofdschema row can extend more than one
            ' name. After a match the name carries the suffix, so a later row matches it only if
            ' its column 1 equals the extended text.
            If hoofdschema(1, idx) = naam1 Then naam1 = naam1 & "-" & hoofdschema(2, idx)
            If hoofdschema(1, idx) = naam2 Then naam2 = naam2 & "-" & hoofdschema(2, idx)
            If hoofdschema(1, idx) = naam3 Then naam3 = naam3 & "-" & hoofdschema(2, idx)
        Next

    End Sub

    Private Sub CheckBaan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBaan.CheckedChanged
        ' Toggling the lane column rebuilds the round view, replacing any other view shown in the
        ' grid.
        Maakronde()
    End Sub

End Class
