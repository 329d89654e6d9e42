''' <summary>
''' Edits teams made by MaakTeamsTests.Maak in the WijzigNamen grid and saves them with Button2. It
''' checks that a changed name keeps its id in the score and team lists after reloading, and that
''' changed scores reach the totals in deel.hoofdschema and the standings. It also checks that a
''' locked event saves nothing and shows a message.
''' </summary>
Public Class WijzigTests
    ''' <summary>
    ''' Returns the first row with any cell whose text equals tekst; First throws when no row has
    ''' it, which fails the test.
    ''' </summary>
    Private Shared Function Rij(ByVal grid As DataGridView, ByVal tekst As String) As DataGridViewRow
        Return grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) CStr(c.Value) = tekst))
    End Function

    <Fact>
    Public Sub ChangedNameShowsInTheListsAfterLoading()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Namen", {"A:6"}, "Doublette", "Naam", "Willekeurig mixen", False, "Ja", "Alles willekeurig mixen", 1)
        Dim wijzig As New WijzigNamen
        Ui.Toon(wijzig)
        Dim id = CStr(wijzig.DataGridView1.Rows(2).Cells(0).Value)
        wijzig.DataGridView1.Rows(2).Cells(1).Value = "Gecorrigeerd"
        Ui.Klik(wijzig.Button2)
        MaakTeamsTests.Laad("Namen")
        Dim stand As New ToonDeelnemersScoreLijsten
        Ui.Toon(stand)
        Ui.Klik(stand.Lijst1)
        ' The reloaded row with the new name still carries the id read before the edit, so only
        ' the name changed.
        Assert.Equal(id, Rij(stand.DataGridView1, "Gecorrigeerd").Cells(0).Value)
        Dim lijsten As New Teamlijsten
        Ui.Toon(lijsten)
        Ui.Klik(lijsten.Lijst1)
        Assert.Equal(id, Rij(lijsten.DataGridViewDeelnemers, "Gecorrigeerd").Cells(0).Value)
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub

    <Fact>
    Public Sub ChangedScoreChangesTotalsAndStandings()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Punten", {"A:4"}, "Tete a Tete", "Team", "", False, "", "Alles willekeurig mixen", 2)
        File.WriteAllText(deel.evenementenmap & "/nulscore.inf", "-1")
        Dim wijzig As New WijzigNamen
        Ui.Toon(wijzig)
        Dim rijen = wijzig.DataGridView1.Rows
        ' Player 4 wins both rounds, player 1 loses round 1 by 8 (counted as 0).
        For Each w In {(3, 2, "13"), (3, 3, "2"), (3, 4, "13"), (3, 5, "10"), (0, 2, "5"), (0, 3, "13")}
            rijen(w.Item1).Cells(w.Item2).Value = w.Item3
        Next
        Ui.Klik(wijzig.Button2)
        ' The expected 14 equals (13-2)+(13-10) from the cells set above; stored values keep a
        ' leading space.
        Assert.Equal({" 2", " 14"}, {deel.hoofdschema(63, 4), deel.hoofdschema(70, 4)})
        Assert.Equal({" 0", " 0", " 0"}, {deel.hoofdschema(63, 1), deel.hoofdschema(64, 1), deel.hoofdschema(70, 1)})
        MaakTeamsTests.Laad("Punten")
        ' The total is still 14 after reloading from the files, so the save reached disk.
        Assert.Equal(" 14", deel.hoofdschema(70, 4))
        Dim stand As New ToonDeelnemersScoreLijsten
        Ui.Toon(stand)
        Ui.Klik(stand.Lijst1)
        Assert.Equal("A4", stand.DataGridView1.Rows(0).Cells(0).Value)
        menu.Close()
    End Sub

    <Fact>
    Public Sub NothingIsSavedWhileLocked()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Dicht", {"A:4"}, "Tete a Tete", "Team", "", False, "", "Alles willekeurig mixen", 1)
        deel.geblokkeerd = True
        Dim wijzig As New WijzigNamen
        Ui.Toon(wijzig)
        wijzig.DataGridView1.Rows(0).Cells(1).Value = "Anders"
        Ui.Klik(wijzig.Button2)
        ' The stored name is unchanged by the edit made in the grid.
        Assert.Equal("A-naam 1", deel.hoofdschema(2, 1))
        Assert.Contains("geblokkeerd", Ui.Berichten.Last())
        ' Ui.Start does not reset geblokkeerd, so without this line later tests would run locked.
        deel.geblokkeerd = False
        menu.Close()
    End Sub
End Class
