''' <summary>
''' Checks score entry on the Scores form, locking through Blokkade and the standings in
''' ToonDeelnemersScoreLijsten against the cells of deel.hoofdschema and deel.schema1. Voer enters a
''' result as a user would: it picks the team or player, types the points, raises OnLeave on each
''' box through Ui.Roep and presses BevestigInvoer. Spelers finds the player slots of a team in a
''' given round, so a test can read back the per-player rows the form writes. Competitions are built
''' with MaakTeamsTests.Maak. Some tests then write hoofdschema cells directly to set up a state
''' before a form is shown.
''' </summary>
Public Class ScoreTests
    ''' <summary>Chooses a team or player in the score screen and enters a result as a user types it.</summary>
    Private Shared Sub Voer(ByVal scores As Scores, ByVal keuze As String, ByVal eigen As String, ByVal tegen As String)
        scores.ComboBox7.SelectedItem = keuze
        scores.MaskedTextBoxTeampunt.Text = eigen
        ' Setting Text does not move focus, so the leave handling is raised explicitly to run
        ' whatever the form does when the box is left.
        Ui.Roep(scores.MaskedTextBoxTeampunt, "OnLeave")
        ' An empty tegen skips the second box, as in a player-level entry where only one side is
        ' typed.
        If tegen <> "" Then
            scores.MaskedTextBoxTegenpunt.Text = tegen
            Ui.Roep(scores.MaskedTextBoxTegenpunt, "OnLeave")
        End If
        Ui.Klik(scores.BevestigInvoer)
    End Sub

    Private Shared Function Spelers(ByVal team As String, ByVal ronde As Integer) As List(Of Integer)
        ' A round's team column is row ronde * 10 - 7, so round 1 reads row 3 and round 2 reads
        ' row 13. Matching slots are returned in slot order.
        Return Enumerable.Range(1, deel.spelersteller).Where(Function(s) deel.hoofdschema(ronde * 10 - 7, s) = team).ToList()
    End Function

    <Fact>
    Public Sub ResultsAtTeamAndPlayerLevelFillBothTeamsAndLock()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Uitslag", {"A:4"}, "Doublette", "Naam", "Willekeurig mixen", True, "Ja", "Alles willekeurig mixen", 2)
        Dim scores As New Scores
        Ui.Toon(scores)
        Assert.Equal({" 4", " 4"}, {scores.TextBox5.Text, scores.TextBox6.Text})
        Dim thuis = deel.schema1(1, 1), uit = deel.schema1(2, 1)
        ' One 13 to 7 entry fills both teams. Every winner gets 13 and 7 in rows 11 and 12, 13 - 7
        ' = 6 in rows 64 and 70, and 1 in row 63. Every loser gets the mirror: 7 and 13, -6 twice
        ' and 0.
        Voer(scores, thuis, "13", "7")
        For Each s In Spelers(thuis, 1)
            Assert.Equal({"13", "7", " 6", " 6", " 1"}, {deel.hoofdschema(11, s).Trim(), deel.hoofdschema(12, s).Trim(), deel.hoofdschema(64, s), deel.hoofdschema(70, s), deel.hoofdschema(63, s)})
        Next
        For Each s In Spelers(uit, 1)
            Assert.Equal({"7", "13", "-6", "-6", " 0"}, {deel.hoofdschema(11, s).Trim(), deel.hoofdschema(12, s).Trim(), deel.hoofdschema(64, s), deel.hoofdschema(70, s), deel.hoofdschema(63, s)})
        Next
        Assert.Equal("", scores.TextBox5.Text)
        Assert.Equal(Drawing.Color.LimeGreen, scores.TextBox5.BackColor)
        ' Round 2 at player level: the loser's entry gives the winner the maximum.
        scores.NumericUpDown1.Value = 2
        scores.RadioButtonSoortInvoer1.Checked = True
        Dim speler = Spelers(deel.schema1(3, 1), 2)(0)
        ' The player is chosen by its "name-(id)" text. Typing only 10 gives 10 to 13, so row 65
        ' holds 10 - 13 = -3, and every player of the opposing team schema1(4, 1) gets 13 in row
        ' 21.
        Voer(scores, deel.hoofdschema(2, speler) & "-(" & deel.hoofdschema(1, speler) & ")", "10", "")
        Assert.Equal({"10", "13", "-3"}, {deel.hoofdschema(21, speler).Trim(), deel.hoofdschema(22, speler).Trim(), deel.hoofdschema(65, speler)})
        For Each s In Spelers(deel.schema1(4, 1), 2)
            Assert.Equal("13", deel.hoofdschema(21, s).Trim())
        Next
        ' The last result locks the competition.
        Assert.True(deel.geblokkeerd)
        Assert.Equal("True", File.ReadAllText(deel.evenementenmap & "/lock.inf").Trim())
        Assert.Contains("Alle scores zijn ingevuld." & vbCrLf & "Bestand geblokkeerd.", Ui.Berichten)
        ' Reloading proves the round-2 difference and the lock were written to disk, not only held
        ' in deel.
        MaakTeamsTests.Laad("Uitslag")
        Assert.Equal("-3", deel.hoofdschema(65, speler))
        Assert.True(deel.geblokkeerd)
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Fact>
    Public Sub WrongResultsAreRefusedWithTheirMessages()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Fout", {"A:4"}, "Doublette", "Naam", "Willekeurig mixen", False, "Ja", "Alles willekeurig mixen", 1)
        Dim scores As New Scores
        Ui.Toon(scores)
        Dim team = deel.schema1(1, 1)
        ' Each wrong entry must leave its own numbered message as the latest one: Zoek is no team,
        ' 13 to 13 has two winners, 9 to 8 has no 13, and 20 exceeds the maximum.
        Voer(scores, "Zoek", "13", "5")
        Assert.Contains("1: U moet nog een speler of team kiezen", Ui.Berichten.Last())
        Voer(scores, team, "13", "13")
        Assert.Contains("2: De teams kunnen niet beide 13 punten hebben", Ui.Berichten.Last())
        scores.MaskedTextBoxTeampunt.Text = "9"
        scores.MaskedTextBoxTegenpunt.Text = "8"
        Ui.Klik(scores.BevestigInvoer)
        Assert.Contains("3: Een der teams moet 13 punten hebben", Ui.Berichten.Last())
        scores.MaskedTextBoxTeampunt.Text = "13"
        scores.MaskedTextBoxTegenpunt.Text = "20"
        Ui.Klik(scores.BevestigInvoer)
        Assert.Contains("5: Een team kan maar 13 punten halen", Ui.Berichten.Last())
        ' While geblokkeerd is set, even a valid result is refused and nothing reaches the first
        ' player's row 11. The flag lives in deel, so it is reset afterwards.
        deel.geblokkeerd = True
        Voer(scores, team, "13", "4")
        Assert.Contains("6: Het bestand is geblokkeerd", Ui.Berichten.Last())
        Assert.Null(deel.hoofdschema(11, Spelers(team, 1)(0)))
        deel.geblokkeerd = False
        menu.Close()
    End Sub

    <Fact>
    Public Sub NoNegativeScoreAndMaximumFifteen()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Vijftien", {"A:8"}, "Doublette", "Naam", "Willekeurig mixen", False, "Ja", "Alles willekeurig mixen", 1, 15)
        ' Loading it again shows its maximum on the entry screen.
        Assert.Equal(15, MaakTeamsTests.Laad("Vijftien").NumericUpDown2.Value)
        Dim scores As New Scores
        Ui.Toon(scores)
        Assert.Equal("Max. Score = 15.", scores.Label32.Text)
        scores.CheckBox1.Checked = True
        ' Checking the box is written to nulscore.inf at once, stored as -1.
        Assert.Equal("-1", File.ReadAllText(deel.evenementenmap & "/nulscore.inf").Trim())
        Dim team = deel.schema1(1, 1), tegen = deel.schema1(2, 1)
        Voer(scores, team, "15", "7")
        ' With the box checked, 15 to 7 gives the loser 0 in row 64 instead of 7 - 15 = -8, while
        ' the winner's row 70 holds 15 - 7 = 8.
        Assert.Equal("0", deel.hoofdschema(64, Spelers(tegen, 1)(0)))
        Assert.Equal(" 8", deel.hoofdschema(70, Spelers(team, 1)(0)))
        ' The result shows again with its difference when the team is chosen.
        scores.RadioButtonZoekbox3.Checked = True
        scores.ComboBox7.SelectedItem = team
        Assert.Equal(" 8", scores.Teamteamscore.Text)
        Assert.Equal("0", scores.tegenteamscore.Text)
        ' Here the chosen team loses 13 to 15. The entry is accepted without an error list, and
        ' the opponent schema1(2, 2) gets 15 - 13 = 2.
        Voer(scores, deel.schema1(1, 2), "13", "15")
        Assert.Empty(Ui.Berichten.Where(Function(b) b.StartsWith("De volgende fouten")))
        Assert.Equal(" 2", deel.hoofdschema(70, Spelers(deel.schema1(2, 2), 1)(0)))
        ' Unchecking recomputes the stored results, so the losing side now shows -2 instead of 0.
        scores.CheckBox1.Checked = False
        Assert.Equal("-2", deel.hoofdschema(70, Spelers(deel.schema1(1, 2), 1)(0)).Trim())
        menu.Close()
    End Sub

    <Fact>
    Public Sub AZeroResultIsNoOpenMatch()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Nul", {"A:2", "B:2"}, "Tete a Tete", "Team", "", False, "", "lijst A speelt tegen lijst B", 2)
        ' Both players of list A lost round 1 by 0 to 13, typed as Namen en scores wijzigen keeps it.
        For s = 1 To 4
            Dim verloren = deel.hoofdschema(1, s).StartsWith("A")
            deel.hoofdschema(11, s) = If(verloren, "0", "13")
            deel.hoofdschema(12, s) = If(verloren, "13", "0")
        Next
        Dim scores As New Scores
        Ui.Toon(scores)
        ' A 0 counts as an entered score, so ComboBox7 offers no open match, and showing the form
        ' leaves the typed zeros in row 11.
        Assert.Empty(scores.ComboBox7.Items)
        Assert.Equal({"0", "0", "13", "13"}, Enumerable.Range(1, 4).Select(Function(s) deel.hoofdschema(11, s)))
        menu.Close()
    End Sub

    <Fact>
    Public Sub BlokkadeLocksAndUnlocksTheScores()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Slot", {"A:4"}, "Doublette", "Naam", "Willekeurig mixen", False, "Ja", "Alles willekeurig mixen", 3)
        Dim slot As New Blokkade
        Ui.Toon(slot)
        ' The form opens with Blok2 checked, which matches the unlocked state.
        Assert.True(slot.Blok2.Checked)
        slot.Blok1.Checked = True
        ' Answering No to the question leaves the competition unlocked.
        Ui.Antwoord(DialogResult.No)
        Ui.Klik(slot.BevestigInvoer)
        Assert.False(deel.geblokkeerd)
        Ui.Antwoord(DialogResult.Yes)
        Ui.Klik(slot.BevestigInvoer)
        ' Answering Yes locks even with scores missing. The warning is the second-to-last message,
        ' the lock message is the last, and lock.inf holds True.
        Assert.Contains("Niet alle scores zijn ingevuld", Ui.Berichten(Ui.Berichten.Count - 2))
        Assert.Equal("De wedstrijd is geblokkeerd.", Ui.Berichten.Last())
        Assert.Equal("True", File.ReadAllText(deel.evenementenmap & "/lock.inf").Trim())
        Dim scores As New Scores
        Ui.Toon(scores)
        Voer(scores, deel.schema1(1, 1), "13", "2")
        Assert.Contains("6: Het bestand is geblokkeerd", Ui.Berichten.Last())
        ' Blok2 with the confirm button writes False, after which the same entry is stored.
        slot.Blok2.Checked = True
        Ui.Klik(slot.BevestigInvoer)
        Assert.Equal("False", File.ReadAllText(deel.evenementenmap & "/lock.inf").Trim())
        Voer(scores, deel.schema1(1, 1), "13", "2")
        Assert.Equal("13", deel.hoofdschema(11, Spelers(deel.schema1(1, 1), 1)(0)).Trim())
        ' With every round scored it locks without asking.
        For s = 1 To 4
            For r = 2 To 3
                deel.hoofdschema(r * 10 + 1, s) = deel.hoofdschema(12, s)
                deel.hoofdschema(r * 10 + 2, s) = deel.hoofdschema(11, s)
            Next
        Next
        slot.Blok1.Checked = True
        Ui.Klik(slot.BevestigInvoer)
        ' With all rounds scored, the warning must not come before the lock message.
        Assert.DoesNotContain("Niet alle scores zijn ingevuld", Ui.Berichten(Ui.Berichten.Count - 2))
        Assert.Equal("De wedstrijd is geblokkeerd.", Ui.Berichten.Last())
        menu.Close()
    End Sub

    <Fact>
    Public Sub StandingsAreOrderedByWinsThenPoints()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Stand", {"A:4", "B:4"}, "Tete a Tete", "Team", "", False, "", "Alles willekeurig mixen", 2)
        ' Fills the results directly: per player wins (row 63) and points (row 70).
        Dim uitslag = {(" 2", " 10"), (" 1", " 12"), (" 1", " 3"), (" 0", "-5"), (" 2", " 4"), (" 1", "-1"), (" 0", " 2"), (" 0", "-9")}
        ' Slots 1 to 4 are A1 to A4 and 5 to 8 are B1 to B4, as the printout below confirms for A1
        ' with 2 wins and 10 points.
        For s = 1 To 8
            deel.hoofdschema(63, s) = uitslag(s - 1).Item1
            deel.hoofdschema(70, s) = uitslag(s - 1).Item2
        Next
        Dim stand As New ToonDeelnemersScoreLijsten
        Ui.Toon(stand)
        Ui.Klik(stand.Lijst2)
        Assert.Equal({"B1", "B2", "B3", "B4"}, Enumerable.Range(0, 4).Select(Function(i) CStr(stand.DataGridView1.Rows(i).Cells(0).Value)))
        Ui.Klik(stand.Lijsten)
        ' Wins decide first, then points. A1 and B1 both have 2 wins, and 10 beats 4. Among the
        ' 1-win players, A2 (12) comes before A3 (3) and B2 (-1). Among the 0-win players, B3 (2)
        ' comes before A4 (-5) and B4 (-9).
        Assert.Equal({"A1", "B1", "A2", "A3", "B2", "B3", "A4", "B4"}, Enumerable.Range(0, 8).Select(Function(i) CStr(stand.DataGridView1.Rows(i).Cells(0).Value)))
        ' RadioButton1 reverses the order, so list A runs from A4 up to A1.
        stand.RadioButton1.Checked = True
        Ui.Klik(stand.Lijst1)
        Assert.Equal({"A4", "A3", "A2", "A1"}, Enumerable.Range(0, 4).Select(Function(i) CStr(stand.DataGridView1.Rows(i).Cells(0).Value)))
        Assert.Equal(1, Ui.Voorbeeld(stand.Button7, stand.PrintDocumentDeelnemers))
        ' The printout repeats the reversed rows as id, name, wins and points, one per line.
        Assert.Matches("(?m)^A4 +A-naam 4 +0 +-5\s+^A3 +A-naam 3 +1 +3\s+^A2 +A-naam 2 +1 +12\s+^A1 +A-naam 1 +2 +10$", Ui.Afdruk(stand.Button8))
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub
End Class
