''' <summary>
''' Edits team members by hand on the Handmatig form and checks what is kept. One test swaps the
''' players of the first two rows of round 2, saves, reloads and expects the swap both in ToonTeam
''' and in hoofdschema. The other copies one row's player into another and expects both refusal
''' messages and an unchanged team1.
''' </summary>
Public Class HandmatigTests
    <Fact>
    Public Sub SwappedPlayersShowInTeamsAndHoofdschema()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Hand", {"A:8"}, "Doublette", "Naam", "Willekeurig mixen", True, "Ja", "Alles willekeurig mixen", 2)
        Dim hand As New Handmatig
        Ui.Toon(hand)
        hand.NumericUpDown1.Value = 2
        Dim rijen = hand.DataGridView1.Rows
        Dim a = CStr(rijen(0).Cells(2).Value), b = CStr(rijen(1).Cells(2).Value)
        rijen(0).Cells(2).Value = b
        rijen(1).Cells(2).Value = a
        Ui.Klik(hand.Button2)
        MaakTeamsTests.Laad("Hand")
        Dim toon As New ToonTeam
        Ui.Toon(toon)
        Ui.Klik(toon.Lijst1)
        Assert.Equal(b, toon.DataGridViewTeams.Rows(0).Cells(4).Value)
        Assert.Equal(a, toon.DataGridViewTeams.Rows(1).Cells(4).Value)
        Dim kolom = Function(id As String) Enumerable.Range(1, deel.spelersteller).Single(Function(s) deel.hoofdschema(1, s) = id)
        ' Round 2's own team number sits in hoofdschema row 13 (ronde * 10 - 7) and in team1 row 5
        ' (ronde * 4 - 3), so each swapped player must carry the other's team.
        Assert.Equal(deel.team1(5, 1), deel.hoofdschema(13, kolom(b)))
        Assert.Equal(deel.team1(5, 2), deel.hoofdschema(13, kolom(a)))
        MaakTeamsTests.ControleerSamenhang()
        menu.Close()
    End Sub

    <Fact>
    Public Sub AnIdUsedTwiceIsRefused()
        Dim menu = Ui.Start()
        MaakTeamsTests.Maak("Dubbel", {"A:4"}, "Doublette", "Naam", "Willekeurig mixen", False, "Ja", "Alles willekeurig mixen", 1)
        Dim hand As New Handmatig
        Ui.Toon(hand)
        Dim voor = deel.team1(2, 1)
        hand.DataGridView1.Rows(0).Cells(2).Value = hand.DataGridView1.Rows(1).Cells(2).Value
        Ui.Klik(hand.Button2)
        Assert.Contains("staat in meer dan een team", Ui.Berichten.Last())
        Assert.Contains("staat in geen team", Ui.Berichten.Last())
        Assert.Equal(voor, deel.team1(2, 1))
        menu.Close()
    End Sub
End Class
