Option Compare Text

''' <summary>
''' Teams changed by hand, the counterpart of "Maak teams automatisch": one row per team of
''' team1 to team6 for the chosen round, the members editable.
''' </summary>
Public Class Handmatig

    Private Sub Handmatig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not invoer Then
            MsgBox("Er is nog geen wedstrijd gemaakt of geladen.")
            Exit Sub
        End If
        ' Column 0 shows the list number 1 to 6, column 1 the team cell, and columns 2 to 4 the
        ' three players; Button2_Click reads the players back by these positions.
        DataGridView1.ColumnCount = 5
        DataGridView1.Columns(0).HeaderText = "Lijst"
        DataGridView1.Columns(1).HeaderText = "Team"
        DataGridView1.Columns(0).ReadOnly = True
        DataGridView1.Columns(1).ReadOnly = True
        For lid As Integer = 1 To 3
            DataGridView1.Columns(lid + 1).HeaderText = "Speler" & Str(lid)
        Next
        ' The round cannot be set above the number of matches of the loaded competition.
        NumericUpDown1.Maximum = wedstrijden
        Toonronde()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' When Load stopped because no competition was loaded, the grid has no columns, so
        ' changing the round then shows nothing.
        If DataGridView1.ColumnCount > 0 Then Toonronde()
    End Sub

    Private Sub Toonronde()
        ' Each round uses four rows of a team array: the team cell, then three players. Round 1
        ' gives k = 1 (rows 1 to 4), and round 3 gives k = 9 (rows 9 to 12).
        Dim k As Integer = NumericUpDown1.Value * 4 - 3
        Dim teams As String()(,) = {team1, team2, team3, team4, team5, team6}
        ' These counts give the number of teams in each list; a count of 0 adds no rows for that
        ' list.
        Dim aantal() As Integer = {teamlijst1, teamlijst2, teamlijst3, teamlijst4, teamlijst5, teamlijst6}
        DataGridView1.Rows.Clear()
        For l As Integer = 0 To 5
            For t As Integer = 1 To aantal(l)
                ' Rows are added list by list and team by team, and Button2_Click relies on this
                ' same order to map each row back to its team.
                DataGridView1.Rows.Add(l + 1, teams(l)(k, t), teams(l)(k + 1, t), teams(l)(k + 2, t), teams(l)(k + 3, t))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Every player of the competition must stand in exactly one team of the round, and only known
    ''' ids may be used; then the teams, the round's hoofdschema rows and the files are rewritten.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not invoer Then
            MsgBox("Er is nog geen wedstrijd gemaakt of geladen.")
            Exit Sub
        End If
        If geblokkeerd = True Then
            MsgBox("Het bestand is geblokkeerd. U kunt de teams niet aanpassen.")
            Exit Sub
        End If
        Dim ronde As Integer = NumericUpDown1.Value
        Dim bekend As New List(Of String)
        For sp As Integer = 1 To spelersteller
            bekend.Add(hoofdschema(1, sp))
        Next
        Dim gebruikt As New List(Of String)
        Dim fout As String = Nothing
        For Each rij As DataGridViewRow In DataGridView1.Rows
            For lid As Integer = 2 To 4
                Dim id As String = CStr(rij.Cells(lid).Value)
                ' Empty cells are skipped and do not count as a player.
                If id = Nothing Then Continue For
                If Not bekend.Contains(id) Then fout &= id & " is geen speler van deze wedstrijd." & vbCrLf
                ' An id can collect more than one message; all problems are gathered so that a
                ' single message lists them.
                If gebruikt.Contains(id) Then fout &= id & " staat in meer dan een team." & vbCrLf
                gebruikt.Add(id)
            Next
        Next
        ' Except yields the known players that were not found in any cell of the grid.
        For Each id As String In bekend.Except(gebruikt)
            fout &= id & " staat in geen team." & vbCrLf
        Next
        If fout <> "" Then
            MsgBox(fout & vbCrLf & "De teams zijn niet gewijzigd.")
            Exit Sub
        End If
        ' These array variables refer to the shared team1 to team6, so writing through teams(l)
        ' changes the shared data itself.
        Dim teams As String()(,) = {team1, team2, team3, team4, team5, team6}
        Dim aantal() As Integer = {teamlijst1, teamlijst2, teamlijst3, teamlijst4, teamlijst5, teamlijst6}
        Dim regel As Integer = 0
        For l As Integer = 0 To 5
            For t As Integer = 1 To aantal(l)
                For lid As Integer = 1 To 3
                    ' Row ronde*4-3+lid equals k+lid in Toonronde: for round 2 and lid 1 that is
                    ' row 6, the first player. The team cell at row k is not written back.
                    teams(l)(ronde * 4 - 3 + lid, t) = CStr(DataGridView1.Rows(regel).Cells(lid + 1).Value)
                Next
                regel += 1
            Next
        Next
        InvoerScherm.ZetRonde(ronde)
        InvoerScherm.SchrijfTeams()
        InvoerScherm.SchrijfHoofdschema()
        MsgBox("De teams van ronde" & Str(ronde) & " zijn opgeslagen.")
    End Sub
End Class
