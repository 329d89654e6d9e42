' Fills DataGridView1 with participants' names and scores taken from the shared hoofdschema table,
' sorts the rows with RowComparer, and previews or prints that grid page by page. Load enables one
' button per list whose count (namenlijst1score to namenlijst6score) is not zero, and enables the
' Lijsten button only when at least two lists have entries. Each list button keeps the players
' whose name starts with that list's letter, while Lijsten keeps all of them. Preview and print
' both go through Pagina first, which resets the shared row cursor printregel that PrintPage
' advances and keeps between pages. Option Compare Text makes every string = in this file ignore
' case, including the first-letter test.
Option Compare Text

Public Class ToonDeelnemersScoreLijsten
    ''' <summary>
    ''' Preview: Pagina runs first so the preview begins at grid row 0 with landscape pages.
    ''' ShowDialog then makes the print document raise PrintPage once per page until HasMorePages
    ''' stays False.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Pagina()
        PrintPreviewDialogDeelnemers.Document = PrintDocumentDeelnemers
        PrintPreviewDialogDeelnemers.ShowDialog()
    End Sub

    ''' <summary>The first grid row, orientation and margins, for the preview and the print.</summary>
    Private Sub Pagina()
        ' printregel is the row cursor shared across PrintPage calls. Start it at 0 so a preview
        ' or print stopped halfway does not make the next one begin in the middle of the grid.
        printregel = 0
        ' Pagina runs on each preview and print, after any page setup. The orientation and the
        ' left and top margins chosen in PageSetupDialogDeelnemers are therefore set back to these
        ' values, while the right and bottom margins stay as chosen.
        PrintDocumentDeelnemers.DefaultPageSettings.Landscape = True
        ' Margins are in hundredths of an inch: 20 is 0.2 inch from the left edge and 30 is 0.3
        ' inch from the top. PrintPage reads them back through e.MarginBounds.
        PrintDocumentDeelnemers.DefaultPageSettings.Margins.Left = 20
        PrintDocumentDeelnemers.DefaultPageSettings.Margins.Top = 30
    End Sub
    ''' <summary>
    ''' Returns a new bitmap drawn from image at a computed size; the caller owns the result and
    ''' must dispose it, and image itself is left as it was. With preserveAspectRatio the result
    ''' fits inside size without distortion; otherwise it is stretched to exactly size.
    ''' </summary>
    Public Shared Function ResizeImage(ByVal image As Image, ByVal size As Size, Optional ByVal preserveAspectRatio As Boolean = True) As Image
        Dim newWidth As Int32
        Dim newHeight As Int32
        If preserveAspectRatio Then
            Dim originalWidth As Int32 = image.Width
            Dim originalHeight As Int32 = image.Height
            ' Scale factors per axis: fitting a 300x150 logo into 60x60 gives 60/300 = 0.2 across
            ' and 60/150 = 0.4 down.
            Dim percentWidth As Single = CSng(size.Width) / CSng(originalWidth)
            Dim percentHeight As Single = CSng(size.Height) / CSng(originalHeight)
            ' The smaller factor keeps both sides within the box. In the 300x150 case 0.2 wins,
            ' giving 60x30: one side touches the limit and the other is shorter.
            Dim percent As Single = If(percentHeight < percentWidth, percentHeight, percentWidth)
            ' CInt rounds to the nearest integer, with halves going to even, so 299 * 0.2 = 59.8
            ' becomes 60.
            newWidth = CInt(originalWidth * percent)
            newHeight = CInt(originalHeight * percent)
        Else
            newWidth = size.Width
            newHeight = size.Height
        End If
        ' A zero width or height here, as from a zero target size, makes the Bitmap constructor
        ' throw ArgumentException.
        Dim newImage As Image = New Bitmap(newWidth, newHeight)
        Using graphicsHandle As Graphics = Graphics.FromImage(newImage)
            ' Bicubic interpolation smooths the strong downscale of a large logo. DrawImage with a
            ' width and height stretches the source to exactly that box.
            graphicsHandle.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            graphicsHandle.DrawImage(image, 0, 0, newWidth, newHeight)
        End Using
        Return newImage
    End Function
    ''' <summary>
    ''' Called by the print system once per page. Each page repeats the heading block and the column
    ''' header row, then prints grid rows from printregel onward until the next row would pass the
    ''' bottom margin. Setting HasMorePages and leaving makes the document call this again for the
    ''' next page.
    ''' </summary>
    Private Sub PrintDocumentDeelnemers_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentDeelnemers.PrintPage
        ' Hundredths of an inch on Mono's printer too, where text would land 100/72 off or be lost.
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' With points as the unit, a scale of 0.72 makes one drawing unit 0.72 point. So 100 units
        ' are 72 points, one inch, and grid pixel sizes used below print as hundredths of an inch.
        e.Graphics.ScaleTransform(0.72, 0.72)
        Dim dgv As DataGridView = Me.DataGridView1
        ' LineLimit lays out only whole lines inside each cell rectangle. With the
        ' EllipsisCharacter trimming set below, text too long for its cell ends in an ellipsis
        ' instead of spilling into the next cell.
        Dim MyFormat As New StringFormat(StringFormatFlags.LineLimit)
        ' MarginBounds comes in hundredths of an inch, the same unit the transform above gives, so
        ' its Top and Left serve as drawing coordinates unchanged.
        Dim curY As Single = e.MarginBounds.Top
        Dim curX As Single = e.MarginBounds.Left

        Dim rowHeight As Single = 0
        ' The logo is read from disk again on every page. A missing file makes Image.FromFile
        ' throw FileNotFoundException out of PrintPage.
        Dim pageGraphic As Image = Image.FromFile(datapad + "/logo.jpg")
        ' Fitted into 60x60 with its aspect kept, so a wide logo comes out 60 units wide and less
        ' tall.
        Dim logooutput As Image = ResizeImage(pageGraphic, New System.Drawing.Size(60, 60), True)
        MyFormat.LineAlignment = StringAlignment.Center
        MyFormat.Trimming = StringTrimming.EllipsisCharacter
        ' When illegaal is True the logo is skipped, but the headings still start 80 units in,
        ' leaving its space blank.
        If illegaal = False Then
            e.Graphics.DrawImage(logooutput, curX, curY)
        End If
        ' Disposing both right after drawing frees the bitmaps and releases the file, which
        ' Image.FromFile keeps open for the image's lifetime.
        logooutput.Dispose()
        pageGraphic.Dispose()
        ' 80 units is the 60-unit logo box plus a 20-unit gap, so the heading text starts 0.8 inch
        ' right of the left margin.
        Dim startx As Single = curX + 80

        ' The three heading lines are followed by steps of 25, 25 and 20 units, so the column
        ' header row starts 70 units below the top margin on every page.
        e.Graphics.DrawString(koptekst, New Font("Arial", 11, System.Drawing.FontStyle.Bold), Brushes.Black, startx, curY)
        curY += 25
        e.Graphics.DrawString(koptekst1, New Font("Arial", 11, System.Drawing.FontStyle.Bold), Brushes.Black, startx, curY)
        curY += 25
        e.Graphics.DrawString(algemeen + " Evenement: " + evenement, New Font("Arial", 12, System.Drawing.FontStyle.Bold), Brushes.Black, startx, curY)
        curY += 20

        ' Calc header heights, draw header cells 
        curX = e.MarginBounds.Left
        ' Header cells are a fixed 20 units tall, so rowHeight ends as 20 whenever the grid has
        ' columns and stays 0 when it has none.
        rowHeight = 0
        Dim column As DataGridViewColumn
        For Each column In Me.DataGridView1.Columns
            ' Column widths are screen pixels drawn as hundredths of an inch, so a 100-pixel
            ' column prints 1 inch wide. The header cells line up with the data cells below, which
            ' use the same widths.
            Dim r As New RectangleF(curX, curY, column.Width, 20)
            e.Graphics.DrawRectangle(Pens.Black, r.Left, r.Top, r.Width, r.Height)
            e.Graphics.DrawString(column.HeaderText, dgv.Font, Brushes.Black, r, MyFormat)
            curX += r.Width
            rowHeight = Math.Max(rowHeight, r.Height)
        Next
        curY += rowHeight
        ' Resumes at printregel, which the previous page left at its first unprinted row, so no
        ' row is printed twice or skipped between pages.
        While printregel < dgv.RowCount

            With dgv.Rows.Item(printregel)
                curX = e.MarginBounds.Left
                rowHeight = 0
                For Each cell As DataGridViewCell In .Cells
                    ' cell.Size is the column width by the row height in pixels, so each printed
                    ' row keeps the on-screen height of its grid row.
                    Dim r As New RectangleF(curX, curY, cell.Size.Width, cell.Size.Height)
                    e.Graphics.DrawRectangle(Pens.Black, r.Left, r.Top, r.Width, r.Height)
                    ' FormattedValue is the text the grid displays for the cell, so the printed
                    ' values match the screen.
                    e.Graphics.DrawString(cell.FormattedValue.ToString, dgv.Font, Brushes.Black, r, MyFormat)
                    curX += r.Width
                    rowHeight = Math.Max(rowHeight, r.Height)

                Next
            End With

            ' Every cell of a row has the row's height, so rowHeight here is the height of the row
            ' just drawn.
            curY += rowHeight

            ' The cursor moves before the page test, so after a page break the next page starts at
            ' the following row.
            printregel += 1
            ' Page-break test: the height of the row just printed stands in for the next row's
            ' height. With MarginBounds.Bottom at 800, curY at 790 and rowHeight 22, 812 passes
            ' 800 and a new page starts. After the last row, printregel equals RowCount, so the
            ' loop ends instead of asking for an empty page.
            If curY + rowHeight > e.MarginBounds.Bottom And printregel < dgv.RowCount Then
                ' The document raises PrintPage again for the next page with printregel kept. Exit
                ' Sub skips the reset at the end of the method.
                e.HasMorePages = True
                Exit Sub
            End If

        End While
        ' Reset after the last row, so a print started without Pagina does not start past the
        ' end and print only the headings.
        printregel = 0
        dgv = Nothing
    End Sub
    ''' <summary>
    ''' Page setup edits the DefaultPageSettings of PrintDocumentDeelnemers, which PrintPage reads
    ''' through e.MarginBounds.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PageSetupDialogDeelnemers.Document = PrintDocumentDeelnemers
        PageSetupDialogDeelnemers.ShowDialog()
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        PrintDialogDeelnemers.Document = PrintDocumentDeelnemers
        ' OK prints the pages of the preview on the printer chosen here.
        If PrintDialogDeelnemers.ShowDialog() = DialogResult.OK Then
            ' Same preparation as the preview, so the printout starts at the first row with the
            ' same page layout as the preview.
            Pagina()
            ' Mono leaves its own controller after OK, with which a later preview prints again.
            PrintDocumentDeelnemers.PrintController = New Printing.StandardPrintController
            ' Print raises all PrintPage calls before returning, one per page, for as long as
            ' HasMorePages asks for more.
            PrintDocumentDeelnemers.Print()
        End If
    End Sub
    ''' <summary>
    ''' Shows list 1: the players in hoofdschema whose name begins with namenlijst1scoreletter, one
    ''' grid row each, then sorts them with RowComparer. The grid is cleared and refilled on every
    ''' click, so rows from an earlier list never mix in.
    ''' </summary>
    Private Sub Lijst1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst1.Click
        DataGridView1.Rows.Clear()
        ' namenlijst1score sets how many empty rows are added, and the loop below fills them in
        ' order. Rows.Add needs a count of at least 1, which is why Load disables Lijst1 when this
        ' count is 0.
        Dim regelaant As Integer = namenlijst1score
        DataGridView1.Rows.Add(regelaant)
        ' Four fixed columns plus three per match: with wedstrijden = 2 there are 10 columns,
        ' cells 0 to 9. Setting ColumnCount after the rows exist gives each existing row cells for
        ' the new columns. Only six matches are filled below, so any column past cell 21 stays
        ' empty.
        DataGridView1.ColumnCount = 4 + (wedstrijden * 3)
        ' regel is the 1-based number of the next grid row to fill; regel - 1 is its row index,
        ' converted from Single to Integer on each use.
        Dim regel As Single = 1
        ' hoofdschema is indexed as (field, player), with players numbered 1 to spelersteller.
        For idx1 As Integer = 1 To spelersteller
            'Voor elke nieuwe speler
            '   Is het 1e character van de naam van de speler die geselecteerd is zijn lijstletter, dan doen
            If Mid(hoofdschema(1, idx1), 1, 1) = namenlijst1scoreletter Then
                ' Reached only when the first character of the name in hoofdschema(1, idx1) equals
                ' the list letter, ignoring case. Cells 0 to 3 take fields 1, 2, 63 and 70; cells
                ' 2 and 3 are the values RowComparer sorts on.
                DataGridView1.Rows(regel - 1).Cells(0).Value = hoofdschema(1, idx1)
                DataGridView1.Rows(regel - 1).Cells(1).Value = hoofdschema(2, idx1)
                DataGridView1.Rows(regel - 1).Cells(2).Value = hoofdschema(63, idx1)
                DataGridView1.Rows(regel - 1).Cells(3).Value = hoofdschema(70, idx1)
                ' Match n fills cells 3n+1, 3n+2 and 3n+3 from fields 10n+1, 10n+2 and 63+n. For
                ' example, match 1 puts fields 11, 12 and 64 in cells 4 to 6, and match 6 puts
                ' fields 61, 62 and 69 in cells 19 to 21. Each block relies on the column count
                ' set above to reach its cells.
                If wedstrijden >= 1 Then
                    DataGridView1.Rows(regel - 1).Cells(4).Value = hoofdschema(11, idx1)
                    DataGridView1.Rows(regel - 1).Cells(5).Value = hoofdschema(12, idx1)
                    DataGridView1.Rows(regel - 1).Cells(6).Value = hoofdschema(64, idx1)
                End If
                If wedstrijden >= 2 Then
                    DataGridView1.Rows(regel - 1).Cells(7).Value = hoofdschema(21, idx1)
                    DataGridView1.Rows(regel - 1).Cells(8).Value = hoofdschema(22, idx1)
                    DataGridView1.Rows(regel - 1).Cells(9).Value = hoofdschema(65, idx1)
                End If
                If wedstrijden >= 3 Then
                    DataGridView1.Rows(regel - 1).Cells(10).Value = hoofdschema(31, idx1)
                    DataGridView1.Rows(regel - 1).Cells(11).Value = hoofdschema(32, idx1)
                    DataGridView1.Rows(regel - 1).Cells(12).Value = hoofdschema(66, idx1)
                End If
                If wedstrijden >= 4 Then
                    DataGridView1.Rows(regel - 1).Cells(13).Value = hoofdschema(41, idx1)
                    DataGridView1.Rows(regel - 1).Cells(14).Value = hoofdschema(42, idx1)
                    DataGridView1.Rows(regel - 1).Cells(15).Value = hoofdschema(67, idx1)
                End If
                If wedstrijden >= 5 Then
                    DataGridView1.Rows(regel - 1).Cells(16).Value = hoofdschema(51, idx1)
                    DataGridView1.Rows(regel - 1).Cells(17).Value = hoofdschema(52, idx1)
                    DataGridView1.Rows(regel - 1).Cells(18).Value = hoofdschema(68, idx1)
                End If
                If wedstrijden >= 6 Then
                    DataGridView1.Rows(regel - 1).Cells(19).Value = hoofdschema(61, idx1)
                    DataGridView1.Rows(regel - 1).Cells(20).Value = hoofdschema(62, idx1)
                    DataGridView1.Rows(regel - 1).Cells(21).Value = hoofdschema(69, idx1)
                End If
                ' regel advances only for a matching player, so the matches fill consecutive rows
                ' in hoofdschema order.
                regel = regel + 1
            End If
        Next
        ' RadioButton2, checked at Load, sorts from most to fewest win points, and RadioButton1
        ' sorts the other way. With neither checked, the rows stay in hoofdschema order.
        If RadioButton2.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Descending))
        ElseIf RadioButton1.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Ascending))
        End If
    End Sub
    ''' <summary>
    ''' Sets the default sort order and decides which list buttons can be used, based on the player
    ''' counts namenlijst1score to namenlijst6score.
    ''' </summary>
    Private Sub ToonDeelnemersScoreLijsten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        RadioButton2.Checked = True
        ' mogelijkelijsten starts at 6, one per list, and drops by one for each list with a count
        ' of 0.
        Dim mogelijkelijsten As Single = 6
        Lijst1.Enabled = True
        Lijst2.Enabled = True
        Lijst3.Enabled = True
        Lijst4.Enabled = True
        Lijst5.Enabled = True
        Lijst6.Enabled = True
        ' An empty list's button is disabled because its click handler passes the count to
        ' Rows.Add, which needs at least one row.
        If namenlijst1score = 0 Then
            Lijst1.Enabled = False
            mogelijkelijsten = mogelijkelijsten - 1
        End If
        If namenlijst2score = 0 Then
            Lijst2.Enabled = False
            mogelijkelijsten = mogelijkelijsten - 1
        End If
        If namenlijst3score = 0 Then
            Lijst3.Enabled = False
            mogelijkelijsten = mogelijkelijsten - 1
        End If
        If namenlijst4score = 0 Then
            Lijst4.Enabled = False
            mogelijkelijsten = mogelijkelijsten - 1
        End If
        If namenlijst5score = 0 Then
            Lijst5.Enabled = False
            mogelijkelijsten = mogelijkelijsten - 1
        End If
        If namenlijst6score = 0 Then
            Lijst6.Enabled = False
            mogelijkelijsten = mogelijkelijsten - 1
        End If
        ' Lijsten shows all players together and is offered only when at least two lists have
        ' players. With lists 1 and 3 filled the count is 2 and the button is enabled; with only
        ' list 1 filled it is 1 and the button is disabled.
        If mogelijkelijsten < 2 Then
            Lijsten.Enabled = False
        Else
            Lijsten.Enabled = True
        End If
        ExcelButton.Enabled = False
        AdobeButton.Enabled = False
        MailButton.Enabled = False
    End Sub
    ''' <summary>
    ''' Shows every player without a letter filter: grid row idx1 - 1 takes player idx1, with the
    ''' same cell layout and sorting as the single lists.
    ''' </summary>
    Private Sub Lijsten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijsten.Click
        DataGridView1.Rows.Clear()
        ' spelersteller sets the number of rows, exactly one for each pass of the loop below.
        Dim regelaant As Integer = spelersteller
        DataGridView1.Rows.Add(regelaant)
        DataGridView1.ColumnCount = 4 + (wedstrijden * 3)
        For idx1 As Integer = 1 To spelersteller
            'Voor elke regel
            DataGridView1.Rows(idx1 - 1).Cells(0).Value = hoofdschema(1, idx1)
            DataGridView1.Rows(idx1 - 1).Cells(1).Value = hoofdschema(2, idx1)
            DataGridView1.Rows(idx1 - 1).Cells(2).Value = hoofdschema(63, idx1)
            DataGridView1.Rows(idx1 - 1).Cells(3).Value = hoofdschema(70, idx1)
            If wedstrijden >= 1 Then
                DataGridView1.Rows(idx1 - 1).Cells(4).Value = hoofdschema(11, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(5).Value = hoofdschema(12, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(6).Value = hoofdschema(64, idx1)
            End If
            If wedstrijden >= 2 Then
                DataGridView1.Rows(idx1 - 1).Cells(7).Value = hoofdschema(21, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(8).Value = hoofdschema(22, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(9).Value = hoofdschema(65, idx1)
            End If
            If wedstrijden >= 3 Then
                DataGridView1.Rows(idx1 - 1).Cells(10).Value = hoofdschema(31, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(11).Value = hoofdschema(32, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(12).Value = hoofdschema(66, idx1)
            End If
            If wedstrijden >= 4 Then
                DataGridView1.Rows(idx1 - 1).Cells(13).Value = hoofdschema(41, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(14).Value = hoofdschema(42, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(15).Value = hoofdschema(67, idx1)
            End If
            If wedstrijden >= 5 Then
                DataGridView1.Rows(idx1 - 1).Cells(16).Value = hoofdschema(51, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(17).Value = hoofdschema(52, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(18).Value = hoofdschema(68, idx1)
            End If
            If wedstrijden >= 6 Then
                DataGridView1.Rows(idx1 - 1).Cells(19).Value = hoofdschema(61, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(20).Value = hoofdschema(62, idx1)
                DataGridView1.Rows(idx1 - 1).Cells(21).Value = hoofdschema(69, idx1)
            End If
        Next
        If RadioButton2.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Descending))
        ElseIf RadioButton1.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Ascending))
        End If
    End Sub
    ''' <summary>
    ''' Same fill as Lijst1_Click for list 2: namenlijst2score rows, holding the players whose name
    ''' starts with namenlijst2scoreletter.
    ''' </summary>
    Private Sub Lijst2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst2.Click
        'lijst op tonen
        DataGridView1.Rows.Clear()
        Dim regelaant As Integer = namenlijst2score
        ' Load disables Lijst2 when namenlijst2score is 0, so this count reaches Rows.Add only
        ' when it is not 0.
        DataGridView1.Rows.Add(regelaant)
        DataGridView1.ColumnCount = 4 + (wedstrijden * 3)
        Dim regel As Single = 1
        For idx1 As Integer = 1 To spelersteller
            'Voor elke nieuwe speler die in de lijst voorkomt
            If Mid(hoofdschema(1, idx1), 1, 1) = namenlijst2scoreletter Then
                DataGridView1.Rows(regel - 1).Cells(0).Value = hoofdschema(1, idx1)
                DataGridView1.Rows(regel - 1).Cells(1).Value = hoofdschema(2, idx1)
                DataGridView1.Rows(regel - 1).Cells(2).Value = hoofdschema(63, idx1)
                DataGridView1.Rows(regel - 1).Cells(3).Value = hoofdschema(70, idx1)

                If wedstrijden >= 1 Then
                    DataGridView1.Rows(regel - 1).Cells(4).Value = hoofdschema(11, idx1)
                    DataGridView1.Rows(regel - 1).Cells(5).Value = hoofdschema(12, idx1)
                    DataGridView1.Rows(regel - 1).Cells(6).Value = hoofdschema(64, idx1)
                End If
                If wedstrijden >= 2 Then
                    DataGridView1.Rows(regel - 1).Cells(7).Value = hoofdschema(21, idx1)
                    DataGridView1.Rows(regel - 1).Cells(8).Value = hoofdschema(22, idx1)
                    DataGridView1.Rows(regel - 1).Cells(9).Value = hoofdschema(65, idx1)
                End If
                If wedstrijden >= 3 Then
                    DataGridView1.Rows(regel - 1).Cells(10).Value = hoofdschema(31, idx1)
                    DataGridView1.Rows(regel - 1).Cells(11).Value = hoofdschema(32, idx1)
                    DataGridView1.Rows(regel - 1).Cells(12).Value = hoofdschema(66, idx1)
                End If
                If wedstrijden >= 4 Then
                    DataGridView1.Rows(regel - 1).Cells(13).Value = hoofdschema(41, idx1)
                    DataGridView1.Rows(regel - 1).Cells(14).Value = hoofdschema(42, idx1)
                    DataGridView1.Rows(regel - 1).Cells(15).Value = hoofdschema(67, idx1)
                End If
                If wedstrijden >= 5 Then
                    DataGridView1.Rows(regel - 1).Cells(16).Value = hoofdschema(51, idx1)
                    DataGridView1.Rows(regel - 1).Cells(17).Value = hoofdschema(52, idx1)
                    DataGridView1.Rows(regel - 1).Cells(18).Value = hoofdschema(68, idx1)
                End If
                If wedstrijden >= 6 Then
                    DataGridView1.Rows(regel - 1).Cells(19).Value = hoofdschema(61, idx1)
                    DataGridView1.Rows(regel - 1).Cells(20).Value = hoofdschema(62, idx1)
                    DataGridView1.Rows(regel - 1).Cells(21).Value = hoofdschema(69, idx1)
                End If
                regel = regel + 1
            End If
        Next
        If RadioButton2.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Descending))
        ElseIf RadioButton1.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Ascending))
        End If

    End Sub

    ''' <summary>
    ''' Same fill as Lijst1_Click for list 3: namenlijst3score rows, holding the players whose name
    ''' starts with namenlijst3scoreletter.
    ''' </summary>
    Private Sub Lijst3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst3.Click
        'lijst op tonen
        DataGridView1.Rows.Clear()
        Dim regelaant As Integer = namenlijst3score
        DataGridView1.Rows.Add(regelaant)
        DataGridView1.ColumnCount = 4 + (wedstrijden * 3)
        Dim regel As Single = 1
        For idx1 As Integer = 1 To spelersteller
            'Voor elke nieuwe speler die in de lijst voorkomt
            If Mid(hoofdschema(1, idx1), 1, 1) = namenlijst3scoreletter Then
                DataGridView1.Rows(regel - 1).Cells(0).Value = hoofdschema(1, idx1)
                DataGridView1.Rows(regel - 1).Cells(1).Value = hoofdschema(2, idx1)
                DataGridView1.Rows(regel - 1).Cells(2).Value = hoofdschema(63, idx1)
                DataGridView1.Rows(regel - 1).Cells(3).Value = hoofdschema(70, idx1)
                If wedstrijden >= 1 Then
                    DataGridView1.Rows(regel - 1).Cells(4).Value = hoofdschema(11, idx1)
                    DataGridView1.Rows(regel - 1).Cells(5).Value = hoofdschema(12, idx1)
                    DataGridView1.Rows(regel - 1).Cells(6).Value = hoofdschema(64, idx1)
                End If
                If wedstrijden >= 2 Then
                    DataGridView1.Rows(regel - 1).Cells(7).Value = hoofdschema(21, idx1)
                    DataGridView1.Rows(regel - 1).Cells(8).Value = hoofdschema(22, idx1)
                    DataGridView1.Rows(regel - 1).Cells(9).Value = hoofdschema(65, idx1)
                End If
                If wedstrijden >= 3 Then
                    DataGridView1.Rows(regel - 1).Cells(10).Value = hoofdschema(31, idx1)
                    DataGridView1.Rows(regel - 1).Cells(11).Value = hoofdschema(32, idx1)
                    DataGridView1.Rows(regel - 1).Cells(12).Value = hoofdschema(66, idx1)
                End If
                If wedstrijden >= 4 Then
                    DataGridView1.Rows(regel - 1).Cells(13).Value = hoofdschema(41, idx1)
                    DataGridView1.Rows(regel - 1).Cells(14).Value = hoofdschema(42, idx1)
                    DataGridView1.Rows(regel - 1).Cells(15).Value = hoofdschema(67, idx1)
                End If
                If wedstrijden >= 5 Then
                    DataGridView1.Rows(regel - 1).Cells(16).Value = hoofdschema(51, idx1)
                    DataGridView1.Rows(regel - 1).Cells(17).Value = hoofdschema(52, idx1)
                    DataGridView1.Rows(regel - 1).Cells(18).Value = hoofdschema(68, idx1)
                End If
                If wedstrijden >= 6 Then
                    DataGridView1.Rows(regel - 1).Cells(19).Value = hoofdschema(61, idx1)
                    DataGridView1.Rows(regel - 1).Cells(20).Value = hoofdschema(62, idx1)
                    DataGridView1.Rows(regel - 1).Cells(21).Value = hoofdschema(69, idx1)
                End If
                regel = regel + 1
            End If
        Next
        If RadioButton2.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Descending))
        ElseIf RadioButton1.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Ascending))
        End If

    End Sub

    ''' <summary>
    ''' Same fill as Lijst1_Click for list 4: namenlijst4score rows, holding the players whose name
    ''' starts with namenlijst4scoreletter.
    ''' </summary>
    Private Sub Lijst4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst4.Click
        'lijst tonen
        DataGridView1.Rows.Clear()
        Dim regelaant As Integer = namenlijst4score
        DataGridView1.Rows.Add(regelaant)
        DataGridView1.ColumnCount = 4 + (wedstrijden * 3)
        Dim regel As Single = 1
        For idx1 As Integer = 1 To spelersteller
            'Voor elke nieuwe speler die in de lijst voorkomt
            If Mid(hoofdschema(1, idx1), 1, 1) = namenlijst4scoreletter Then
                DataGridView1.Rows(regel - 1).Cells(0).Value = hoofdschema(1, idx1)
                DataGridView1.Rows(regel - 1).Cells(1).Value = hoofdschema(2, idx1)
                DataGridView1.Rows(regel - 1).Cells(2).Value = hoofdschema(63, idx1)
                DataGridView1.Rows(regel - 1).Cells(3).Value = hoofdschema(70, idx1)
                If wedstrijden >= 1 Then
                    DataGridView1.Rows(regel - 1).Cells(4).Value = hoofdschema(11, idx1)
                    DataGridView1.Rows(regel - 1).Cells(5).Value = hoofdschema(12, idx1)
                    DataGridView1.Rows(regel - 1).Cells(6).Value = hoofdschema(64, idx1)
                End If
                If wedstrijden >= 2 Then
                    DataGridView1.Rows(regel - 1).Cells(7).Value = hoofdschema(21, idx1)
                    DataGridView1.Rows(regel - 1).Cells(8).Value = hoofdschema(22, idx1)
                    DataGridView1.Rows(regel - 1).Cells(9).Value = hoofdschema(65, idx1)
                End If
                If wedstrijden >= 3 Then
                    DataGridView1.Rows(regel - 1).Cells(10).Value = hoofdschema(31, idx1)
                    DataGridView1.Rows(regel - 1).Cells(11).Value = hoofdschema(32, idx1)
                    DataGridView1.Rows(regel - 1).Cells(12).Value = hoofdschema(66, idx1)
                End If
                If wedstrijden >= 4 Then
                    DataGridView1.Rows(regel - 1).Cells(13).Value = hoofdschema(41, idx1)
                    DataGridView1.Rows(regel - 1).Cells(14).Value = hoofdschema(42, idx1)
                    DataGridView1.Rows(regel - 1).Cells(15).Value = hoofdschema(67, idx1)
                End If
                If wedstrijden >= 5 Then
                    DataGridView1.Rows(regel - 1).Cells(16).Value = hoofdschema(51, idx1)
                    DataGridView1.Rows(regel - 1).Cells(17).Value = hoofdschema(52, idx1)
                    DataGridView1.Rows(regel - 1).Cells(18).Value = hoofdschema(68, idx1)
                End If
                If wedstrijden >= 6 Then
                    DataGridView1.Rows(regel - 1).Cells(19).Value = hoofdschema(61, idx1)
                    DataGridView1.Rows(regel - 1).Cells(20).Value = hoofdschema(62, idx1)
                    DataGridView1.Rows(regel - 1).Cells(21).Value = hoofdschema(69, idx1)
                End If
                regel = regel + 1
            End If
        Next
        If RadioButton2.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Descending))
        ElseIf RadioButton1.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Ascending))
        End If

    End Sub

    ''' <summary>
    ''' Same fill as Lijst1_Click for list 5: namenlijst5score rows, holding the players whose name
    ''' starts with namenlijst5scoreletter.
    ''' </summary>
    Private Sub Lijst5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst5.Click
        'lijst op tonen
        DataGridView1.Rows.Clear()
        Dim regelaant As Integer = namenlijst5score
        DataGridView1.Rows.Add(regelaant)
        DataGridView1.ColumnCount = 4 + (wedstrijden * 3)
        Dim regel As Single = 1
        For idx1 As Integer = 1 To spelersteller
            'Voor elke nieuwe speler die in de lijst voorkomt
            If Mid(hoofdschema(1, idx1), 1, 1) = namenlijst5scoreletter Then
                DataGridView1.Rows(regel - 1).Cells(0).Value = hoofdschema(1, idx1)
                DataGridView1.Rows(regel - 1).Cells(1).Value = hoofdschema(2, idx1)
                DataGridView1.Rows(regel - 1).Cells(2).Value = hoofdschema(63, idx1)
                DataGridView1.Rows(regel - 1).Cells(3).Value = hoofdschema(70, idx1)
                If wedstrijden >= 1 Then
                    DataGridView1.Rows(regel - 1).Cells(4).Value = hoofdschema(11, idx1)
                    DataGridView1.Rows(regel - 1).Cells(5).Value = hoofdschema(12, idx1)
                    DataGridView1.Rows(regel - 1).Cells(6).Value = hoofdschema(64, idx1)
                End If
                If wedstrijden >= 2 Then
                    DataGridView1.Rows(regel - 1).Cells(7).Value = hoofdschema(21, idx1)
                    DataGridView1.Rows(regel - 1).Cells(8).Value = hoofdschema(22, idx1)
                    DataGridView1.Rows(regel - 1).Cells(9).Value = hoofdschema(65, idx1)
                End If
                If wedstrijden >= 3 Then
                    DataGridView1.Rows(regel - 1).Cells(10).Value = hoofdschema(31, idx1)
                    DataGridView1.Rows(regel - 1).Cells(11).Value = hoofdschema(32, idx1)
                    DataGridView1.Rows(regel - 1).Cells(12).Value = hoofdschema(66, idx1)
                End If
                If wedstrijden >= 4 Then
                    DataGridView1.Rows(regel - 1).Cells(13).Value = hoofdschema(41, idx1)
                    DataGridView1.Rows(regel - 1).Cells(14).Value = hoofdschema(42, idx1)
                    DataGridView1.Rows(regel - 1).Cells(15).Value = hoofdschema(67, idx1)
                End If
                If wedstrijden >= 5 Then
                    DataGridView1.Rows(regel - 1).Cells(16).Value = hoofdschema(51, idx1)
                    DataGridView1.Rows(regel - 1).Cells(17).Value = hoofdschema(52, idx1)
                    DataGridView1.Rows(regel - 1).Cells(18).Value = hoofdschema(68, idx1)
                End If
                If wedstrijden >= 6 Then
                    DataGridView1.Rows(regel - 1).Cells(19).Value = hoofdschema(61, idx1)
                    DataGridView1.Rows(regel - 1).Cells(20).Value = hoofdschema(62, idx1)
                    DataGridView1.Rows(regel - 1).Cells(21).Value = hoofdschema(69, idx1)
                End If
                regel = regel + 1
            End If
        Next
        If RadioButton2.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Descending))
        ElseIf RadioButton1.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Ascending))
        End If

    End Sub

    ''' <summary>
    ''' Same fill as Lijst1_Click for list 6: namenlijst6score rows, holding the players whose name
    ''' starts with namenlijst6scoreletter.
    ''' </summary>
    Private Sub Lijst6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst6.Click
        'lijst op tonen
        DataGridView1.Rows.Clear()
        Dim regelaant As Integer = namenlijst6score
        DataGridView1.Rows.Add(regelaant)
        DataGridView1.ColumnCount = 4 + (wedstrijden * 3)
        Dim regel As Single = 1
        For idx1 As Integer = 1 To spelersteller
            'Voor elke nieuwe speler die in de lijst voorkomt
            If Mid(hoofdschema(1, idx1), 1, 1) = namenlijst6scoreletter Then
                DataGridView1.Rows(regel - 1).Cells(0).Value = hoofdschema(1, idx1)
                DataGridView1.Rows(regel - 1).Cells(1).Value = hoofdschema(2, idx1)
                DataGridView1.Rows(regel - 1).Cells(2).Value = hoofdschema(63, idx1)
                DataGridView1.Rows(regel - 1).Cells(3).Value = hoofdschema(70, idx1)
                If wedstrijden >= 1 Then
                    DataGridView1.Rows(regel - 1).Cells(4).Value = hoofdschema(11, idx1)
                    DataGridView1.Rows(regel - 1).Cells(5).Value = hoofdschema(12, idx1)
                    DataGridView1.Rows(regel - 1).Cells(6).Value = hoofdschema(64, idx1)
                End If
                If wedstrijden >= 2 Then
                    DataGridView1.Rows(regel - 1).Cells(7).Value = hoofdschema(21, idx1)
                    DataGridView1.Rows(regel - 1).Cells(8).Value = hoofdschema(22, idx1)
                    DataGridView1.Rows(regel - 1).Cells(9).Value = hoofdschema(65, idx1)
                End If
                If wedstrijden >= 3 Then
                    DataGridView1.Rows(regel - 1).Cells(10).Value = hoofdschema(31, idx1)
                    DataGridView1.Rows(regel - 1).Cells(11).Value = hoofdschema(32, idx1)
                    DataGridView1.Rows(regel - 1).Cells(12).Value = hoofdschema(66, idx1)
                End If
                If wedstrijden >= 4 Then
                    DataGridView1.Rows(regel - 1).Cells(13).Value = hoofdschema(41, idx1)
                    DataGridView1.Rows(regel - 1).Cells(14).Value = hoofdschema(42, idx1)
                    DataGridView1.Rows(regel - 1).Cells(15).Value = hoofdschema(67, idx1)
                End If
                If wedstrijden >= 5 Then
                    DataGridView1.Rows(regel - 1).Cells(16).Value = hoofdschema(51, idx1)
                    DataGridView1.Rows(regel - 1).Cells(17).Value = hoofdschema(52, idx1)
                    DataGridView1.Rows(regel - 1).Cells(18).Value = hoofdschema(68, idx1)
                End If
                If wedstrijden >= 6 Then
                    DataGridView1.Rows(regel - 1).Cells(19).Value = hoofdschema(61, idx1)
                    DataGridView1.Rows(regel - 1).Cells(20).Value = hoofdschema(62, idx1)
                    DataGridView1.Rows(regel - 1).Cells(21).Value = hoofdschema(69, idx1)
                End If
                regel = regel + 1
            End If
        Next
        If RadioButton2.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Descending))
        ElseIf RadioButton1.Checked = True Then
            DataGridView1.Sort(New RowComparer(SortOrder.Ascending))
        End If

    End Sub

    ''' <summary>
    ''' IComparer that DataGridView.Sort(IComparer) calls with pairs of DataGridViewRow. It ranks
    ''' rows by cell 2, uses cell 3 only on a tie, and flips the result for a descending sort.
    ''' </summary>
    Private Class RowComparer
        Implements System.Collections.IComparer

        ''' <summary>
        ''' 1 keeps the natural order and -1 reverses it; any order other than Descending, such as
        ''' None, leaves 1.
        ''' </summary>
        Private sortOrderModifier As Integer = 1

        Public Sub New(ByVal order As SortOrder)
            If order = SortOrder.Descending Then
                sortOrderModifier = -1
            ElseIf order = SortOrder.Ascending Then
                sortOrderModifier = 1
            End If
        End Sub

        ''' <summary>
        ''' Example: row A with 4 in cell 2 and 30 in cell 3, against row B with 4 and 28. Cell 2
        ''' ties, 30 &gt; 28 gives 1, and descending turns that into -1, so A is listed above B.
        ''' Rows equal on both cells return 0.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim winpunten1, winpunten2 As Single
            Dim uitkomst As Integer
            Dim rij1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim rij2 As DataGridViewRow = CType(y, DataGridViewRow)
            ' eerst op winpunten vergelijken
            winpunten1 = CSng(Val(rij1.Cells(2).Value))
            winpunten2 = CSng(Val(rij2.Cells(2).Value))
            If winpunten1 > winpunten2 Then
                uitkomst = 1
            End If
            If winpunten1 < winpunten2 Then
                uitkomst = -1
            End If
            If winpunten1 = winpunten2 Then
                uitkomst = 0
            End If
            ' bij gelijke winpunten op punten vergelijken
            If uitkomst = 0 Then
                ' Cell 3 breaks ties in cell 2, using the same Val parsing.
                Dim punten1 As Single = CSng(Val(rij1.Cells(3).Value))
                Dim punten2 As Single = CSng(Val(rij2.Cells(3).Value))
                If punten1 > punten2 Then
                    uitkomst = 1
                End If
                If punten1 < punten2 Then
                    uitkomst = -1
                End If
                If punten1 = punten2 Then
                    uitkomst = 0
                End If
            End If
            ' Multiplying by sortOrderModifier reverses the ranking for Descending, so the highest
            ' values come first.
            Return uitkomst * sortOrderModifier
        End Function
    End Class
End Class
