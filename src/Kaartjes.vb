Option Compare Text

Imports System.Drawing.Printing

''' <summary>
''' Wedstrijdkaartjes: the match cards of one round, one per match of schema1 with the court (baan),
''' both teams with their members' ids and names, and empty boxes for the points.
''' </summary>
Public Class Kaartjes

    Private Sub Kaartjes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.ColumnCount = 7
        Dim koppen() As String = {"Baan", "Team", "Spelers", "Punten", "Tegen", "Spelers", "Punten"}
        Dim breedtes() As Integer = {40, 50, 200, 60, 50, 200, 60}
        For k As Integer = 0 To 6
            DataGridView1.Columns(k).HeaderText = koppen(k)
            DataGridView1.Columns(k).Width = breedtes(k)
        Next
        DataGridView1.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        DataGridView1.RowTemplate.Height = 48
        NumericUpDown1.Maximum = wedstrijden
        Toonronde()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        If DataGridView1.ColumnCount > 0 Then Toonronde()
    End Sub

    ''' <summary>One row, one card, per match of the round. A team playing BBBBB (a bye) stands alone.</summary>
    Private Sub Toonronde()
        Dim ronde As Integer = NumericUpDown1.Value
        DataGridView1.Rows.Clear()
        For baan As Integer = 1 To rondelijst1
            Dim tegen As String = schema1(ronde * 2, baan)
            If tegen = "BBBBB" Then tegen = Nothing
            DataGridView1.Rows.Add(baan, schema1(ronde * 2 - 1, baan), Spelers(ronde, schema1(ronde * 2 - 1, baan)), "", tegen, Spelers(ronde, tegen), "")
        Next
    End Sub

    ''' <summary>The members of a team as "id - naam", one a line.</summary>
    Private Function Spelers(ByVal ronde As Integer, ByVal nummer As String) As String
        Dim regel() As String = If(nummer = Nothing, Nothing, InvoerScherm.Teamregel(ronde, nummer, True))
        If regel Is Nothing Then Return Nothing
        Dim namen As New List(Of String)
        For Each id As String In regel.Skip(1).Where(Function(i) i <> Nothing)
            For sp As Integer = 1 To spelersteller
                If hoofdschema(1, sp) = id Then namen.Add(id & " - " & hoofdschema(2, sp))
            Next
        Next
        Return String.Join(vbCrLf, namen)
    End Function

    ''' <summary>Cards of 140 high, as many as fit on a page, from card printregel on.</summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Hundredths of an inch on Mono's printer too, where text would land 100/72 off or be lost.
        e.Graphics.PageUnit = GraphicsUnit.Point
        e.Graphics.ScaleTransform(0.72, 0.72)
        Dim topMargin As Single = Inschrijflijsten.Kop(e, "Wedstrijdkaartjes. Evenement: " + evenement)
        Dim breedte As Single = e.MarginBounds.Width
        Dim links As Single = e.MarginBounds.Left
        Dim gewoon As New Font("Arial", 10)
        While printregel < DataGridView1.RowCount
            Dim cellen As DataGridViewCellCollection = DataGridView1.Rows(printregel).Cells
            e.Graphics.DrawRectangle(Pens.Black, links, topMargin, breedte, 130)
            e.Graphics.DrawString(evenement & "     Ronde" & Str(NumericUpDown1.Value) & "     Baan" & Str(cellen(0).Value), New Font("Arial", 11, FontStyle.Bold), Brushes.Black, links + 5, topMargin + 5)
            For kant As Integer = 0 To 1
                Dim x As Single = links + 5 + kant * breedte / 2
                If cellen(1 + kant * 3).Value <> Nothing Then
                    e.Graphics.DrawString("Team " & cellen(1 + kant * 3).Value & vbCrLf & cellen(2 + kant * 3).Value, gewoon, Brushes.Black, x, topMargin + 28)
                    e.Graphics.DrawString("Punten:", gewoon, Brushes.Black, x, topMargin + 100)
                    e.Graphics.DrawRectangle(Pens.Black, x + 60, topMargin + 95, 50, 25)
                End If
            Next
            topMargin += 140
            printregel = printregel + 1
            If topMargin + 140 > e.MarginBounds.Bottom And printregel < DataGridView1.RowCount Then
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
