''' <summary>
''' Builds competitions through InvoerScherm as a user would, reloads them and checks that teams,
''' matches and hoofdschema agree. Maak fills the lists and choices and presses Button9, and Laad
''' reopens a saved competition by name. Teams reads a round's teams out of team1 to team6, and
''' ControleerSamenhang checks the three stores against each other for every round. The tests read
''' the shared deel fields these screens leave behind, so each check follows the Maak or Laad it is
''' about.
''' </summary>
Public Class MaakTeamsTests
    ''' <summary>Fills the entry screen as a user does and presses "Maak teams automatisch".</summary>
    Public Shared Function Maak(ByVal naam As String, ByVal lijsten As String(), ByVal spel As String, ByVal soort As String, ByVal mixen As String, ByVal elke As Boolean, ByVal afwijk As String, ByVal paring As String, ByVal rondes As Integer, Optional ByVal maximum As Integer = 13) As InvoerScherm
        Dim scherm As New InvoerScherm
        Ui.Toon(scherm)
        ' Only three lists are filled, so lijsten holds at most three entries, each
        ' "letter:count". "A:9" puts A-naam 1 to A-naam 9 in list 1 under title A.
        Dim boxen() As ComboBox = {scherm.DeelnemersLijst1, scherm.Deelnemerslijst2, scherm.Deelnemerslijst3}
        Dim letters() As ComboBox = {scherm.LijstNaam1, scherm.LijstNaam2, scherm.LijstNaam3}
        For l = 0 To lijsten.Length - 1
            Dim delen = lijsten(l).Split(":"c)
            letters(l).SelectedItem = delen(0)
            For i = 1 To CInt(delen(1))
                boxen(l).Items.Add(delen(0) & "-naam " & i)
            Next
        Next
        scherm.TextBox1.Text = naam
        scherm.ComboBoxNaam.SelectedItem = soort
        scherm.ComboBoxSpel.SelectedItem = spel
        ' The mixing choices are set only for "Naam", so a "Team" run leaves those combos as the
        ' screen has them.
        If soort = "Naam" Then
            scherm.ComboBoxMixen.SelectedItem = mixen
            ' EachChoiceMakesItsTeamsAndMatches passes False here and then expects round 2 to have
            ' round 1's teams.
            scherm.ComboBox4.SelectedItem = If(elke, "Elke wedstrijd nieuwe teams maken", "Alleen de eerste keer mixen")
            scherm.ComboboxAfwijk.SelectedItem = afwijk
        End If
        scherm.ComboBox2.SelectedItem = paring
        scherm.TrackBarWedstrijden.Value = rondes
        scherm.NumericUpDown2.Value = maximum
        Ui.Klik(scherm.Button9)
        Return scherm
    End Function

    ''' <summary>Loads a competition through "Laad bestaande wedstrijd".</summary>
    Public Shared Function Laad(ByVal naam As String) As InvoerScherm
        Dim scherm As New InvoerScherm
        Ui.Toon(scherm)
        ' Selecting the name is the only step taken before closing. DoEvents processes the queued
        ' window messages first.
        scherm.ComboBox1.SelectedItem = naam
        Application.DoEvents()
        scherm.Close()
        Return scherm
    End Function

    ''' <summary>The teams of a round: number and members, over team1 to team6.</summary>
    Public Shared Function Teams(ByVal ronde As Integer) As List(Of String())
        Dim uit As New List(Of String())
        Dim alle = {deel.team1, deel.team2, deel.team3, deel.team4, deel.team5, deel.team6}
        Dim aantal = {deel.teamlijst1, deel.teamlijst2, deel.teamlijst3, deel.teamlijst4, deel.teamlijst5, deel.teamlijst6}
        For l = 0 To 5
            For t = 1 To aantal(l)
                ' Each round owns four rows of a team array. For round 2, k = 5 gives rows 5 to 8:
                ' the team number, then up to three members. The fifth entry is the list number 1
                ' to 6 as text.
                Dim k = ronde * 4 - 3
                uit.Add({alle(l)(k, t), alle(l)(k + 1, t), alle(l)(k + 2, t), alle(l)(k + 3, t), CStr(l + 1)})
            Next
        Next
        Return uit
    End Function

    Public Shared Function Leden(ByVal team As String()) As IEnumerable(Of String)
        ' Drops the team number and keeps at most three non-empty ids. The comparison with "" also
        ' drops Nothing, which VB compares as an empty string.
        Return team.Skip(1).Take(3).Where(Function(x) x <> "")
    End Function

    ''' <summary>Each player in exactly one team a round; hoofdschema agrees with the teams and schema1.</summary>
    Public Shared Sub ControleerSamenhang()
        Dim ids = Enumerable.Range(1, deel.spelersteller).Select(Function(s) deel.hoofdschema(1, s)).ToList()
        For r = 1 To CInt(deel.wedstrijden)
            Dim teams = MaakTeamsTests.Teams(r)
            ' Sorting both sides and comparing the sequences fails on a missing player and on a
            ' doubled one alike.
            Assert.Equal(ids.OrderBy(Function(x) x), teams.SelectMany(AddressOf Leden).OrderBy(Function(x) x))
            Assert.Equal(teams.Count, teams.Select(Function(t) t(0)).Distinct().Count())
            Dim wedstrijden = Enumerable.Range(1, deel.rondelijst1).Select(Function(m) {deel.schema1(r * 2 - 1, m), deel.schema1(r * 2, m)}).ToList()
            ' Every team number must appear exactly once among the round's matches. BBBBB marks
            ' the bye and is left out.
            Assert.Equal(teams.Select(Function(t) t(0)).OrderBy(Function(x) x), wedstrijden.SelectMany(Function(w) w).Where(Function(x) x <> "BBBBB").OrderBy(Function(x) x))
            For s = 1 To deel.spelersteller
                Dim eigen = teams.Single(Function(t) Leden(t).Contains(deel.hoofdschema(1, s)))
                ' Rows r * 10 - 7 to r * 10 - 4 hold the team number and members, so rows 3 to 6
                ' for round 1. Appending "" turns Nothing into "" on both sides.
                Assert.Equal(eigen.Take(4).Select(Function(x) x & ""), Enumerable.Range(r * 10 - 7, 4).Select(Function(rij) deel.hoofdschema(rij, s) & ""))
                Dim w = wedstrijden.Single(Function(p) p.Contains(eigen(0)))
                Dim tegen = If(w(0) = eigen(0), w(1), w(0))
                ' Row r * 10 - 3 holds the opponent number, which is row 7 for round 1. It holds
                ' BBBBB for the bye.
                Assert.Equal(tegen, deel.hoofdschema(r * 10 - 3, s))
                Dim tegenteam = teams.SingleOrDefault(Function(t) t(0) = tegen)
                ' Rows r * 10 - 2 to r * 10 hold the opponent's members. The check is skipped when
                ' the opponent is the bye.
                If tegenteam IsNot Nothing Then Assert.Equal(Leden(tegenteam), Enumerable.Range(r * 10 - 2, 3).Select(Function(rij) deel.hoofdschema(rij, s)).Where(Function(x) x <> ""))
                ' Row r * 10 + 1 holds the own points of the round, which are expected to be still
                ' empty.
                Assert.Equal("", deel.hoofdschema(r * 10 + 1, s) & "")
            Next
        Next
    End Sub

    <Fact>
    Public Sub CompetitionIsMadeSavedAndLoadedBack()
        Dim menu = Ui.Start()
        Maak("Voorjaar", {"A:9", "B:7"}, "Triplette", "Naam", "Willekeurig mixen", True, "Ja", "Alles willekeurig mixen", 3)
        Assert.Contains("De wedstrijd is gemaakt en opgeslagen.", Ui.Berichten)
        Dim ronde1 = Teams(1).Select(Function(t) String.Join(",", t)).ToList()
        ' Emptying team1 and spelersteller first means the assertions below can only pass if Laad
        ' refills them.
        Array.Clear(deel.team1, 0, deel.team1.Length)
        deel.spelersteller = 0
        Laad("Voorjaar")
        Assert.Contains("De gekozen wedstrijd is geladen", Ui.Berichten)
        Assert.Equal(16, deel.spelersteller)
        Assert.Equal(3, CInt(deel.wedstrijden))
        Assert.Equal(ronde1, Teams(1).Select(Function(t) String.Join(",", t)).ToList())
        ' Round 3's third member stands in column 24 of team1.inf.
        Assert.Contains(Teams(3), Function(t) t(3) <> "")
        ' 16 players in triplettes are expected as four teams of three and two of two: 12 + 4 =
        ' 16.
        Assert.Equal({3, 3, 3, 3, 2, 2}, Teams(1).Select(Function(t) Leden(t).Count()).OrderByDescending(Function(n) n))
        Assert.Equal(9, deel.namenlijst1score)
        Assert.Equal("B", deel.namenlijst2scoreletter)
        ControleerSamenhang()
        ' Making it again asks first; No keeps the saved competition, Yes replaces it whole.
        File.WriteAllText(deel.evenementenmap & "/nulscore.inf", "-1")
        Ui.Antwoord(DialogResult.No)
        ' After No, the 16 players of the first competition must remain.
        Maak("Voorjaar", {"A:4"}, "Doublette", "Naam", "Willekeurig mixen", True, "Ja", "Alles willekeurig mixen", 1)
        Assert.Equal(16, deel.spelersteller)
        Ui.Antwoord(DialogResult.Yes)
        Maak("Voorjaar", {"A:4"}, "Doublette", "Naam", "Willekeurig mixen", True, "Ja", "Alles willekeurig mixen", 1)
        Assert.Equal(4, deel.spelersteller)
        ' Yes replaces the whole competition, and with it nulscore.inf.
        Assert.False(File.Exists(deel.evenementenmap & "/nulscore.inf"))
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Theory>
    <InlineData("Team", "Tete a Tete", "Niet nodig", "1 lijst speelt onderling tegen elkaar", "A:4,B:5")>
    <InlineData("Naam", "Doublette", "Namen uit 1 lijst mixen", "lijst A speelt tegen lijst B", "A:8,B:8")>
    <InlineData("Naam", "Doublette", "Namen van lijsten samen mixen", "Alles willekeurig mixen", "A:6,B:6")>
    <InlineData("Naam", "Triplette", "Namen uit 1 lijst mixen", "1 lijst speelt onderling tegen elkaar", "A:7,B:6")>
    Public Sub EachChoiceMakesItsTeamsAndMatches(ByVal soort As String, ByVal spel As String, ByVal mixen As String, ByVal paring As String, ByVal lijsten As String)
        Dim menu = Ui.Start()
        Maak("Keuze", lijsten.Split(","c), spel, soort, mixen, False, "Ja", paring, 2)
        Laad("Keuze")
        ControleerSamenhang()
        Dim letter = Function(id As String) id.Substring(0, 1)
        For r = 1 To 2
            Dim teams = MaakTeamsTests.Teams(r)
            Dim lijstVan = Function(nr As String) teams.Single(Function(t) t(0) = nr)(4)
            Dim wedstrijden = Enumerable.Range(1, deel.rondelijst1).Select(Function(m) {deel.schema1(r * 2 - 1, m), deel.schema1(r * 2, m)}).Where(Function(w) w(1) <> "BBBBB").ToList()
            ' Without new teams every round, round 2 has round 1's teams.
            Assert.Equal(MaakTeamsTests.Teams(1).Select(Function(t) String.Join(",", Leden(t))), teams.Select(Function(t) String.Join(",", Leden(t))))
            If mixen = "Namen van lijsten samen mixen" Then
                Assert.All(teams, Sub(t) Assert.Equal("1", t(4)))
                ' With names of both lists mixed together, every team is in team list 1 and pairs
                ' an A with a B.
                Assert.All(teams, Sub(t) Assert.NotEqual(letter(t(1)), letter(t(2))))
            Else
                ' Every team stands in its own list's team list.
                Assert.All(teams, Sub(t) Assert.All(Leden(t), Sub(id) Assert.Equal(If(letter(id) = "A", "1", "2"), t(4))))
            End If
            If soort = "Team" Then Assert.All(teams, Sub(t) Assert.Single(Leden(t)))
            If paring = "1 lijst speelt onderling tegen elkaar" Then
                Assert.All(wedstrijden, Sub(w) Assert.Equal(lijstVan(w(0)), lijstVan(w(1))))
                ' Each list with an odd number of teams has its bye.
                Assert.Equal(teams.GroupBy(Function(t) t(4)).Count(Function(g) g.Count() Mod 2 = 1), deel.rondelijst1 - wedstrijden.Count)
            End If
            If paring = "lijst A speelt tegen lijst B" Then Assert.All(wedstrijden, Sub(w) Assert.NotEqual(lijstVan(w(0)), lijstVan(w(1))))
        Next
        menu.Close()
    End Sub

    <Fact>
    Public Sub TeamWithAByePlaysBBBBB()
        Dim menu = Ui.Start()
        ' Five single-player teams give three courts, one with a bye.
        Maak("Rust", {"A:5"}, "Tete a Tete", "Team", "", False, "", "Alles willekeurig mixen", 1)
        Assert.Equal(3, deel.rondelijst1)
        Dim rust = Enumerable.Range(1, deel.spelersteller).Single(Function(s) deel.hoofdschema(7, s) = "BBBBB")
        ' Row 8 is the bye's first opponent member in round 1, and it must be empty.
        Assert.Equal("", deel.hoofdschema(8, rust) & "")
        ControleerSamenhang()
        menu.Close()
    End Sub

    <Fact>
    Public Sub InputMistakesAreListedAndNothingIsMade()
        Dim menu = Ui.Start()
        ' Three mistakes at once are expected in one message: an empty name, seven players that do
        ' not fill triplettes with "Nee", and one list for an A-against-B pairing.
        Dim scherm = Maak("", {"A:7"}, "Triplette", "Naam", "Willekeurig mixen", True, "Nee", "lijst A speelt tegen lijst B", 1)
        Dim bericht = Ui.Berichten.Single()
        Assert.Contains("geen naam voor het evenement", bericht)
        Assert.Contains("niet op in volle teams", bericht)
        Assert.Contains("maar 1 teamlijst", bericht)
        scherm.Deelnemerslijst2.Items.Add("zonder letter")
        scherm.DeelnemersLijst1.Items.Clear()
        scherm.TextBox1.Text = "Leeg"
        Ui.Klik(scherm.Button9)
        Assert.Contains("Lijst 2 heeft namen maar geen letter", Ui.Berichten.Last())
        ' No event folder is written and invoer stays False, so neither run made anything.
        Assert.Empty(Directory.GetDirectories(deel.evenementenpad))
        Assert.False(deel.invoer)
        menu.Close()
    End Sub
End Class
