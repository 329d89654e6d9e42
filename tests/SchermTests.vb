''' <summary>
''' Exercises the display and entry forms against a competition built by MaakTeamsTests.Maak,
''' comparing what each grid, list box and printout shows with the shared arrays deel.hoofdschema
''' and deel.schema1. Two helpers turn that data into comparable lists. Kolom reads one grid column
''' without blanks. Ids reads row 1 of hoofdschema for every player, optionally filtered by the list
''' letter. Each test opens the menu with Ui.Start, builds or loads its data, shows one form, clicks
''' its buttons and closes the menu; most also assert that Ui.Fouten stayed empty. Print checks use
''' Ui.Voorbeeld for the page count and Ui.Afdruk for the printed text.
''' </summary>
Public Class SchermTests
    Private Shared Function Kolom(ByVal grid As DataGridView, ByVal k As Integer) As List(Of String)
        ' Rows are read in grid order. A cell holding Nothing gives Nothing from CStr, which VB
        ' compares equal to an empty string, so it is dropped along with the blank cells.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(k).Value)).Where(Function(v) v <> "").ToList()
    End Function

    Private Shared Function Ids(ByVal letter As String) As List(Of String)
        ' Walks player slots 1 to deel.spelersteller in order and takes row 1 of hoofdschema for
        ' each. An empty letter keeps every slot, so Ids("") lists all players while Ids("A")
        ' keeps only the ids starting with A.
        Return Enumerable.Range(1, deel.spelersteller).Select(Function(s) deel.hoofdschema(1, s)).Where(Function(id) letter = "" OrElse id.StartsWith(letter)).ToList()
    End Function

    <Fact>
    Public Sub NamesGoFromAListFileIntoTheActiveListAndBack()
        Dim menu = Ui.Start()
        ' The list file is written straight into the data folder, so the entry screen's combo box
        ' must offer it as soon as the screen is shown.
        File.WriteAllLines(deel.datapad & "/club.lst", {"Jan", "Piet", "Kees"})
        Dim scherm As New InvoerScherm
        Ui.Toon(scherm)
        scherm.ComboBoxLijst.SelectedItem = "club.lst"
        Ui.Klik(scherm.Button10)
        Ui.Klik(scherm.TussenbuttonAdd)
        scherm.RadioButton2.Checked = True
        Ui.Klik(scherm.Button7)
        ' The three names pass from the file into Tussenlijst and, with RadioButton2 chosen, into
        ' the second participant list. The input order Jan, Piet, Kees arrives as Jan, Kees, Piet,
        ' so that list sorts its names, and namenlijst2 counts them.
        Assert.Equal({"Jan", "Kees", "Piet"}, scherm.Deelnemerslijst2.Items.Cast(Of String))
        Assert.Equal(3, deel.namenlijst2)
        ' A filled list is overwritten only after Yes.
        scherm.Tussenlijst.Text = "Klaas" & vbCrLf
        Ui.Antwoord(DialogResult.No)
        Ui.Klik(scherm.Button7)
        Assert.Equal(3, scherm.Deelnemerslijst2.Items.Count)
        Ui.Antwoord(DialogResult.Yes)
        Ui.Klik(scherm.Button7)
        Assert.Equal({"Klaas"}, scherm.Deelnemerslijst2.Items.Cast(Of String))
        ' Back into the input box, after Yes to emptying it.
        Ui.Antwoord(DialogResult.Yes)
        ' The Yes set just above answers the question Button13 asks before moving the list back
        ' into Tussenlijst and resetting namenlijst2 to zero.
        Ui.Klik(scherm.Button13)
        Assert.Equal("Klaas" & vbCrLf, scherm.Tussenlijst.Text)
        Assert.Equal(0, deel.namenlijst2)
        scherm.RadioButton1.Checked = True
        Ui.Klik(scherm.Button7)
        Ui.Klik(scherm.Button1)
        Assert.Equal(0, scherm.DeelnemersLijst1.Items.Count)
        Assert.Equal(Drawing.Color.SandyBrown, scherm.DeelnemersLijst1.BackColor)
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Fact>
    Public Sub PlaceholdersLettersAndTeteATete()
        Dim menu = Ui.Start()
        Dim scherm As New InvoerScherm
        Ui.Toon(scherm)
        scherm.NumericUpDown1.Value = 3
        ' Three placeholder names come from the counter, and Lines ends with an empty entry
        ' because the text ends with a line break.
        Assert.Equal({"sp- 1", "sp- 2", "sp- 3", ""}, scherm.Tussenlijst.Lines)
        scherm.LijstNaam1.SelectedItem = "A"
        scherm.LijstNaam2.SelectedItem = "B"
        ' Choosing a letter in one list box removes it from the other, so the two boxes can never
        ' name the same list.
        Assert.DoesNotContain("A", scherm.LijstNaam2.Items.Cast(Of String))
        Assert.DoesNotContain("B", scherm.LijstNaam1.Items.Cast(Of String))
        scherm.LijstNaam1.SelectedItem = "C"
        Assert.Equal({"C", "B"}, {scherm.LijstNaam1.Text, scherm.LijstNaam2.Text})
        ' Switching LijstNaam1 from A to C keeps B in the second box and gives A back to it.
        Assert.Contains("A", scherm.LijstNaam2.Items.Cast(Of String))
        scherm.ComboBoxNaam.SelectedItem = "Naam"
        scherm.ComboBoxSpel.SelectedItem = "Tete a Tete"
        ' Tete a Tete forces the name box to Team, sets mixing to not needed and disables
        ' ComboBox4. Single also proves exactly one message explains the change.
        Assert.Equal("Team", scherm.ComboBoxNaam.Text)
        Assert.Equal("Niet nodig", scherm.ComboBoxMixen.Text)
        Assert.False(scherm.ComboBox4.Enabled)
        Assert.Contains("Daarom ingesteld op TEAM", Ui.Berichten.Single())
        menu.Close()
    End Sub

    <Fact>
    Public Sub PreferenceFileIsSavedReadBackAndLoaded()
        Dim menu = Ui.Start()
        Dim wijzig As New Wijzigknoppen
        Ui.Toon(wijzig)
        wijzig.TextBox1.Text = "Clubavond"
        wijzig.ComboBoxNaam.SelectedItem = "Naam"
        wijzig.ComboBoxSpel.SelectedItem = "Doublette"
        wijzig.ComboBoxMixen.SelectedItem = "Namen uit 1 lijst mixen"
        wijzig.ComboBox4.SelectedItem = "Elke wedstrijd nieuwe teams maken"
        wijzig.TrackBarWedstrijden.Value = 5
        wijzig.AantalWedstrijden.Text = "5"
        wijzig.ComboboxAfwijk.SelectedItem = "Nee"
        wijzig.ComboBox2.SelectedItem = "lijst A speelt tegen lijst B"
        wijzig.TextBox3.Text = "avond"
        Ui.Klik(wijzig.Button2)
        ' Saving writes avond.hfd in the data folder. The form is then shown again, and choosing
        ' the file in ComboBox1 must refill the fields from it.
        Assert.True(File.Exists(deel.datapad & "/avond.hfd"))
        Ui.Klik(wijzig.Button1)
        Ui.Toon(wijzig)
        wijzig.ComboBox1.SelectedItem = "avond.hfd"
        Assert.Equal({"Clubavond", "Doublette", "5"}, {wijzig.TextBox1.Text, wijzig.ComboBoxSpel.Text, wijzig.AantalWedstrijden.Text})
        ' The name typed again without ".hfd" asks first; No keeps the saved file.
        wijzig.TextBox1.Text = "Anders"
        wijzig.TextBox3.Text = "avond"
        Ui.Antwoord(DialogResult.No)
        Ui.Klik(wijzig.Button2)
        ' The message shows the replace question was asked. Because the answer is No, the file
        ' still holds Clubavond, which the entry screen check below relies on.
        Assert.Equal("Wilt u de bestaande voorkeursinfo vervangen?", Ui.Berichten.Last())
        Dim scherm As New InvoerScherm
        Ui.Toon(scherm)
        scherm.ComboBox3.SelectedItem = "avond.hfd"
        ' Loading the same file on the entry screen must fill all seven fields and set
        ' deel.wedstrijden to the five rounds saved from the track bar.
        Assert.Equal({"Clubavond", "Naam", "Doublette", "Namen uit 1 lijst mixen", "Elke wedstrijd nieuwe teams maken", "Nee", "lijst A speelt tegen lijst B"},
                     {scherm.TextBox1.Text, scherm.ComboBoxNaam.Text, scherm.ComboBoxSpel.Text, scherm.ComboBoxMixen.Text, scherm.ComboBox4.Text, scherm.ComboboxAfwijk.Text, scherm.ComboBox2.Text})
        Assert.Equal(5, CInt(deel.wedstrijden))
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Fact>
    Public Sub CompetitionWithMissingFilesIsNotLoaded()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Half", {"A:4"}, "Doublette", "Naam", "Willekeurig mixen", False, "Ja", "Alles willekeurig mixen", 1)
        File.Delete(deel.evenementenmap & "/schema.inf")
        File.Delete(deel.evenementenmap & "/team3.inf")
        ' spelersteller is set to zero before loading, so the assert at the end shows the failed
        ' load left the player count untouched.
        deel.spelersteller = 0
        MaakTeamsTests.Laad("Half")
        ' One message must name both missing files and end with the load failure.
        Assert.Contains("team3.inf ontbreek.", Ui.Berichten.Last())
        Assert.Contains("schema.inf ontbreek.", Ui.Berichten.Last())
        Assert.EndsWith("Kon de gewenste wedstrijd niet laden.", Ui.Berichten.Last())
        Assert.Equal(0, deel.spelersteller)
        menu.Close()
    End Sub

    <Fact>
    Public Sub TeamlijstenShowEachListAndAll()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Lijsten", {"A:5", "B:4"}, "Doublette", "Naam", "Namen uit 1 lijst mixen", False, "Ja", "Alles willekeurig mixen", 3)
        Dim scherm As New Teamlijsten
        Ui.Toon(scherm)
        ' Lists A and B hold 5 and 4 players. Lijst1 and Button1 show the A and B ids in slot
        ' order, and Button6 shows all nine.
        Assert.False(scherm.Button2.Enabled)
        Ui.Klik(scherm.Lijst1)
        Assert.Equal(Ids("A"), Kolom(scherm.DataGridViewDeelnemers, 0))
        Ui.Klik(scherm.Button1)
        Assert.Equal(Ids("B"), Kolom(scherm.DataGridViewDeelnemers, 0))
        Ui.Klik(scherm.Button6)
        Assert.Equal(Ids(""), Kolom(scherm.DataGridViewDeelnemers, 0))
        Assert.Equal(1, Ui.Voorbeeld(scherm.Button7, scherm.PrintDocument1))
        Dim tekst = Ui.Afdruk(scherm.Button8)
        ' The multiline regex anchors each of the nine printed lines to a player's row-1 id, one
        ' or more spaces and its row-2 value.
        Assert.All(Enumerable.Range(1, 9), Sub(s) Assert.Matches("(?m)^" & deel.hoofdschema(1, s) & " +" & deel.hoofdschema(2, s) & "$", tekst))
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Fact>
    Public Sub ToonTeamShowsEachListAndAll()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Teams", {"A:5", "B:4"}, "Doublette", "Naam", "Namen uit 1 lijst mixen", True, "Ja", "Alles willekeurig mixen", 6)
        Dim scherm As New ToonTeam
        Ui.Toon(scherm)
        Ui.Klik(scherm.Lijst2)
        ' List B has 4 players, and doublettes pair them, so it yields two team rows.
        Assert.Equal(2, Kolom(scherm.DataGridViewTeams, 0).Count)
        Ui.Klik(scherm.Alle)
        Dim rijen = scherm.DataGridViewTeams.Rows
        Dim teams = MaakTeamsTests.Teams(6)
        ' The team grid rows must follow the order of MaakTeamsTests.Teams(1): column 0 holds that
        ' team's id and columns 16 to 18 hold the round-6 members. The & "" on both sides makes a
        ' missing member and an empty cell compare equal.
        For t = 0 To teams.Count - 1
            Assert.Equal(MaakTeamsTests.Teams(1)(t)(0), rijen(t).Cells(0).Value)
            Assert.Equal(teams(t).Skip(1).Take(3).Select(Function(x) x & ""), Enumerable.Range(16, 3).Select(Function(c) CStr(rijen(t).Cells(c).Value) & ""))
        Next
        Assert.True(Ui.Voorbeeld(scherm.Button7, scherm.PrintDocument) >= 1)
        Dim tekst = Ui.Afdruk(scherm.Button8)
        ' Every round-1 team must print as its id followed by its members, separated by runs of
        ' spaces and followed by a space.
        Assert.All(MaakTeamsTests.Teams(1), Sub(t) Assert.Matches("(?m)^" & t(0) & " +" & String.Join(" +", MaakTeamsTests.Leden(t)) & " ", tekst))
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Fact>
    Public Sub SpeelschemaShowsItsOverviewsAndRounds()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Schema", {"A:10"}, "Doublette", "Naam", "Willekeurig mixen", True, "Ja", "Alles willekeurig mixen", 4)
        Dim scherm As New Speelschema
        Ui.Toon(scherm)
        Ui.Klik(scherm.Button1)
        ' Each button switches the grid to another overview, and each assert ties one cell of that
        ' overview to schema1 or hoofdschema.
        Assert.Equal(deel.schema1(7, 2), scherm.DataGridViewSchema.Rows(1).Cells(10).Value)
        Ui.Klik(scherm.Button2)
        Dim team = MaakTeamsTests.Teams(4).Single(Function(t) t(0) = deel.schema1(7, 1))
        Assert.Equal(team(1) & "  " & team(2) & "  " & team(3), scherm.DataGridViewSchema.Rows(0).Cells(10).Value)
        Ui.Klik(scherm.Button3)
        ' Button3 orders by name: the first row must be the smallest "name (id)" string over all
        ' ten players.
        Dim eerste = Enumerable.Range(1, 10).Select(Function(s) deel.hoofdschema(2, s) & " (" & deel.hoofdschema(1, s) & ")").Min()
        Assert.Equal(eerste, scherm.DataGridViewSchema.Rows(0).Cells(0).Value)
        Ui.Klik(scherm.Button4)
        Assert.StartsWith("A1 (", CStr(scherm.DataGridViewSchema.Rows(0).Cells(0).Value))
        Dim s1 = Enumerable.Range(1, 10).Single(Function(s) deel.hoofdschema(1, s) = "A1")
        ' Button4 orders by id, so A1 comes first, and its column 4 joins hoofdschema rows 14 to
        ' 16 for that player with single spaces.
        Assert.Equal(deel.hoofdschema(14, s1) & " " & deel.hoofdschema(15, s1) & " " & deel.hoofdschema(16, s1), scherm.DataGridViewSchema.Rows(0).Cells(4).Value)
        scherm.NumericUpDown1.Value = 3
        scherm.CheckBaan.Checked = True
        ' With round 3 and CheckBaan on, the first column numbers the rows, and column 1 starts
        ' with the first member of team schema1(5, 1), written as its id, a dash and its row-2
        ' value.
        Assert.Equal(" 1", scherm.DataGridViewSchema.Rows(0).Cells(0).Value)
        Dim lid = MaakTeamsTests.Teams(3).Single(Function(t) t(0) = deel.schema1(5, 1))(1)
        Assert.StartsWith(lid & "-" & deel.hoofdschema(2, Enumerable.Range(1, 10).Single(Function(s) deel.hoofdschema(1, s) = lid)), CStr(scherm.DataGridViewSchema.Rows(0).Cells(1).Value))
        ' The team with a bye plays BBBBB, not its own members.
        Dim rust = Enumerable.Range(1, deel.rondelijst1).Single(Function(m) deel.schema1(6, m) = "BBBBB")
        ' Matches are counted from 1 and grid rows from 0, hence row rust - 1.
        Assert.StartsWith("BBBBB", CStr(scherm.DataGridViewSchema.Rows(rust - 1).Cells(2).Value))
        scherm.CheckBaan.Checked = False
        ' Turning CheckBaan off blanks the first column again.
        Assert.Equal("", scherm.DataGridViewSchema.Rows(0).Cells(0).Value)
        Assert.Equal(1, Ui.Voorbeeld(scherm.Button7, scherm.PrintDocumentSchema))
        Dim tekst = Ui.Afdruk(scherm.Button8)
        For Each rij As DataGridViewRow In scherm.DataGridViewSchema.Rows
            ' Every name in columns 1 and 2 of every row, split on line breaks, must appear
            ' somewhere in the printed text, which covers all rows without fixing the print
            ' layout.
            Assert.All((CStr(rij.Cells(1).Value) & vbCrLf & CStr(rij.Cells(2).Value)).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries), Sub(naam) Assert.Contains(naam, tekst))
        Next
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Fact>
    Public Sub ControleschemaShowsHoofdschema()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Controle", {"A:6"}, "Triplette", "Naam", "Willekeurig mixen", False, "Ja", "Alles willekeurig mixen", 2)
        Dim scherm As New Controleschema
        Ui.Toon(scherm)
        For s = 1 To 6
            For rij = 1 To 70
                ' The grid mirrors hoofdschema shifted by one: player s is grid row s - 1 and
                ' schema row r is cell r - 1, across 70 rows for each of the 6 players.
                Assert.Equal(deel.hoofdschema(rij, s), scherm.DataGridViewtotaal.Rows(s - 1).Cells(rij - 1).Value)
            Next
        Next
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Fact>
    Public Sub VerlotingDrawsDistinctWinners()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Loting", {"A:40"}, "Doublette", "Naam", "Willekeurig mixen", False, "Ja", "Alles willekeurig mixen", 1)
        Dim scherm As New Verloting
        Ui.Toon(scherm)
        scherm.NumericUpDown1.Value = 40
        Ui.Klik(scherm.Button8)
        Dim winnaars = scherm.Winnerlijst.Lines.Where(Function(l) l <> "").ToList()
        ' Forty winners drawn from forty players must give forty different lines, and each must
        ' match the name-and-id pattern.
        Assert.Equal(40, winnaars.Distinct().Count())
        Assert.All(winnaars, Sub(w) Assert.Matches("^A-naam \d+ \(A\d+\)$", w))
        ' The second page goes on after the winners of the first.
        Assert.Equal(2, Ui.Voorbeeld(scherm.Button7, scherm.PrintDocumentwinnaar))
        Dim tekst = Ui.Afdruk(scherm.Button1)
        ' Button1 prints both pages, and every winner must appear in that text.
        Assert.All(winnaars, Sub(w) Assert.Contains(w, tekst))
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Fact>
    Public Sub HelpAndWhatnewShowTheirText()
        Dim menu = Ui.Start()
        Dim help As New HelpForm
        Ui.Toon(help)
        Assert.Contains("Maak teams automatisch", help.RichTextBox1.Text)
        ' The help text must reach the box as plain text, with no raw rich-text control word left
        ' in it.
        Assert.DoesNotContain("\rtf", help.RichTextBox1.Text)
        Dim nieuw As New Whatnew
        Ui.Toon(nieuw)
        ' The Whatnew box must contain the literal string checked here.
        Assert.Contains("2.4.1UH", nieuw.TextBox1.Text)
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub
End Class
