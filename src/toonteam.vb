' Shows the teams of up to six lists in one grid and prints or previews that grid with a logo and
' headings. On load, the buttons for empty lists are switched off and the column count is set from
' the number of matches. Each list button then refills the grid from its own team array, and Alle
' fills it from all six arrays in turn. The shared text algemeen, set by the last button pressed,
' becomes the print heading, and printregel carries the next grid row to print from one page to
' the next. Preview and print both call Pagina first, so output starts at row 0 in landscape.
Option Compare Text



Public Class ToonTeam

    ''' <summary>
    ''' Fills the grid with one row per team of list 1, reading team1 from array row 1 down. Grid
    ''' row i always holds array row rij − 1, so team1(…, 3) lands in grid row 2.
    ''' </summary>
    Private Sub Lijst1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst1.Click
        ' Both counters are Single but serve as row indexes through implicit conversion; they stay
        ' exact whole numbers far beyond any team count.
        Dim rij As Single
        Dim i As Single
        ' Rows.Add appends, so without this clear a second click would add rows after the old
        ' ones, and the loop would overwrite only the first of them.
        DataGridViewTeams.Rows.Clear()

        ' algemeen is the shared heading that PrintPage draws above the grid, so the list shown
        ' last decides what a printout says it contains.
        algemeen = "Overzicht van alle teams in lijst 1."

        ' Rows.Add gets the team count; the grid has no new-row line, as Mono keeps no values in
        ' it. For example, 8 teams give rows 0 to 7. With 0 teams Rows.Add throws, which is why
        ' Load disables this button for an empty list.
        DataGridViewTeams.Rows.Add(teamlijst1)

        ' Row 0 of team1 is never read; teams start at array row 1.
        rij = 1
        i = 0
        ' The list ends at the first row whose first field equals Nothing, so teams must be stored
        ' from row 1 without gaps; a team after a gap is not shown. The filled rows must not
        ' outnumber teamlijst1, since Rows(i) exists only below that count.
        Do While team1(1, rij) <> Nothing

            ' Cells 0 to 3 come from fields 1 to 4 and are filled whatever wedstrijden is.
            DataGridViewTeams.Rows(i).Cells(0).Value = team1(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team1(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team1(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team1(4, rij)

            ' Match k (2 to 6) fills cells 3k − 2 to 3k from fields 4k − 2 to 4k; for k = 2 that
            ' is cells 4–6 from fields 6–8. Fields 5, 9, 13, 17 and 21 are never shown. The blocks
            ' end where Load's column count 1 + wedstrijden * 3 ends: wedstrijden = 3 gives 10
            ' columns, cells 0 to 9.
            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team1(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team1(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team1(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team1(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team1(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team1(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team1(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team1(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team1(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team1(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team1(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team1(20, rij)

            End If

            ' At six matches the last cell filled is 18, the 19th column. With wedstrijden above
            ' 6, the extra columns Load creates stay empty.
            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team1(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team1(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team1(24, rij)

            End If

            ' Both counters advance together, which keeps grid and array exactly one row apart.
            rij += 1
            i += 1
        Loop
        rij = 1
    End Sub

    ''' <summary>
    ''' Same fill as Lijst1_Click for list 2: teamlijst2 sizes the grid and team2 supplies the rows
    ''' with the same field-to-cell layout. A change to that layout has to be made in every fill
    ''' loop of this class.
    ''' </summary>
    Private Sub Lijst2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst2.Click
        Dim rij As Single
        Dim i As Single

        DataGridViewTeams.Rows.Clear()

        algemeen = "Overzicht van alle teams in lijst 2."
        DataGridViewTeams.Rows.Add(teamlijst2)

        rij = 1
        i = 0
        Do While team2(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team2(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team2(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team2(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team2(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team2(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team2(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team2(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team2(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team2(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team2(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team2(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team2(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team2(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team2(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team2(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team2(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team2(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team2(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team2(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        rij = 1
    End Sub

    ''' <summary>
    ''' List 3 version; only the array, the count and the heading text differ from Lijst1_Click.
    ''' </summary>
    Private Sub Lijst3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst3.Click
        Dim rij As Single
        Dim i As Single

        DataGridViewTeams.Rows.Clear()

        algemeen = "Overzicht van alle teams in lijst 3."

        DataGridViewTeams.Rows.Add(teamlijst3)

        rij = 1
        i = 0

        Do While team3(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team3(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team3(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team3(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team3(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team3(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team3(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team3(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team3(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team3(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team3(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team3(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team3(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team3(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team3(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team3(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team3(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team3(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team3(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team3(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        rij = 1
    End Sub

    ''' <summary>
    ''' List 4 version; the grid size comes from teamlijst4, not from counting team4, so the two
    ''' must agree.
    ''' </summary>
    Private Sub Lijst4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst4.Click
        Dim rij As Single
        Dim i As Single

        DataGridViewTeams.Rows.Clear()

        algemeen = "Overzicht van alle teams in lijst 4."

        DataGridViewTeams.Rows.Add(teamlijst4)

        rij = 1
        i = 0

        Do While team4(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team4(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team4(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team4(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team4(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team4(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team4(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team4(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team4(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team4(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team4(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team4(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team4(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team4(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team4(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team4(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team4(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team4(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team4(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team4(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        rij = 1
    End Sub

    ''' <summary>
    ''' List 5 version, with the same end-of-list rule: the first row whose first field equals
    ''' Nothing stops the loop.
    ''' </summary>
    Private Sub Lijst5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst5.Click
        Dim rij As Single
        Dim i As Single

        DataGridViewTeams.Rows.Clear()

        algemeen = "Overzicht van alle teams in lijst 5."

        DataGridViewTeams.Rows.Add(teamlijst5)

        rij = 1
        i = 0

        Do While team5(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team5(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team5(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team5(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team5(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team5(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team5(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team5(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team5(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team5(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team5(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team5(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team5(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team5(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team5(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team5(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team5(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team5(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team5(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team5(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        rij = 1
    End Sub

    ''' <summary>
    ''' List 6 version. It is also the list that Alle_Click reads last.
    ''' </summary>
    Private Sub Lijst6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst6.Click
        Dim rij As Single
        Dim i As Single

        DataGridViewTeams.Rows.Clear()

        algemeen = "Overzicht van alle teams in lijst 6."
        DataGridViewTeams.Rows.Add(teamlijst6)

        rij = 1
        i = 0
        Do While team6(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team6(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team6(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team6(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team6(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team6(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team6(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team6(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team6(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team6(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team6(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team6(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team6(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team6(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team6(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team6(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team6(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team6(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team6(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team6(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        rij = 1
    End Sub

    ''' <summary>
    ''' Shows all six lists one after another in one grid. i keeps counting across the lists while
    ''' rij restarts at 1 for each, so with 3 teams in list 1 and 2 in list 2, list 2 fills grid
    ''' rows 3 and 4.
    ''' </summary>
    Private Sub Alle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alle.Click
        Dim rij As Single
        Dim i As Single

        DataGridViewTeams.Rows.Clear()

        algemeen = "Overzicht van alle teams in de lijsten."

        ' Alle shows one grid row per team over all six lists, as in Lijst1_Click. Load enables this button only when at least two lists have teams, so
        ' the count is at least 1.
        DataGridViewTeams.Rows.Add(teamlijst1 + teamlijst2 + teamlijst3 + teamlijst4 + teamlijst5 + teamlijst6)
        rij = 1
        i = 0

        Do While team1(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team1(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team1(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team1(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team1(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team1(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team1(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team1(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team1(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team1(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team1(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team1(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team1(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team1(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team1(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team1(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team1(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team1(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team1(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team1(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        ' rij goes back to 1 for the next array, but i is kept, so list 2 continues directly below
        ' list 1.
        rij = 1

        Do While team2(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team2(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team2(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team2(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team2(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team2(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team2(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team2(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team2(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team2(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team2(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team2(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team2(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team2(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team2(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team2(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team2(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team2(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team2(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team2(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        rij = 1

        ' An empty list ends its loop at once and leaves i unchanged, so the lists after it close
        ' up without blank rows.
        Do While team3(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team3(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team3(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team3(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team3(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team3(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team3(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team3(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team3(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team3(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team3(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team3(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team3(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team3(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team3(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team3(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team3(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team3(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team3(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team3(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        rij = 1

        Do While team4(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team4(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team4(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team4(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team4(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team4(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team4(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team4(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team4(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team4(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team4(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team4(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team4(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team4(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team4(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team4(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team4(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team4(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team4(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team4(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        rij = 1

        Do While team5(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team5(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team5(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team5(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team5(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team5(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team5(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team5(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team5(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team5(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team5(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team5(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team5(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team5(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team5(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team5(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team5(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team5(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team5(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team5(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        rij = 1

        ' After this last loop, i equals the number of rows written, which must not exceed the sum
        ' passed to Rows.Add.
        Do While team6(1, rij) <> Nothing
            DataGridViewTeams.Rows(i).Cells(0).Value = team6(1, rij)
            DataGridViewTeams.Rows(i).Cells(1).Value = team6(2, rij)
            DataGridViewTeams.Rows(i).Cells(2).Value = team6(3, rij)
            DataGridViewTeams.Rows(i).Cells(3).Value = team6(4, rij)

            If wedstrijden >= 2 Then

                DataGridViewTeams.Rows(i).Cells(4).Value = team6(6, rij)
                DataGridViewTeams.Rows(i).Cells(5).Value = team6(7, rij)
                DataGridViewTeams.Rows(i).Cells(6).Value = team6(8, rij)

            End If

            If wedstrijden >= 3 Then

                DataGridViewTeams.Rows(i).Cells(7).Value = team6(10, rij)
                DataGridViewTeams.Rows(i).Cells(8).Value = team6(11, rij)
                DataGridViewTeams.Rows(i).Cells(9).Value = team6(12, rij)

            End If

            If wedstrijden >= 4 Then

                DataGridViewTeams.Rows(i).Cells(10).Value = team6(14, rij)
                DataGridViewTeams.Rows(i).Cells(11).Value = team6(15, rij)
                DataGridViewTeams.Rows(i).Cells(12).Value = team6(16, rij)

            End If

            If wedstrijden >= 5 Then

                DataGridViewTeams.Rows(i).Cells(13).Value = team6(18, rij)
                DataGridViewTeams.Rows(i).Cells(14).Value = team6(19, rij)
                DataGridViewTeams.Rows(i).Cells(15).Value = team6(20, rij)

            End If

            If wedstrijden >= 6 Then

                DataGridViewTeams.Rows(i).Cells(16).Value = team6(22, rij)
                DataGridViewTeams.Rows(i).Cells(17).Value = team6(23, rij)
                DataGridViewTeams.Rows(i).Cells(18).Value = team6(24, rij)

            End If

            rij += 1
            i += 1
        Loop
        rij = 1

    End Sub
    ''' <summary>
    ''' Returns a new bitmap of the image scaled to size. With preserveAspectRatio it uses one
    ''' factor for both sides so the result fits inside size; otherwise it stretches to size
    ''' exactly. The caller owns the returned image, and the input is not disposed here, which is
    ''' why PrintPage disposes both.
    ''' </summary>
    Public Shared Function ResizeImage(ByVal image As Image, ByVal _
    size As Size, Optional ByVal preserveAspectRatio As Boolean = _
    True) As Image

        Dim newWidth As Integer
        Dim newHeight As Integer
        If preserveAspectRatio Then
            Dim originalWidth As Integer = image.Width
            Dim originalHeight As Integer = image.Height
            Dim percentWidth As Single = _
                (size.Width / originalWidth)
            Dim percentHeight As Single = _
                (size.Height / originalHeight)
            ' The smaller ratio is chosen so that neither side exceeds the box: 200 × 100 into 60
            ' × 60 gives 0.3 and 0.6, so 0.3 is used and the result is 60 × 30.
            Dim percent As Single = If(percentHeight < _
                percentWidth, percentHeight, percentWidth)
            ' Assigning the Single product to an Integer rounds it to a whole number. A very thin
            ' source can round one side to 0, and New Bitmap does not accept a zero size.
            newWidth = originalWidth * percent
            newHeight = originalHeight * percent
        Else
            newWidth = size.Width
            newHeight = size.Height
        End If

        ' The new bitmap starts blank, and the whole source is drawn onto it at the new size.
        Dim newImage As Image = New Bitmap(newWidth, newHeight)

        ' Using disposes the Graphics as soon as drawing ends, while the bitmap it drew on stays
        ' alive to be returned.
        Using graphicsHandle As Graphics = _
            Graphics.FromImage(newImage)

            ' HighQualityBicubic is the smoothest of the standard interpolation modes when
            ' shrinking the logo.
            graphicsHandle.InterpolationMode = _
             Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            graphicsHandle.DrawImage(image, 0, 0, newWidth, newHeight)
        End Using

        Return newImage
    End Function

    ''' <summary>
    ''' Draws one printed page. Every page gets the logo, three heading lines and the column
    ''' headers, followed by grid rows from printregel on until the page is full. printregel
    ''' outlives the call, so the next PrintPage call continues at the first row not yet printed;
    ''' after the last row it is set back to 0.
    ''' </summary>
    Private Sub PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage
        ' Hundredths of an inch on Mono's printer too, where text would land 100/72 off or be lost.
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' A point is 1/72 inch, so a unit of 0.72 points is 0.01 inch: 100 units span 72 points,
        ' one inch, which matches the MarginBounds values used below.
        e.Graphics.ScaleTransform(0.72, 0.72)
        ' grid is only a local alias; the header loop reads DataGridViewTeams directly.
        Dim grid As DataGridView = DataGridViewTeams
        Dim imgcopy As Image
        ' Format the cell text.
        Dim cell_format As New StringFormat(StringFormatFlags.LineLimit)
        ' top is the vertical position on the page, in hundredths of an inch, the unit print
        ' Graphics and MarginBounds use by default.
        Dim top As Single = e.MarginBounds.Top
        Dim left As Single = e.MarginBounds.Left
        Dim rowHeight As Single = 0
        cell_format.LineAlignment = StringAlignment.Center
        cell_format.Trimming = StringTrimming.EllipsisCharacter 'invoegen logo
        ' The logo file is read again on every page, and Image.FromFile throws if datapad holds no
        ' logo.jpg.
        Dim logo As Image = Image.FromFile(datapad & "/logo.jpg")
        ' The copy is fitted into 60 × 60 units, so the logo never exceeds 0.6 inch either way.
        ' The original is disposed right after, as only the copy is drawn.
        imgcopy = ResizeImage(logo, New Size(60, 60), True)
        logo.Dispose()
        ' When illegaal is set, the logo is left out but its space is kept, because the text still
        ' starts 80 units in.
        If Not illegaal Then e.Graphics.DrawImage(imgcopy, left, top)
        imgcopy.Dispose()
        ' 80 units is 0.8 inch, which leaves 0.2 inch between the 60-unit logo box and the text.
        Dim leftx As Single = left + 80

        ' Invoegen van de tekst, met logo gelijk naast het stuk tekst.
        e.Graphics.DrawString(koptekst, New Font("Arial", 11, FontStyle.Bold), _
        Brushes.Black, leftx, top)

        ' The heading lines step down 25, 25 and 20, so the column headers start 70 units (0.7
        ' inch) below the top margin.
        top += 25

        e.Graphics.DrawString(koptekst1, New Font("Arial", 11, FontStyle.Bold), _
         Brushes.Black, leftx, top)
        top += 25

        e.Graphics.DrawString(algemeen & " Evenement: " & evenement, New Font("Arial", 12, FontStyle.Bold), _
    Brushes.Black, leftx, top)
        top += 20

        left = e.MarginBounds.Left
        ' Print the column headers.
        rowHeight = 0
        ' Each header box takes its width from the on-screen column, read as hundredths of an
        ' inch, so a 100-pixel column prints one inch wide. Header boxes are a fixed 20 high.
        For Each col As DataGridViewColumn In DataGridViewTeams.Columns

            Dim rect As New RectangleF(left + 0, top + 0, col.Width, 20)
            ' Draw a rectangle around the cell value.
            e.Graphics.DrawRectangle(Pens.Black, _
                rect.Left, rect.Top, rect.Width, rect.Height)
            e.Graphics.DrawString(col.HeaderText, grid.Font, _
                Brushes.Black, rect, cell_format)
            left += rect.Width
            ' Remember the maximum column header height.
            rowHeight = Math.Max(rowHeight, rect.Height)

        Next col

        ' i.plv het kopje.
        top += rowHeight

        ' Print the current row.
        Do While printregel < grid.RowCount
            ' printregel is the grid row about to be printed; it is not reset at the start of a
            ' page, so page 2 begins where page 1 stopped.
            Dim row As DataGridViewRow = grid.Rows(printregel)

            ' plv namen van welk team op lijst.
            left = e.MarginBounds.Left
            ' Print the visible columns.
            rowHeight = 0
            ' Every cell of the row is drawn in order, using the on-screen cell sizes in the same
            ' way as the headers.
            For Each cell As DataGridViewCell In row.Cells

                Dim rect As New RectangleF(left + 0, top + 0, cell.Size.Width, cell.Size.Height)
                ' Draw a rectangle around the cell value.
                e.Graphics.DrawRectangle(Pens.Black, _
                    rect.Left, rect.Top, rect.Width, rect.Height)
                ' FormattedValue gives the text as the grid shows it. LineLimit, centred alignment
                ' and ellipsis trimming keep it inside its box, so an overlong name ends in an
                ' ellipsis instead of running into the next cell.
                e.Graphics.DrawString(cell.FormattedValue.ToString(), _
                    grid.Font, Brushes.Black, rect _
                        , cell_format)
                left += rect.Width
                ' Remember the maximum column value height .
                rowHeight = Math.Max(rowHeight, rect.Height)
            Next cell


            ' i.plv het kopje.
            top += rowHeight

            ' The counter is raised before the check, so when the page breaks it already names the
            ' first row of the next page.
            printregel += 1
            ' Stop as soon as we are at/near the bottom of the margins.
            If (top + rowHeight) > e.MarginBounds.Bottom And printregel < grid.RowCount _
            Then
                ' The next row is assumed to be as high as the one just printed. With top at 800
                ' and rows 22 high, 822 is past a bottom margin of 820, so the page breaks. After
                ' the last row no further page is asked for, because printregel then equals
                ' RowCount.
                e.HasMorePages = True
                Exit Sub
            End If
        Loop

        ' No more pages.
        printregel = 0
        grid = Nothing

    End Sub
    ''' <summary>
    ''' Preview: Pagina first resets printregel and the page layout, then the dialog runs PrintPage
    ''' over whatever the grid shows at that moment.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Pagina()
        PrintPreviewDialog.Document = PrintDocument
        PrintPreviewDialog.ShowDialog()

    End Sub

    ''' <summary>The first grid row, orientation and margins, for the preview and the print.</summary>
    Private Sub Pagina()
        ' The preview and the print both start from row 0 because of this reset and the one at the
        ' end of PrintPage.
        printregel = 0
        ' Landscape is set on every preview and print, so an orientation chosen in page setup is
        ' replaced.
        PrintDocument.DefaultPageSettings.Landscape = True
        ' Margins are in hundredths of an inch, giving 0.2 inch on the left and 0.3 inch at the
        ' top. Right and bottom margins are left as they were.
        PrintDocument.DefaultPageSettings.Margins.Left = 20
        PrintDocument.DefaultPageSettings.Margins.Top = 30
    End Sub

    ''' <summary>
    ''' Sets up the form from the shared team counts: each list button is enabled only when its list
    ''' has teams, Alle only when at least two lists do, and the grid gets one column plus three per
    ''' match. For example, wedstrijden = 4 gives 13 columns, cells 0 to 12, exactly what the fill
    ''' loops write at four matches.
    ''' </summary>
    Private Sub ToonTeam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'kijken of er teams in lijsten....

        Dim lijstenteams As Single = 6
        ' All six buttons are enabled first, so a button switched off on an earlier load comes
        ' back on once its list has teams.
        Lijst1.Enabled = True
        Lijst2.Enabled = True
        Lijst3.Enabled = True
        Lijst4.Enabled = True
        Lijst5.Enabled = True
        Lijst6.Enabled = True
        ' In a single-line If, both statements after the colon run only when the count is 0, so
        ' lijstenteams ends as the number of lists with teams. Counts 5, 0, 3, 0, 0, 0 leave 2,
        ' which enables Alle.
        If teamlijst1 = 0 Then Lijst1.Enabled = False : lijstenteams -= 1
        If teamlijst2 = 0 Then Lijst2.Enabled = False : lijstenteams -= 1
        If teamlijst3 = 0 Then Lijst3.Enabled = False : lijstenteams -= 1
        If teamlijst4 = 0 Then Lijst4.Enabled = False : lijstenteams -= 1
        If teamlijst5 = 0 Then Lijst5.Enabled = False : lijstenteams -= 1
        If teamlijst6 = 0 Then Lijst6.Enabled = False : lijstenteams -= 1

        If lijstenteams < 2 Then Alle.Enabled = False Else Alle.Enabled = True

        'het aantal colonnen bepalen.
        DataGridViewTeams.ColumnCount = 1 + wedstrijden * 3

        ' The three export buttons are switched off on every load.
        ExcelButton.Enabled = False
        AdobeButton.Enabled = False
        MailButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Page setup edits PrintDocument's default page settings. Paper and the right and bottom
    ''' margins chosen here reach the printout, but Pagina overrides orientation and the left and
    ''' top margins.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PageSetupDialog.Document = PrintDocument
        PageSetupDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Printing happens only when the dialog returns OK; Cancel leaves printregel and the page
    ''' settings untouched.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The printer picked here is stored in PrintDocument.PrinterSettings; OK prints the pages
        ' of the preview on it.
        PrintDialog.Document = PrintDocument
        If PrintDialog.ShowDialog() = DialogResult.OK Then
            ' Pagina must run before Print so that a print made after a preview also starts from
            ' row 0 with the landscape layout.
            Pagina()
            ' Mono leaves its own controller after OK, with which a later preview prints again.
            PrintDocument.PrintController = New Printing.StandardPrintController
            PrintDocument.Print()
        End If
    End Sub

End Class
