Option Compare Text
Imports System.IO

Partial Public Class InvoerScherm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maak teams automatisch: checks the screen, fills deel from it, draws the teams of every
    ''' round into team1 to team6, pairs them into schema1, fills hoofdschema and saves the
    ''' competition in evenementenpad/naam, in the files and order the loader reads.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Index l in this array and in letters refers to the same list, so list 1 pairs with
        ' LijstNaam1, and so on up to list 6.
        Dim lijsten() As ComboBox = {DeelnemersLijst1, Deelnemerslijst2, Deelnemerslijst3, Deelnemerslijst4, Deelnemerslijst5, Deelnemerslijst6}
        Dim letters() As ComboBox = {LijstNaam1, LijstNaam2, LijstNaam3, LijstNaam4, LijstNaam5, LijstNaam6}
        Dim grootte As Integer = 0
        ' Any other game text leaves grootte at 0, and every divisibility check below then passes
        ' because each one requires grootte > 0.
        Select Case ComboBoxSpel.Text
            Case "Tete a Tete" : grootte = 1
            Case "Doublette" : grootte = 2
            Case "Triplette" : grootte = 3
        End Select
        ' With Option Compare Text this match ignores case, as do all the string tests in this
        ' file.
        Dim teammodus As Boolean = (ComboBoxNaam.Text = "Team")
        ' Each list keeps its own teams in Team mode and when names are mixed within one list;
        ' otherwise all teams stand in team list 1.
        Dim perlijst As Boolean = teammodus Or ComboBoxMixen.Text = "Namen uit 1 lijst mixen"

        '........................CONTROLEER DE INVOER...................................
        Dim fout As String = Nothing
        ' gevuld counts the lists that hold names and totaal counts the names in all of them. The
        ' checks after the loop rely on both.
        Dim gevuld As Integer = 0
        Dim totaal As Integer = 0
        If TextBox1.Text = "" Then fout &= "Er is geen naam voor het evenement ingevuld." & vbCrLf
        For l As Integer = 0 To 5
            If lijsten(l).Items.Count > 0 Then
                gevuld += 1
                totaal += lijsten(l).Items.Count
                If letters(l).Text = "" Then fout &= "Lijst " & (l + 1) & " heeft namen maar geen letter." & vbCrLf
                ' Per list, 7 names in Doublette give 7 Mod 2 = 1, so the list is refused when
                ' uneven teams are not allowed. In Team mode each name is already a team, so the
                ' check is skipped.
                If perlijst And Not teammodus And ComboboxAfwijk.Text = "Nee" And grootte > 0 AndAlso lijsten(l).Items.Count Mod grootte <> 0 Then
                    fout &= "De namen van lijst " & (l + 1) & " gaan niet op in volle teams." & vbCrLf
                End If
            End If
        Next
        If totaal = 0 Then fout &= "Er zijn geen namen ingevoerd." & vbCrLf
        ' In Team mode the mixing, team-renewal and uneven-team choices are not required, because
        ' those branches ignore them.
        If ComboBoxNaam.Text = "" Or ComboBoxSpel.Text = "" Or ComboBox2.Text = "" Or (Not teammodus And (ComboBoxMixen.Text = "" Or ComboBox4.Text = "" Or ComboboxAfwijk.Text = "")) Then
            fout &= "Niet alle keuzes voor de wedstrijd zijn ingevuld." & vbCrLf
        End If
        ' When all names go into team list 1, only the grand total has to divide, e.g. 3 + 4 names
        ' in Doublette is refused.
        If Not perlijst And ComboboxAfwijk.Text = "Nee" And grootte > 0 AndAlso totaal Mod grootte <> 0 Then
            fout &= "De namen gaan niet op in volle teams en afwijkende teams zijn niet toegestaan." & vbCrLf
        End If
        ' A versus B pairs list 1 with 2, 3 with 4 and 5 with 6, so it needs separate team lists
        ' and at least two filled lists.
        If ComboBox2.Text = "lijst A speelt tegen lijst B" And (Not perlijst Or gevuld < 2) Then
            fout &= "Lijst A tegen lijst B kan niet met maar 1 teamlijst." & vbCrLf
        End If
        ' fout starts as Nothing, and VB compares Nothing equal to "", so the message appears only
        ' when a check has added text.
        If fout <> "" Then
            MsgBox(fout & vbCrLf & "Er is geen wedstrijd gemaakt.")
            Exit Sub
        End If
        ' Answering No leaves the existing folder as it is. Answering Yes deletes the folder with
        ' all its contents, so no files from the old competition stay behind.
        If My.Computer.FileSystem.DirectoryExists(evenementenpad & "/" & TextBox1.Text) Then
            If MsgBox("Deze wedstrijd bestaat al. Wilt u hem overschrijven?", MsgBoxStyle.YesNo, "Waarschuwing") <> vbYes Then Exit Sub
            My.Computer.FileSystem.DeleteDirectory(evenementenpad & "/" & TextBox1.Text, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If

        '........................DEEL VULLEN...................................
        ' Scores.zoekteams ReDims teamlijst; the loader and the files need it at full size.
        ReDim teamlijst(600, 7)
        Wisarray()
        SchuifLijstenOp()
        Kleurlijst()
        evenement = TextBox1.Text
        team = ComboBoxNaam.Text
        wedstrijden = TrackBarWedstrijden.Value
        maxscore = NumericUpDown2.Value
        geblokkeerd = False
        ' The array holds the shared arrays themselves, so writing spelers(l)(1, i) fills spelers1
        ' to spelers6 directly.
        Dim spelers As String()(,) = {spelers1, spelers2, spelers3, spelers4, spelers5, spelers6}
        For l As Integer = 0 To 5
            For i As Integer = 1 To lijsten(l).Items.Count
                ' Row 1 gets an id made of the list letter and the position, e.g. letter C and the
                ' third name give C3. Row 2 gets the name.
                spelers(l)(1, i) = letters(l).Text & i
                spelers(l)(2, i) = lijsten(l).Items(i - 1).ToString
            Next
            spelersteller += lijsten(l).Items.Count
        Next
        namenlijst1scoreletter = LijstNaam1.Text
        namenlijst2scoreletter = LijstNaam2.Text
        namenlijst3scoreletter = LijstNaam3.Text
        namenlijst4scoreletter = LijstNaam4.Text
        namenlijst5scoreletter = LijstNaam5.Text
        namenlijst6scoreletter = LijstNaam6.Text
        ' Random mixing merges every list into spelers1 and shuffles it, so only list 1 is drawn
        ' from below.
        If Not teammodus And ComboBoxMixen.Text = "Willekeurig mixen" Then Zetin1lijst()

        '........................TEAMS EN SCHEMA PER RONDE...................................
        statusscherm.Text = "Teams en speelschema maken."
        ' Seeds Rnd, which Schud uses for every shuffle below.
        Randomize()
        Dim teams As String()(,) = {team1, team2, team3, team4, team5, team6}
        Dim aantal(5) As Integer
        Dim getrokken(5) As List(Of String())
        ' Teams are drawn in round 1, and again in later rounds only with the new-teams option.
        ' Otherwise getrokken and aantal from round 1 are reused.
        For ronde As Integer = 1 To wedstrijden
            If ronde = 1 Or ComboBox4.Text = "Elke wedstrijd nieuwe teams maken" Then
                For l As Integer = 0 To 5
                    Dim volgorde As New List(Of String)
                    If teammodus Or perlijst Then
                        ' Team mode keeps the entries in input order, one team each. Otherwise the
                        ' list's own ids are shuffled.
                        volgorde = Idlijst(spelers(l))
                        If Not teammodus Then volgorde = Schud(volgorde)
                    ElseIf l = 0 And ComboBoxMixen.Text = "Namen van lijsten samen mixen" Then
                        ' Member 1 from one list, member 2 from the next, and so on.
                        Dim bronnen As New List(Of List(Of String))
                        ' The lists are shuffled apart and then interleaved, e.g. a1 b1 a2 b2 a3.
                        ' With Groottes(5, 2) = [2, 3] this gives the teams a1 b1 and a2 b2 a3.
                        ' Lists 2 to 6 get no volgorde and so no teams.
                        For Each s In spelers
                            bronnen.Add(Schud(Idlijst(s)))
                        Next
                        For i As Integer = 0 To 599
                            For Each bron In bronnen
                                If i < bron.Count Then volgorde.Add(bron(i))
                            Next
                        Next
                    ElseIf l = 0 Then
                        ' Random mixing draws everyone from spelers1, which Zetin1lijst has
                        ' filled.
                        volgorde = Schud(Idlijst(spelers1))
                    End If
                    getrokken(l) = New List(Of String())
                    Dim plek As Integer = 0
                    ' Cuts volgorde into consecutive runs of the sizes Groottes returns. Team mode
                    ' uses size 1, so each entry is one team.
                    For Each g In Groottes(volgorde.Count, If(teammodus, 1, grootte))
                        getrokken(l).Add(volgorde.GetRange(plek, g).ToArray)
                        plek += g
                    Next
                    aantal(l) = getrokken(l).Count
                Next
            End If
            ' Team numbers run from 1 over the team lists, unique within the round.
            Dim nummer As Integer = 0
            Dim nummers(5) As List(Of String)
            For l As Integer = 0 To 5
                nummers(l) = New List(Of String)
                For t As Integer = 1 To aantal(l)
                    nummer += 1
                    nummers(l).Add(CStr(nummer))
                    ' Each round uses four rows of a team array: row 4r-3 for the number and the
                    ' next three for members. Round 2 therefore uses rows 5 to 8.
                    teams(l)(ronde * 4 - 3, t) = CStr(nummer)
                    For m As Integer = 0 To getrokken(l)(t - 1).Length - 1
                        teams(l)(ronde * 4 - 2 + m, t) = getrokken(l)(t - 1)(m)
                    Next
                Next
            Next
            Dim paren As New List(Of String)
            Select Case ComboBox2.Text
                ' Each list plays only within itself. A list with an odd number of teams gets its
                ' own bye.
                Case "1 lijst speelt onderling tegen elkaar"
                    For l As Integer = 0 To 5
                        Koppel(Schud(nummers(l)), paren)
                    Next
                Case "lijst A speelt tegen lijst B"
                    Dim rest As New List(Of String)
                    For l As Integer = 0 To 4 Step 2
                        ' Teams are matched by position after shuffling. With 4 teams in list 1
                        ' and 2 in list 2, two cross matches are made and the other two teams of
                        ' list 1 go to rest.
                        Dim a As List(Of String) = Schud(nummers(l)), b As List(Of String) = Schud(nummers(l + 1))
                        For i As Integer = 0 To Math.Max(a.Count, b.Count) - 1
                            If i < a.Count And i < b.Count Then
                                paren.Add(a(i)) : paren.Add(b(i))
                            Else
                                rest.Add(If(i < a.Count, a(i), b(i)))
                            End If
                        Next
                    Next
                    ' The leftovers of all three list pairs play each other, with one bye if their
                    ' count is odd.
                    Koppel(Schud(rest), paren)
                Case Else
                    ' All teams form one shuffled pool.
                    Koppel(Schud(nummers.SelectMany(Function(n) n).ToList), paren)
            End Select
            ' paren always has an even length, because Koppel adds a bye to odd counts and the
            ' A-versus-B branch adds two at a time. Round r writes match m into rows 2r-1 and 2r
            ' of schema1.
            For m As Integer = 1 To paren.Count \ 2
                schema1(ronde * 2 - 1, m) = paren(m * 2 - 2)
                schema1(ronde * 2, m) = paren(m * 2 - 1)
            Next
            ' This is overwritten each round, so only the last round's match count remains for
            ' ZetRonde.
            rondelijst1 = paren.Count \ 2
        Next
        ' The counts come from the last draw of teams.
        teamlijst1 = aantal(0)
        teamlijst2 = aantal(1)
        teamlijst3 = aantal(2)
        teamlijst4 = aantal(3)
        teamlijst5 = aantal(4)
        teamlijst6 = aantal(5)

        '........................HOOFDSCHEMA EN BESTANDEN...................................
        Dim sp As Integer = 0
        ' Gives each player one column of hoofdschema, list 1 first, with the id in row 1 and the
        ' name in row 2. ZetRonde looks players up by that id.
        For Each s In spelers
            For i As Integer = 1 To Idlijst(s).Count
                sp += 1
                hoofdschema(1, sp) = s(1, i)
                hoofdschema(2, sp) = s(2, i)
            Next
        Next
        ' This runs after every round is drawn and paired, because ZetRonde reads team1 to team6
        ' and schema1 for the round.
        For ronde As Integer = 1 To wedstrijden
            ZetRonde(ronde)
        Next

        statusscherm.Text = "Wedstrijd opslaan."
        evenementenmap = evenementenpad & "/" & evenement
        My.Computer.FileSystem.CreateDirectory(evenementenmap)
        ' Writes the same eight lines, in the order ComboBox3_SelectedIndexChanged reads them
        ' back.
        File.WriteAllLines(evenementenmap & "/hoofdinfo.hfd", {TextBox1.Text, ComboBoxNaam.Text, ComboBoxSpel.Text, ComboBoxMixen.Text, ComboBox4.Text, CStr(TrackBarWedstrijden.Value), ComboboxAfwijk.Text, ComboBox2.Text})
        For l As Integer = 0 To 5
            ' The first line holds the list letter, followed by one name per line.
            File.WriteAllLines(evenementenmap & "/deelnemerslijst" & (l + 1) & ".inf", {letters(l).Text}.Concat(lijsten(l).Items.Cast(Of Object).Select(Function(n) n.ToString)))
        Next
        ' invoer is set before SchrijfWedstrijd, which saves it in algemeen.inf as 1.
        invoer = True
        SchrijfWedstrijd()

        Menuknoppen()
        statusscherm.Text = "Wedstrijd gemaakt."
        MsgBox("De wedstrijd is gemaakt en opgeslagen.")
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>The ids of one spelers array, up to its first empty entry.</summary>
    Private Shared Function Idlijst(ByVal spelers As String(,)) As List(Of String)
        Dim ids As New List(Of String)
        ' Stops at the first empty id or at the array's upper bound, e.g. ids in slots 1 to 3
        ' followed by Nothing give 3 entries.
        While ids.Count < spelers.GetUpperBound(1) AndAlso spelers(1, ids.Count + 1) <> Nothing
            ids.Add(spelers(1, ids.Count + 1))
        End While
        Return ids
    End Function

    Private Shared Function Schud(ByVal lijst As List(Of String)) As List(Of String)
        ' The shuffle runs on a copy, so the caller's list keeps its order. An empty or
        ' single-item list comes back unchanged.
        Dim uit As New List(Of String)(lijst)
        For i As Integer = uit.Count - 1 To 1 Step -1
            ' Rnd lies in [0, 1), so j runs from 0 to i and each position is swapped with itself
            ' or with an earlier one.
            Dim j As Integer = Int((i + 1) * Rnd())
            Dim tus As String = uit(i)
            uit(i) = uit(j)
            uit(j) = tus
        Next
        Return uit
    End Function

    ''' <summary>
    ''' Team sizes for n players in teams of p. What does not divide goes to the last teams:
    ''' doublettes with one left over end in a triplette, triplettes with one left over in two
    ''' doublettes, with two left over in one doublette.
    ''' </summary>
    Private Shared Function Groottes(ByVal n As Integer, ByVal p As Integer) As List(Of Integer)
        Dim vol As Integer = n \ p
        Dim staart As New List(Of Integer)
        ' For 7 in triplettes, vol drops to 1 and the result is [3, 2, 2]; 8 gives [3, 3, 2]. When
        ' vol is 0, e.g. 1 in doublettes, the result is [1]. A count of 0 gives an empty list.
        If n Mod p = 1 And p = 3 And vol > 0 Then
            vol -= 1
            staart.AddRange({2, 2})
        ElseIf n Mod p = 1 And p = 2 And vol > 0 Then
            vol -= 1
            staart.Add(3)
        ElseIf n Mod p > 0 Then
            staart.Add(n Mod p)
        End If
        Return Enumerable.Repeat(p, vol).Concat(staart).ToList
    End Function

    ''' <summary>Pairs the teams in order; a team left over plays BBBBB, the bye (rustspel).</summary>
    Private Shared Sub Koppel(ByVal nummers As List(Of String), ByVal paren As List(Of String))
        ' Consecutive entries form a match, so 5 teams give 6 entries and the fifth team meets
        ' BBBBB.
        paren.AddRange(nummers)
        If nummers.Count Mod 2 = 1 Then paren.Add("BBBBB")
    End Sub

    ''' <summary>
    ''' The team row of a round: its number and members, found by number or by member id in team1
    ''' to team6. Nothing when no team fits.
    ''' </summary>
    Public Shared Function Teamregel(ByVal ronde As Integer, ByVal waarde As String, ByVal opnummer As Boolean) As String()
        Dim teams As String()(,) = {team1, team2, team3, team4, team5, team6}
        Dim aantal() As Integer = {teamlijst1, teamlijst2, teamlijst3, teamlijst4, teamlijst5, teamlijst6}
        ' Row k holds the team number and rows k+1 to k+3 hold its members.
        Dim k As Integer = ronde * 4 - 3
        For l As Integer = 0 To 5
            For t As Integer = 1 To aantal(l)
                Dim regel() As String = {teams(l)(k, t), teams(l)(k + 1, t), teams(l)(k + 2, t), teams(l)(k + 3, t)}
                ' The member search starts at index 1, so a team number is never taken for a
                ' member id. The first matching team in list order wins.
                If (opnummer And regel(0) = waarde) Or (Not opnummer And Array.IndexOf(regel, waarde, 1) > 0) Then Return regel
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Fills the rows of one round in hoofdschema for every player from team1 to team6 and
    ''' schema1: own team number and members, opponent number and members. Points stay as they are.
    ''' </summary>
    Public Shared Sub ZetRonde(ByVal ronde As Integer)
        ' Each round owns ten rows, starting at 10r-7, so round 1 writes its own team to rows 3–6
        ' and the opponent to rows 7–10.
        Dim rij As Integer = ronde * 10 - 7
        For sp As Integer = 1 To spelersteller
            Dim eigen() As String = Teamregel(ronde, hoofdschema(1, sp), False)
            Dim tegen() As String = {Nothing, Nothing, Nothing, Nothing}
            ' A player in no team gets empty rows. Clone keeps eigen separate from tegen, which is
            ' filled below.
            If eigen Is Nothing Then eigen = tegen.Clone
            For m As Integer = 1 To rondelijst1
                ' The own number may stand in either row of a match, and the opponent is the
                ' number in the other row.
                If eigen(0) <> Nothing And schema1(ronde * 2 - 1, m) = eigen(0) Then tegen(0) = schema1(ronde * 2, m)
                If eigen(0) <> Nothing And schema1(ronde * 2, m) = eigen(0) Then tegen(0) = schema1(ronde * 2 - 1, m)
            Next
            ' BBBBB has no team row, so Teamregel returns Nothing and tegen keeps only the bye
            ' number with empty members.
            If tegen(0) <> Nothing Then tegen = If(Teamregel(ronde, tegen(0), True), tegen)
            For k As Integer = 0 To 3
                hoofdschema(rij + k, sp) = eigen(k)
                hoofdschema(rij + 4 + k, sp) = tegen(k)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Writes the competition's files from deel into evenementenmap, in the order and counts the
    ''' loader reads. hoofdinfo.hfd and the deelnemerslijsten come from the screen.
    ''' </summary>
    Public Shared Sub SchrijfWedstrijd()
        Dim map As String = evenementenmap & "/"
        ' The loader reads lines by position, so values may not be added, removed or reordered
        ' here.
        File.WriteAllLines(map & "algemeen.inf", New Object() {spelersteller, algemeen, algemeen1, tempsingle, tempsingle1, teamlijst1, teamlijst2, teamlijst3, teamlijst4, teamlijst5, teamlijst6, rondelijst1, printregel, evenement, If(invoer, 1, 0), namenlijst1, namenlijst2, namenlijst3, namenlijst4, namenlijst5, namenlijst6}.Select(Function(w) CStr(w)))
        File.WriteAllLines(map & "lijsten.inf", New Object() {namenlijst1score, namenlijst2score, namenlijst3score, namenlijst4score, namenlijst5score, namenlijst6score, namenlijst1scoreletter, namenlijst2scoreletter, namenlijst3scoreletter, namenlijst4scoreletter, namenlijst5scoreletter, namenlijst6scoreletter}.Select(Function(w) CStr(w)))
        File.WriteAllLines(map & "maxscore.hfd", {CStr(maxscore)})
        File.WriteAllLines(map & "lock.inf", {CStr(geblokkeerd)})
        Dim spelers As String()(,) = {spelers1, spelers2, spelers3, spelers4, spelers5, spelers6}
        For l As Integer = 0 To 5
            ' spelers1 is written with 600 columns because Random mixing puts everyone in it. The
            ' other lists get 100.
            SchrijfTabel(map & "spelers" & (l + 1) & ".inf", spelers(l), 2, If(l = 0, 600, 100))
        Next
        ' schema1 is written with 12 rows, two per round.
        SchrijfTabel(map & "schema.inf", schema1, 12, 300)
        SchrijfTabel(map & "teamlijst.inf", teamlijst, 600, 7)
        SchrijfTeams()
        SchrijfHoofdschema()
    End Sub

    Public Shared Sub SchrijfTeams()
        Dim teams As String()(,) = {team1, team2, team3, team4, team5, team6}
        For l As Integer = 0 To 5
            ' Team arrays are written with 24 rows, four per round.
            SchrijfTabel(evenementenmap & "/team" & (l + 1) & ".inf", teams(l), 24, If(l = 0, 600, 100))
        Next
    End Sub

    Public Shared Sub SchrijfHoofdschema()
        ' Each player is written as one column of 70 rows.
        SchrijfTabel(evenementenmap & "/hoofdschema.inf", hoofdschema, 70, spelersteller)
    End Sub

    ''' <summary>One value a line, tabel(a, b) for a = 1 to buiten and within it b = 1 to binnen.</summary>
    Private Shared Sub SchrijfTabel(ByVal bestand As String, ByVal tabel As String(,), ByVal buiten As Integer, ByVal binnen As Integer)
        ' StreamWriter replaces an existing file. Empty entries become empty lines, so every line
        ' keeps its position, e.g. buiten 2 and binnen 3 give (1,1), (1,2), (1,3), (2,1), (2,2),
        ' (2,3).
        Using schrijver As New StreamWriter(bestand)
            For a As Integer = 1 To buiten
                For b As Integer = 1 To binnen
                    schrijver.WriteLine(tabel(a, b))
                Next
            Next
        End Using
    End Sub
End Class
