' A form that draws a chosen number of distinct random winners from the player table into
' Winnerlijst, one per line, and previews or prints that list. The shared field printregel links
' the print buttons to PrintPage. Each button sets printregel to 0 before printing. PrintPage then
' draws from that index and advances it, so a later page continues where the earlier one stopped.
' The last page resets printregel to 0. The page setup dialog edits the same PrintDocument, so its
' margins set MarginBounds for every page.
Option Compare Text
Imports System.Drawing.Printing
Public Class Verloting


    Private Sub Verloting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NumericUpDown1.Minimum = 1
        ' Capping the count at spelersteller keeps Button8's retry loop finite, because it can
        ' never ask for more winners than there are distinct indices.
        NumericUpDown1.Maximum = spelersteller
        Winnerlijst.Clear()
        If team = "Team" Then
            Label2.Text = "Info: De winnende TEAMS zijn:."
        Else
            Label2.Text = "Info: De winnende spelers zijn:"
        End If

    End Sub

    Private Sub PrintDocumentwinnaar_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentwinnaar.PrintPage
        ' Hundredths of an inch on Mono's printer too, where text would land 100/72 off or be lost.
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' With points as the unit, a scale of 0.72 makes one drawing unit 0.72 pt: a margin of 100
        ' units lands at 72 pt, one inch.
        e.Graphics.ScaleTransform(0.72, 0.72)
        Dim formatstring As New StringFormat(StringFormatFlags.LineLimit)
        Dim ypos As Single = e.MarginBounds.Top
        Dim xpos As Single = e.MarginBounds.Left
        Dim langte As Single
        Dim image1 As Image
        Dim teller As Single
        Dim regels As Single
        Dim img As Image

        langte = 0
        formatstring.LineAlignment = StringAlignment.Center
        formatstring.Trimming = StringTrimming.EllipsisCharacter

        image1 = Bitmap.FromFile(datapad + "/logo.jpg")
        ' The logo is scaled to fit within 60 by 60 without distortion, and both bitmaps are
        ' disposed right after drawing.
        img = ResizeImage(image1, New Size(60, 60), True)
        If illegaal = False Then
            e.Graphics.DrawImage(img, xpos, ypos)
        End If
        img.Dispose()
        image1.Dispose()
        e.Graphics.DrawString("               " + koptekst, New Font("Arial", 10, FontStyle.Bold), Brushes.Black, _
                e.MarginBounds.Left, ypos)
        ypos += 25
        e.Graphics.DrawString("               " + koptekst1, New Font("Arial", 10, FontStyle.Bold), Brushes.Black, _
                e.MarginBounds.Left, ypos)
        ypos += 25
        e.Graphics.DrawString("               " + algemeen, New Font("Arial", 11, FontStyle.Bold), Brushes.Black, _
                                                    e.MarginBounds.Left, ypos)
        ypos += 20
        e.Graphics.DrawString("Evenement: " + evenement, New Font("Arial", 11, FontStyle.Bold), Brushes.Black, _
                                                    e.MarginBounds.Left, ypos)
        ypos += 20
        e.Graphics.DrawString("Extra prijzen verloting. De winnaars zijn:", New Font("Arial", 11, FontStyle.Bold), Brushes.Black, _
                        e.MarginBounds.Left, ypos)

        ypos += 30
        tempsingle1 = tempsingle1 + 1
        xpos = e.MarginBounds.Left
        langte = 0
        ypos += langte
        regels = 1
        ' A new page goes on at the first winner not yet printed.
        teller = printregel
        ' Each winner line from Button8 ends in CR LF, so the list's final line is empty and ends
        ' the loop even before the upper bound.
        While teller <= Winnerlijst.Lines.GetUpperBound(0) AndAlso Winnerlijst.Lines(teller) <> vbNullString
            xpos = e.MarginBounds.Left
            langte = 0
            ' Str gives positive numbers a leading space, so the first winner prints as " 1 - "
            ' followed by the stored line.
            e.Graphics.DrawString(Str(teller + 1) + " - " + Winnerlijst.Lines(teller), New Font("Arial", 11, FontStyle.Bold), Brushes.Black, _
                   e.MarginBounds.Left, ypos)
            ypos += 25
            printregel = printregel + 1
            teller = teller + 1
            regels = regels + 1
            ' After 50 rows, pushing ypos far down makes the bottom check below start a new page,
            ' whatever the margins are.
            If regels > 50 Then
                ypos += 1000
                regels = 1
            End If
            If ypos + langte > e.MarginBounds.Bottom Then
                ' printregel already points at the next unprinted winner, so the next PrintPage
                ' call resumes there.
                e.HasMorePages = True
                Return
            End If
        End While
        ' Reached only after the last winner, so a later print starts again from the first.
        printregel = 0
    End Sub
    Public Shared Function ResizeImage(ByVal image As Image, ByVal size As Size, Optional ByVal preserveAspectRatio As Boolean = True) As Image
        Dim newWidth As Int32
        Dim newHeight As Int32
        If preserveAspectRatio Then
            Dim originalWidth As Int32 = image.Width
            Dim originalHeight As Int32 = image.Height
            Dim percentWidth As Single = CSng(size.Width) / CSng(originalWidth)
            Dim percentHeight As Single = CSng(size.Height) / CSng(originalHeight)
            Dim percent As Single
            ' The smaller ratio makes the whole image fit: 120 by 60 into 60 by 60 gives ratios
            ' 0.5 and 1, so it becomes 60 by 30.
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
        ' The caller receives a new bitmap and must dispose it, as PrintPage does.
        Dim newImage As Image = New Bitmap(newWidth, newHeight)
        Using graphicsHandle As Graphics = Graphics.FromImage(newImage)
            graphicsHandle.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            graphicsHandle.DrawImage(image, 0, 0, newWidth, newHeight)
        End Using
        Return newImage
    End Function


    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Winnerlijst.Clear()
        ' Seeding from the timer gives a different draw on each click.
        Randomize()
        Dim teller As Integer
        Dim looper As Boolean
        ' Entries marked "x" are indices already drawn; index 0 stays unused because the draw
        ' below yields 1 to spelersteller.
        Dim teams(0 To spelersteller) As String

        For x1 As Decimal = 1 To NumericUpDown1.Value
            looper = False
            Do Until looper = True
                ' Rnd returns a value from 0 up to but not including 1, so with spelersteller 10
                ' this yields 1 to 10.
                teller = Int(spelersteller * Rnd() + 1)
                ' An index already drawn is retried, so no winner appears twice.
                If teams(teller) <> "x" Then
                    teams(teller) = "x"
                    Winnerlijst.Text = Winnerlijst.Text + hoofdschema(2, teller) + " (" + hoofdschema(1, teller) + ")" + vbCrLf
                    looper = True
                End If
            Loop
        Next

    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Resetting before the preview makes it start at the first winner.
        tempsingle1 = 1
        printregel = 0
        PrintPreviewDialogwinnaar.Document = PrintDocumentwinnaar
        PrintPreviewDialogwinnaar.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PrintDialogwinnaar.Document = PrintDocumentwinnaar
        ' OK prints the pages of the preview on the printer chosen here.
        If PrintDialogwinnaar.ShowDialog() = DialogResult.OK Then
            printregel = 0
            tempsingle1 = 1
            ' Mono leaves its own controller after OK, with which a later preview prints again.
            PrintDocumentwinnaar.PrintController = New Printing.StandardPrintController
            PrintDocumentwinnaar.Print()
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PageSetupDialogwinnaar.Document = PrintDocumentwinnaar
        PageSetupDialogwinnaar.ShowDialog()
    End Sub

End Class
