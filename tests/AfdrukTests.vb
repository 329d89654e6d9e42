''' <summary>
''' Drives the match-card and registration-sheet forms through the Ui helpers and checks their grids
''' and printed text. The card test builds a competition with MaakTeamsTests.Maak, selects round 2,
''' compares each row with schema1 and hoofdschema, then previews and prints. The sheet test writes
''' a list file into datapad, fills the sheet from it and checks the numbering and the printout.
''' </summary>
Public Class AfdrukTests
    <Fact>
    Public Sub CardsOfARoundAreOnePerMatchWithTeamsAndNames()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Kaart", {"A:10"}, "Doublette", "Naam", "Willekeurig mixen", True, "Ja", "Alles willekeurig mixen", 2)
        Dim kaartjes As New Kaartjes
        Ui.Toon(kaartjes)
        kaartjes.NumericUpDown1.Value = 2
        Dim rijen = kaartjes.DataGridView1.Rows
        ' Ten names in doublettes make five teams, so round 2 has three courts, one of them a bye.
        Assert.Equal(3, rijen.Count)
        For m = 1 To 3
            ' Row 3 of schema1 is round 2's team column (ronde * 2 - 1) and row 4 its opponent
            ' column. SingleOrDefault gives Nothing for BBBBB.
            Dim team = MaakTeamsTests.Teams(2).SingleOrDefault(Function(t) t(0) = deel.schema1(4, m))
            Assert.Equal(deel.schema1(3, m), rijen(m - 1).Cells(1).Value)
            If team Is Nothing Then
                ' The team with a bye stands alone.
                Assert.Null(rijen(m - 1).Cells(4).Value)
            Else
                Dim s = Enumerable.Range(1, deel.spelersteller).First(Function(k) deel.hoofdschema(1, k) = team(1))
                Assert.StartsWith(team(1) & " - " & deel.hoofdschema(2, s), CStr(rijen(m - 1).Cells(5).Value))
            End If
        Next
        Assert.Equal(1, Ui.Voorbeeld(kaartjes.Button7, kaartjes.PrintDocument1))
        ' Printed, each card holds its teams' members.
        Dim tekst = Ui.Afdruk(kaartjes.Button8)
        For Each rij As DataGridViewRow In rijen
            Assert.All((CStr(rij.Cells(2).Value) & vbCrLf & CStr(rij.Cells(5).Value)).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries), Sub(lid) Assert.Contains(lid, tekst))
        Next
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Fact>
    Public Sub RegistrationSheetFillsFromAListAndNumbersItsLines()
        Dim menu = Ui.Start()
        File.WriteAllLines(deel.datapad & "/club.lst", {"Jan", "Piet", "", "Kees"})
        Dim lijst As New Inschrijflijsten
        Ui.Toon(lijst)
        lijst.ComboBoxLijst.SelectedItem = "club.lst"
        lijst.NumericUpDown1.Value = 40
        Ui.Klik(lijst.Button1)
        Dim rijen = lijst.DataGridView1.Rows
        Assert.Equal(40, rijen.Count)
        ' The empty line of club.lst is expected to be dropped, so Kees is third and the fourth
        ' row is empty.
        Assert.Equal({"Jan", "Piet", "Kees", ""}, Enumerable.Range(0, 4).Select(Function(i) CStr(rijen(i).Cells(1).Value)))
        Assert.Equal(40, rijen(39).Cells(0).Value)
        Assert.Equal(2, Ui.Voorbeeld(lijst.Button7, lijst.PrintDocument1))
        Dim tekst = Ui.Afdruk(lijst.Button8)
        Assert.Matches("(?m)^1 +Jan\s+^2 +Piet\s+^3 +Kees\s+^4$", tekst)
        Assert.Matches("(?m)^40$", tekst)
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub
End Class
