' Lets the user enter, check and save match scores round by round in the shared grid hoofdschema,
' and saves the whole grid as one text file in evenementenmap. The radio buttons are combined by
' Soortzoekbox into a code in deel.Soortzoekbox. VulZoekBox7 reads that code to fill ComboBox7
' with players or teams, showing lines without scores, lines with scores, or all lines. Choosing
' an entry runs ZoekScoresVoorBeeld, which fills the name and point labels and sets
' HoofdschemaScoreregelronde; leaving the masked boxes runs VulScoreIn, and BevestigInvoer_Click
' then reads those labels back, writes points and differences into the grid and saves it.
' Zoeklegeregels counts the open lines per round and calls blokkeer once none remain, while
' Button1 and CheckBox1 switch the lock and the negative-to-zero mode and store them in lock.inf
' and nulscore.inf. Option Compare Text makes every name comparison below case-insensitive.
Option Compare Text

Imports System.IO

Public Class Scores
    ''' <summary>
    ''' Zero-floor mode flag: -1 while CheckBox1 is checked (negative round differences are shown
    ''' and stored as 0), 0 otherwise; saved to nulscore.inf by CheckBox1_CheckedChanged and read
    ''' back on load.
    ''' </summary>
    Dim nulscore As Single = 0

    ''' <summary>
    ''' Sets the default search choices, restores the zero-floor mode from disk and builds the lists
    ''' once, before the user can interact.
    ''' </summary>
    Private Sub Scores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Setting Checked in code raises CheckedChanged when the value changes, so these two lines
        ' can already run Soortzoekbox and ChecklijstZoekbox before the rest of the load has run.
        RadioButtonZoekbox2.Checked = True
        RadioButtonSoortInvoer2.Checked = True
        ' The round selector is limited to the number of rounds played, so the row arithmetic
        ' round*10 elsewhere never goes past round wedstrijden.
        NumericUpDown1.Maximum = wedstrijden
        ' Str puts a leading space before non-negative numbers; LTrim removes it, so a maxscore of
        ' 13 is shown as "13".
        Label32.Text = "Max. Score = " + LTrim(Str(maxscore)) + "."
        ' A missing file means zero-floor mode is off.
        If Not My.Computer.FileSystem.FileExists(evenementenmap + "/nulscore.inf") Then
            nulscore = 0
        Else
            Dim objStreamReader As StreamReader
            objStreamReader = File.OpenText(evenementenmap + "/nulscore.inf")
            ' The line read is converted implicitly to Single; CheckBox1_CheckedChanged writes
            ' either -1 or 0 here.
            nulscore = objStreamReader.ReadLine()
            objStreamReader.Close()
        End If

        ' Changing CheckBox1.Checked raises CheckBox1_CheckedChanged, which rewrites the negative
        ' or zero differences and saves both files again; if the value stays False, no event is
        ' raised and nothing is rewritten.
        If nulscore = 0 Then
            CheckBox1.Checked = False
        Else
            CheckBox1.Checked = True
        End If

        Soortzoekbox()
        ChecklijstZoekbox()
    End Sub

    ''' <summary>
    ''' Resetting tempsingle lets blokkeer write lock.inf and show its message again for the newly
    ''' chosen round.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        tempsingle = 0
        Soortzoekbox()
        ChecklijstZoekbox()
    End Sub

    ''' <summary>
    ''' Zoeklegeregels must run first: it clears "0"/"0" pairs in the grid and may lock the file,
    ''' and VulZoekBox7 then reads the cleaned grid.
    ''' </summary>
    Sub ChecklijstZoekbox()
        Zoeklegeregels()
        VulZoekBox7()
    End Sub

    ''' <summary>
    ''' Fills ComboBox7 with the search entries for the round in NumericUpDown1. For round f, rows
    ''' f*10+1 and f*10+2 hold the team points and the opponent points; for example, round 3 uses
    ''' rows 31 and 32.
    ''' </summary>
    Sub VulZoekBox7()
        Dim f As Single = Val(NumericUpDown1.Value)
        Dim spelernr As Integer
        Dim regelteller As Single
        Dim startteller As Single

        ComboBox7.Items.Clear()
        ComboBox7.Text = "Zoek"


        ' The tens digit comes from RadioButtonZoekbox (10 = lines without scores, 20 = lines with
        ' scores, 30 = all lines) and the ones digit from RadioButtonSoortInvoer (2 = per player,
        ' 1 = per team); for example, 22 lists players whose line already has a score.
        Select Case deel.Soortzoekbox

            Case 12 'ROND 1 Keuze regels zonder scores op speler niveau
                For spelernr = 1 To spelersteller
                    ' A line saved with two zero points is turned back into an empty line, so it
                    ' counts as not yet entered. Comparing a string with Nothing is also true for
                    ' "", so cells read back from the file as empty lines count as empty too.
                    If hoofdschema(((f * 10) + 1), spelernr) = "0" And hoofdschema(((f * 10) + 2), spelernr) = "0" Then
                        hoofdschema(((f * 10) + 1), spelernr) = Nothing 'Verwijder beide "0"en als geen scores zijn ingevooerd voor deze regel.
                        hoofdschema(((f * 10) + 2), spelernr) = Nothing
                    End If
                    If hoofdschema(((f * 10) + 1), spelernr) = Nothing Then
                        ' Entries have the form name-(row-1 value); ZoekScoresVoorBeeld takes the
                        ' text between the last "(" and ")" to find the player again.
                        ComboBox7.Items.Add(hoofdschema(2, spelernr) & "-" & "(" & hoofdschema(1, spelernr) & ")")
                    End If
                Next

            Case 22 'ROND 2 Keuze regels zonder scores op speler niveau
                For spelernr = 1 To spelersteller
                    If hoofdschema(((f * 10) + 1), spelernr) = "0" And hoofdschema(((f * 10) + 2), spelernr) = "0" Then
                        hoofdschema(((f * 10) + 1), spelernr) = Nothing 'Verwijder beide "0"en als geen scores zijn ingevooerd voor deze regel.
                        hoofdschema(((f * 10) + 2), spelernr) = Nothing
                    End If
                    ' Same check as case 12, reversed: only players whose points cell for this
                    ' round is filled are listed.
                    If Not hoofdschema(((f * 10) + 1), spelernr) = Nothing Then
                        ComboBox7.Items.Add(hoofdschema(2, spelernr) & "-" & "(" & hoofdschema(1, spelernr) & ")")
                    End If
                Next

            Case 32 'ROND 3 Keuzeregels op speler niveau
                For spelernr = 1 To spelersteller
                    ComboBox7.Items.Add(hoofdschema(2, spelernr) & "-" & "(" & hoofdschema(1, spelernr) & ")")
                Next

            Case 11 'ROND 1 Keuze regels zonder scores op team niveau
                ' zoekteams rebuilds teamlijst from the grid each time, so the list follows any
                ' name changes made since the last call.
                zoekteams()
                regelteller = 1
                ' Points row of the chosen round; for example, round 2 gives 21, and startteller -
                ' 8 = 13 is that round's team-name row.
                startteller = NumericUpDown1.Value * 10 + 1
                ' teamlijst is filled from index 1 without gaps, so the first empty entry marks
                ' the end of the list.
                While teamlijst(regelteller, 1) <> Nothing
                    For spelernr = 1 To spelersteller
                        If hoofdschema(startteller, spelernr) = "0" And hoofdschema(startteller + 1, spelernr) = "0" Then
                            hoofdschema(startteller, spelernr) = Nothing 'Verwijder beide "0"en als geen scores zijn ingevooerd voor deze regel.
                            hoofdschema(startteller + 1, spelernr) = Nothing
                        End If
                        ' A team is listed once, as soon as one of its players has an empty points
                        ' cell in this round; Exit For keeps the same team from being added again.
                        If hoofdschema(startteller, spelernr) = Nothing AndAlso hoofdschema(startteller - 8, spelernr) = teamlijst(regelteller, 1) Then
                            ComboBox7.Items.Add(teamlijst(regelteller, 1))
                            Exit For
                        End If
                    Next
                    regelteller = regelteller + 1
                End While

            Case 21 'ROND 2 Keuze regels zonder scores op team niveau
                zoekteams()
                regelteller = 1
                startteller = NumericUpDown1.Value * 10 + 1
                While teamlijst(regelteller, 1) <> Nothing
                    For spelernr = 1 To spelersteller
                        If hoofdschema(startteller, spelernr) = "0" And hoofdschema(startteller + 1, spelernr) = "0" Then
                            hoofdschema(startteller, spelernr) = Nothing 'Verwijder beide "0"en als geen scores zijn ingevooerd voor deze regel.
                            hoofdschema(startteller + 1, spelernr) = Nothing
                        End If
                        ' Mirror of case 11: a team is listed once some member's points cell for
                        ' this round is filled.
                        If Not hoofdschema(startteller, spelernr) = Nothing AndAlso hoofdschema(startteller - 8, spelernr) = teamlijst(regelteller, 1) Then
                            ComboBox7.Items.Add(teamlijst(regelteller, 1))
                            Exit For
                        End If
                    Next
                    regelteller = regelteller + 1
                End While

            Case 31 'ROND 3 Keuzeregels op team niveau
                zoekteams()
                regelteller = 1
                ' All collected team names are listed, whatever their score state.
                While teamlijst(regelteller, 1) <> Nothing
                    ComboBox7.Items.Add(teamlijst(regelteller, 1))
                    regelteller = regelteller + 1
                End While
        End Select
    End Sub

    ''' <summary>
    ''' Collects each distinct team name from rows 3 and 7 (the team and opponent columns of round
    ''' 1) into teamlijst(n, 1). It walks the players in order and stops at the first one whose row
    ''' 3 is empty. Example: with row3/row7 pairs A/B, A/B, C/D, C/D, the seeds give B, A, and the
    ''' loop adds C and D, so the list is B, A, C, D.
    ''' </summary>
    Sub zoekteams()
        ' ReDim without Preserve clears the old list; spelersteller+1 entries leave room for the
        ' two seeds and the names found.
        ReDim teamlijst(spelersteller + 1, 1) 'Array maken gelijk aan hoofdschema X
        Dim teamteller As Single ' start teller voor lijst met teamnamen in teamlijst
        Dim toevoegen As Boolean
        Const teamtellerstart = 3 'omdat  teamlijst(1,1) = teamnummer BBBBB Rustspel en teamlijst (2,1) = teamnummer IIIII
        teamteller = teamtellerstart
        Dim regelteller As Single = 1 'start teller voor lijst met teamnamen in teamlijst
        Dim deelteller As Single = 1 'start teller voor lijst met teamnamen in teamlijst(2e deel)

        ' Seeds entries 1 and 2 from the first player's opponent and team names; because the
        ' duplicate check includes them, these two names are never added a second time.
        teamlijst(1, 1) = hoofdschema(7, 1) 'lijstitem1
        teamlijst(2, 1) = hoofdschema(3, 1) 'lijstitem2

        While hoofdschema(3, regelteller) <> Nothing
            toevoegen = True
            'controleer de teams uit VOORONDERDEEL
            For deelteller = 1 To teamteller
                If hoofdschema(3, regelteller) = teamlijst(deelteller, 1) Then
                    toevoegen = False
                End If
            Next
            If toevoegen = True Then
                teamlijst(teamteller, 1) = hoofdschema(3, regelteller) 'In de lijst plaatsen
                teamteller = teamteller + 1
            End If


            ' Same duplicate check for the opponent column, against the list that may have just
            ' grown by one.
            toevoegen = True
            'controleer de teams uit ACHTERONDERDEEL
            For deelteller = 1 To teamteller
                If hoofdschema(7, regelteller) = teamlijst(deelteller, 1) Then
                    toevoegen = False
                End If
            Next
            If toevoegen = True Then
                teamlijst(teamteller, 1) = hoofdschema(7, regelteller) 'In de lijst plaatsen
                teamteller = teamteller + 1
            End If
            regelteller = regelteller + 1
        End While
        teamteller = teamteller - 1
    End Sub
    ''' <summary>
    ''' For every active round, counts the players whose points cell is empty, lists their names in
    ''' that round's combo box, and shows the count with a colour. When no round has an open line
    ''' left, it calls blokkeer.
    ''' </summary>
    Sub Zoeklegeregels()
        Dim regelteller As Single
        ' Index 1 to 6 is the round number; each entry counts the open lines of that round.
        Dim deelteller(6) As Single ' regelteller wordt opgesplitst in dit array

        regelteller = 0
        deelteller(1) = 0 'Een totaal array teller wordt voor ELKE ronde opgesplits in deelteller van ronde 1,2,3,4,5,6
        deelteller(2) = 0
        deelteller(3) = 0
        deelteller(4) = 0
        deelteller(5) = 0
        deelteller(6) = 0
        ComboBox1.Items.Clear() 'decombobox leegmaken
        ComboBox2.Items.Clear()
        ComboBox3.Items.Clear()
        ComboBox4.Items.Clear()
        ComboBox5.Items.Clear()
        ComboBox6.Items.Clear()

        ' Combo boxes and counters start disabled, grey and empty, so rounds above wedstrijden
        ' stay that way after the loop.
        ComboBox1.Enabled = False 'combobox disabelen
        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False
        ComboBox5.Enabled = False
        ComboBox6.Enabled = False

        TextBox5.BackColor = Color.LightGray 'achtergrondkleur van Textboxen op grijs instellen
        TextBox6.BackColor = Color.LightGray
        TextBox7.BackColor = Color.LightGray
        TextBox8.BackColor = Color.LightGray
        TextBox9.BackColor = Color.LightGray
        TextBox10.BackColor = Color.LightGray
        TextBox5.Text = Nothing 'legeindex
        TextBox6.Text = Nothing
        TextBox7.Text = Nothing
        TextBox8.Text = Nothing
        TextBox9.Text = Nothing
        TextBox10.Text = Nothing

        For spelernr As Integer = 1 To spelersteller

            'RONDE 1
            If wedstrijden >= 1 Then
                ComboBox1.Enabled = True 'geselecteerde Combobox activeren
                ' Clears "0"/"0" pairs in the shared grid itself, not just for display; the
                ' cleared cells are written out at the next save.
                If hoofdschema(11, spelernr) = "0" And hoofdschema(12, spelernr) = "0" Then 'Voorkomen dat lijst 4he keer wordt getoond
                    hoofdschema(11, spelernr) = Nothing 'Verwijder beide "0"en als geen scores zijn ingevooerd voor deze regel.
                    hoofdschema(12, spelernr) = Nothing
                End If
                If hoofdschema(11, spelernr) = Nothing Then
                    deelteller(1) += 1
                    ComboBox1.Items.Add(hoofdschema(2, spelernr)) 'naam invoergen in bewuste combobox
                    ' The counter text is only written when a line is open, so a round with no
                    ' open lines keeps an empty box.
                    TextBox5.Text = Str(deelteller(1)) 'totaalwaarde in bewuste textbox inzprngen
                End If
                ' The colour is set again for each player, so after the loop it reflects the whole
                ' round: green when no line is open, salmon otherwise.
                If deelteller(1) = 0 Then 'Achtergrondkleur van Textbox veranderen
                    TextBox5.BackColor = Color.LimeGreen
                Else
                    TextBox5.BackColor = Color.LightSalmon
                End If
            End If


            'RONDE 2
            If wedstrijden >= 2 Then
                ComboBox2.Enabled = True 'geselecteerde Combobox activeren
                If hoofdschema(21, spelernr) = "0" And hoofdschema(22, spelernr) = "0" Then 'Voorkomen dat lijst 4he keer wordt getoond
                    hoofdschema(21, spelernr) = Nothing 'Verwijder beide "0"en als geen scores zijn ingevooerd voor deze regel.
                    hoofdschema(22, spelernr) = Nothing
                End If
                If hoofdschema(21, spelernr) = Nothing Then
                    deelteller(2) += 1
                    ComboBox2.Items.Add(hoofdschema(2, spelernr)) 'naam invoergen in bewuste combobox
                    TextBox6.Text = Str(deelteller(2)) 'totaalwaarde in bewuste textbox inzprngen
                End If
                If deelteller(2) = 0 Then 'Achtergrondkleur van Textbox veranderen
                    TextBox6.BackColor = Color.LimeGreen
                Else
                    TextBox6.BackColor = Color.LightSalmon
                End If
            End If

            'RONDE 3
            If wedstrijden >= 3 Then
                ComboBox3.Enabled = True 'geselecteerde Combobox activeren
                If hoofdschema(31, spelernr) = "0" And hoofdschema(32, spelernr) = "0" Then 'Voorkomen dat lijst 4he keer wordt getoond
                    hoofdschema(31, spelernr) = Nothing 'Verwijder beide "0"en als geen scores zijn ingevooerd voor deze regel.
                    hoofdschema(32, spelernr) = Nothing
                End If
                If hoofdschema(31, spelernr) = Nothing Then
                    deelteller(3) += 1
                    ComboBox3.Items.Add(hoofdschema(2, spelernr)) 'naam invoergen in bewuste combobox
                    TextBox7.Text = Str(deelteller(3)) 'totaalwaarde in bewuste textbox inzprngen
                End If
                If deelteller(3) = 0 Then 'Achtergrondkleur van Textbox veranderen
                    TextBox7.BackColor = Color.LimeGreen
                Else
                    TextBox7.BackColor = Color.LightSalmon
                End If
            End If

            'RONDE 4
            If wedstrijden >= 4 Then
                ComboBox4.Enabled = True 'geselecteerde Combobox activeren
                If hoofdschema(41, spelernr) = "0" And hoofdschema(42, spelernr) = "0" Then 'Voorkomen dat lijst 4he keer wordt getoond
                    hoofdschema(41, spelernr) = Nothing 'Verwijder beide "0"en als geen scores zijn ingevooerd voor deze regel.
                    hoofdschema(42, spelernr) = Nothing
                End If
                If hoofdschema(41, spelernr) = Nothing Then
                    deelteller(4) += 1
                    ComboBox4.Items.Add(hoofdschema(2, spelernr)) 'naam invoergen in bewuste combobox
                    TextBox8.Text = Str(deelteller(4)) 'totaalwaarde in bewuste textbox inzprngen
                End If
                If deelteller(4) = 0 Then 'Achtergrondkleur van Textbox veranderen
                    TextBox8.BackColor = Color.LimeGreen
                Else
                    TextBox8.BackColor = Color.LightSalmon
                End If
            End If

            'RONDE 5
            If wedstrijden >= 5 Then
                ComboBox5.Enabled = True 'geselecteerde Combobox activeren
                If hoofdschema(51, spelernr) = "0" And hoofdschema(52, spelernr) = "0" Then 'Voorkomen dat lijst 4he keer wordt getoond
                    hoofdschema(51, spelernr) = Nothing 'Verwijder beide "0"en als geen scores zijn ingevooerd voor deze regel.
                    hoofdschema(52, spelernr) = Nothing
                End If
                If hoofdschema(51, spelernr) = Nothing Then
                    deelteller(5) += 1
                    ComboBox5.Items.Add(hoofdschema(2, spelernr)) 'naam invoergen in bewuste combobox
                    TextBox9.Text = Str(deelteller(5)) 'totaalwaarde in bewuste textbox inzprngen
                End If
                If deelteller(5) = 0 Then 'Achtergrondkleur van Textbox veranderen
                    TextBox9.BackColor = Color.LimeGreen
                Else
                    TextBox9.BackColor = Color.LightSalmon
                End If
            End If

            'RONDE 6
            If wedstrijden = 6 Then
                ComboBox6.Enabled = True 'geselecteerde Combobox activeren
                If hoofdschema(61, spelernr) = "0" And hoofdschema(62, spelernr) = "0" Then 'Voorkomen dat lijst 4he keer wordt getoond
                    hoofdschema(61, spelernr) = Nothing 'Verwijder beide "0"en als geen scores zijn ingevooerd voor deze regel.
                    hoofdschema(62, spelernr) = Nothing
                End If
                If hoofdschema(61, spelernr) = Nothing Then
                    deelteller(6) += 1
                    ComboBox6.Items.Add(hoofdschema(2, spelernr)) 'naam invoergen in bewuste combobox
                    TextBox10.Text = Str(deelteller(6)) 'totaalwaarde in bewuste textbox inzprngen
                End If
                If deelteller(6) = 0 Then 'Achtergrondkleur van Textbox veranderen
                    TextBox10.BackColor = Color.LimeGreen
                Else
                    TextBox10.BackColor = Color.LightSalmon
                End If
            End If


        Next

        'Alles telt op tot area teller
        regelteller = deelteller(1) + deelteller(2) + deelteller(3) + deelteller(4) + deelteller(5) + deelteller(6)

        ' A total of zero means every active round has all its scores, which is what triggers the
        ' lock.
        If regelteller = 0 Then
            blokkeer()
        End If
    End Sub

    ''' <summary>
    ''' Locks the file once all scores are in, unless the user has released the lock with Button1
    ''' (vrijgeven), in which case nothing happens.
    ''' </summary>
    Sub blokkeer()
        If vrijgeven Then Exit Sub
        geblokkeerd = True 'Als er geen lege regels meer zijn bestand blokkeren enleeg maken
        ' tempsingle makes sure lock.inf is written and the message shown only once, until
        ' NumericUpDown1 or the release in Button1 resets it to 0.
        If tempsingle = 0 Then
            Dim objWrite As New System.IO.StreamWriter(evenementenmap + "/lock.inf")
            objWrite.WriteLine(Str(geblokkeerd))
            objWrite.Close()
            MsgBox("Alle scores zijn ingevuld." & vbNewLine & "Bestand geblokkeerd.")
            tempsingle = 1
        End If

    End Sub

    Private Sub RadioButtonSoortInvoer1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSoortInvoer1.CheckedChanged
        Soortzoekbox()
        ChecklijstZoekbox()

    End Sub

    Private Sub RadioButtonSoortInvoer2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSoortInvoer2.CheckedChanged
        Soortzoekbox()
        ChecklijstZoekbox()

    End Sub


    ''' <summary>
    ''' Builds the search code from the two radio button groups and stores it in deel.Soortzoekbox
    ''' for VulZoekBox7. Example: RadioButtonSoortInvoer1 with RadioButtonZoekbox1 gives 2 + 20 =
    ''' 22. When nothing is checked, the defaults are team (1) and lines without scores (10).
    ''' </summary>
    Public Sub Soortzoekbox()
        Dim soort As Single = 0
        Dim rond As Single = 0

        If RadioButtonSoortInvoer1.Checked Then soort = 2
        If RadioButtonSoortInvoer2.Checked Then soort = 1
        If soort = 0 Then
            ' Checking the button here raises its CheckedChanged, which calls this method again;
            ' by then the button is checked, so that nested call ends normally.
            RadioButtonSoortInvoer2.Checked = True
            soort = 1
        End If

        If RadioButtonZoekbox1.Checked Then rond = 20
        If RadioButtonZoekbox2.Checked Then rond = 10
        If RadioButtonZoekbox3.Checked Then rond = 30
        If rond = 0 Then
            RadioButtonZoekbox2.Checked = True
            rond = 10
        End If

        'Totaal kanskaart
        deel.Soortzoekbox = soort + rond
        ' Shows the code, the round and the grid column last found by ZoekScoresVoorBeeld, for
        ' example "12-1-4".
        Label29.Text = Str(deel.Soortzoekbox) & "-" & Str(NumericUpDown1.Value) & "-" & Str(HoofdschemaScoreregel)

        If soort = 2 Then
            Label30.Text = "Speler"
        Else
            Label30.Text = "Team"
        End If
    End Sub

    Private Sub RadioButtonZoekbox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonZoekbox1.CheckedChanged
        Soortzoekbox()
        ChecklijstZoekbox()

    End Sub

    Private Sub RadioButtonZoekbox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonZoekbox2.CheckedChanged
        Soortzoekbox()
        ChecklijstZoekbox()

    End Sub

    Private Sub RadioButtonZoekbox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonZoekbox3.CheckedChanged
        Soortzoekbox()
        ChecklijstZoekbox()

    End Sub

    ''' <summary>
    ''' Checks the typed score and, if it passes, writes it for both teams of the shown match into
    ''' the grid and saves the whole grid. Every failed rule adds a numbered line to txterror, so
    ''' the user sees all problems at once.
    ''' </summary>
    Private Sub BevestigInvoer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BevestigInvoer.Click

        Dim check As Boolean = True
        ' Compared as text with the masked boxes, so it must not keep the leading space that Str
        ' adds; for example, "13".
        Dim txtmaxscoremask As String = LTrim(Str(maxscore))
        Dim txterror As String = "De volgende fouten zijn gevonden:" & vbCrLf

        If ComboBox7.Text = "" Or ComboBox7.Text = "Zoek" Then
            txterror = txterror + "1: U moet nog een speler of team kiezen voor de in te voeren score" & vbCrLf
            MaskedTextBoxTeampunt.Text = ""
            MaskedTextBoxTegenpunt.Text = ""
            check = False
        End If
        ' With maxscore 13: 13 and 13 fails rule 2, 10 and 11 fails rule 3, and 13 and 7 passes
        ' both rules.
        If MaskedTextBoxTeampunt.Text = txtmaxscoremask And MaskedTextBoxTegenpunt.Text = txtmaxscoremask Then
            txterror = txterror + "2: De teams kunnen niet beide " + txtmaxscoremask + " punten hebben. Controlleer en vul opnieuw in." & vbCrLf
            check = False
        End If
        If MaskedTextBoxTeampunt.Text <> txtmaxscoremask And MaskedTextBoxTegenpunt.Text <> txtmaxscoremask Then
            txterror = txterror + "3: Een der teams moet " + txtmaxscoremask + " punten hebben. Controlleer en vul opnieuw in." & vbCrLf
            check = False
        End If
        If MaskedTextBoxTeampunt.Text = Nothing Or MaskedTextBoxTegenpunt.Text = Nothing Then
            txterror = txterror + "4: U moet nog een score nog invullen. Controlleer en vul opnieuw in." & vbCrLf
            check = False
        End If
        If Val(MaskedTextBoxTeampunt.Text) > maxscore Or Val(MaskedTextBoxTegenpunt.Text) > maxscore Then
            txterror = txterror + "5: Een team kan maar " + txtmaxscoremask + " punten halen. Controlleer en vul opnieuw in." & vbCrLf
            check = False
        End If

        ' A locked file blocks every save, even when the input is valid.
        If geblokkeerd = True Then txterror = txterror + "6: Het bestand is geblokkeerd. U kunt de scores niet aanpassen." & vbCrLf : check = False

        If check = True Then

            Dim txtscore As StreamWriter
            Dim scoreteam As Single
            Dim scoretegen As Single
            Dim strbuffer As String
            Dim s1 As Single
            Dim s2 As Single
            Dim s3 As Single
            Dim s4 As Single
            Dim s5 As Single
            Dim s6 As Single
            Dim ts As Single
            Dim spelerteller As Integer

            ' The values saved come from the point labels filled by VulScoreIn or
            ' ZoekScoresVoorBeeld, not from the masked boxes, so VulScoreIn must have run after
            ' the last edit.
            scoreteam = Val(Teamteampunt.Text)
            scoretegen = Val(Tegenteampunt.Text)

            ' Each player whose team cell for this round matches the shown team name gets both
            ' points and the difference. The points are stored in the team's own order, so row +8
            ' always holds the player's own side.
            For spelerteller = 1 To spelersteller
                If hoofdschema(HoofdschemaScoreregelronde, spelerteller) = Teamteamnaam.Text Then
                    hoofdschema(HoofdschemaScoreregelronde + 8, spelerteller) = Teamteampunt.Text
                    hoofdschema(HoofdschemaScoreregelronde + 9, spelerteller) = Tegenteampunt.Text
                    ' The difference goes to row 63 + round; for example, round 2 writes row 65.
                    ' With 13 to 7, the team's players get 6.
                    hoofdschema(63 + NumericUpDown1.Value, spelerteller) = Str(scoreteam - scoretegen)

                    s1 = Val(hoofdschema(64, spelerteller))
                    s2 = Val(hoofdschema(65, spelerteller))
                    s3 = Val(hoofdschema(66, spelerteller))
                    s4 = Val(hoofdschema(67, spelerteller))
                    s5 = Val(hoofdschema(68, spelerteller))
                    s6 = Val(hoofdschema(69, spelerteller))

                    ' In zero-floor mode, negative differences in all six rounds are clamped, in
                    ' the grid and in the local copies used for the sums.
                    If CheckBox1.Checked Then
                        If s1 < 0 Then s1 = 0 : hoofdschema(64, spelerteller) = "0"
                        If s2 < 0 Then s2 = 0 : hoofdschema(65, spelerteller) = "0"
                        If s3 < 0 Then s3 = 0 : hoofdschema(66, spelerteller) = "0"
                        If s4 < 0 Then s4 = 0 : hoofdschema(67, spelerteller) = "0"
                        If s5 < 0 Then s5 = 0 : hoofdschema(68, spelerteller) = "0"
                        If s6 < 0 Then s6 = 0 : hoofdschema(69, spelerteller) = "0"
                    End If

                    ts = s1 + s2 + s3 + s4 + s5 + s6
                    ' Row 70 holds the player's total of the six round differences.
                    hoofdschema(70, spelerteller) = Str(ts)

                    'totaal berekenen
                    Dim totaal As Single = 0

                    ' Row 63 counts the rounds with a positive difference; for example,
                    ' differences 6, -6 and 0 give 1.
                    If s1 > 0 Then totaal = totaal + 1
                    If s2 > 0 Then totaal = totaal + 1
                    If s3 > 0 Then totaal = totaal + 1
                    If s4 > 0 Then totaal = totaal + 1
                    If s5 > 0 Then totaal = totaal + 1
                    If s6 > 0 Then totaal = totaal + 1
                    hoofdschema(63, spelerteller) = Str(totaal)

                End If

            Next
            ' Same update for the opponent team, with the points swapped and the difference
            ' negated; with 13 to 7, these players get -6, or 0 in zero-floor mode.
            For spelerteller = 1 To spelersteller
                If hoofdschema(HoofdschemaScoreregelronde, spelerteller) = Tegenteamnaam.Text Then
                    hoofdschema(HoofdschemaScoreregelronde + 9, spelerteller) = Teamteampunt.Text
                    hoofdschema(HoofdschemaScoreregelronde + 8, spelerteller) = Tegenteampunt.Text
                    hoofdschema(63 + NumericUpDown1.Value, spelerteller) = Str(scoretegen - scoreteam)

                    s1 = Val(hoofdschema(64, spelerteller))
                    s2 = Val(hoofdschema(65, spelerteller))
                    s3 = Val(hoofdschema(66, spelerteller))
                    s4 = Val(hoofdschema(67, spelerteller))
                    s5 = Val(hoofdschema(68, spelerteller))
                    s6 = Val(hoofdschema(69, spelerteller))

                    If CheckBox1.Checked Then
                        If s1 < 0 Then s1 = 0 : hoofdschema(64, spelerteller) = "0"
                        If s2 < 0 Then s2 = 0 : hoofdschema(65, spelerteller) = "0"
                        If s3 < 0 Then s3 = 0 : hoofdschema(66, spelerteller) = "0"
                        If s4 < 0 Then s4 = 0 : hoofdschema(67, spelerteller) = "0"
                        If s5 < 0 Then s5 = 0 : hoofdschema(68, spelerteller) = "0"
                        If s6 < 0 Then s6 = 0 : hoofdschema(69, spelerteller) = "0"
                    End If

                    ts = s1 + s2 + s3 + s4 + s5 + s6
                    hoofdschema(70, spelerteller) = Str(ts)

                    'totaal berekenen
                    Dim totaal As Single = 0

                    If s1 > 0 Then totaal = totaal + 1
                    If s2 > 0 Then totaal = totaal + 1
                    If s3 > 0 Then totaal = totaal + 1
                    If s4 > 0 Then totaal = totaal + 1
                    If s5 > 0 Then totaal = totaal + 1
                    If s6 > 0 Then totaal = totaal + 1
                    hoofdschema(63, spelerteller) = Str(totaal)


                End If
            Next


            Dim regelteller As Integer
            strbuffer = Nothing
            ' The file holds rows 1 to 70, and within each row one line per player, so 4 players
            ' give 280 lines. Empty cells become empty lines, which is why the reader side
            ' compares with Nothing.
            For regelteller = 1 To 70
                For spelerteller = 1 To spelersteller
                    strbuffer = strbuffer & hoofdschema(regelteller, spelerteller) & vbNewLine
                Next
            Next
            txtscore = New System.IO.StreamWriter(evenementenmap + "/hoofdschema.inf")
            ' WriteLine adds one more line break after the last cell's own break.
            txtscore.WriteLine(strbuffer)
            txtscore.Close()
            MaskedTextBoxTeampunt.Text = ""
            MaskedTextBoxTegenpunt.Text = ""

            ' Rebuilds the lists, so a line just saved drops out of the "without scores" list and
            ' the counters and lock state are updated.
            Soortzoekbox()
            ChecklijstZoekbox()

        Else

            MsgBox(txterror)

        End If

    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        ZoekScoresVoorBeeld()
    End Sub

    ''' <summary>
    ''' When the team's points are not the maximum, the opponent must have won, so its box is filled
    ''' with maxscore; for example, typing 9 with a maximum of 13 fills 13.
    ''' </summary>
    Private Sub MaskedTextBoxTeampunt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBoxTeampunt.Leave
        Dim txtmaxscoremask As String = LTrim(Str(maxscore))
        If MaskedTextBoxTeampunt.Text <> txtmaxscoremask Then
            MaskedTextBoxTegenpunt.Text = txtmaxscoremask
            VulScoreIn()
        End If
    End Sub
    Private Sub MaskedTextBoxTegenpunt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBoxTegenpunt.Leave
        VulScoreIn()
    End Sub

    ''' <summary>
    ''' Copies the typed points into the team and player labels and fills in the preview
    ''' differences. The side that reaches maxscore gets maxscore minus the other side's points, and
    ''' the other side gets the negative, or 0 in zero-floor mode.
    ''' </summary>
    Sub VulScoreIn()
        Dim txtmaxscoremask As String = LTrim(Str(maxscore))

        ' Str(Val(...)) turns the typed text into a number string with Str's leading space; an
        ' empty box becomes " 0".
        Teamteampunt.Text = Str(Val(MaskedTextBoxTeampunt.Text))
        Tegenteampunt.Text = Str(Val(MaskedTextBoxTegenpunt.Text))

        If Teamteampunt.Text = Nothing Then
            Teamspeler1punt.Text = Nothing
            Teamspeler2punt.Text = Nothing
            Teamspeler3punt.Text = Nothing
            Tegenspeler1punt.Text = Nothing
            Tegenspeler2punt.Text = Nothing
            Tegenspeler3punt.Text = Nothing
            Teamteamscore.Text = Nothing
            teamspeler1score.Text = Nothing
            Teamspeler2score.Text = Nothing
            Teamspeler3score.Text = Nothing
            tegenteamscore.Text = Nothing
            tegenspeler1score.Text = Nothing
            tegenspeler2score.Text = Nothing
            tegenspeler3score.Text = Nothing

        ElseIf Val(Teamteampunt.Text) = maxscore Then

            Teamspeler1punt.Text = txtmaxscoremask
            Teamspeler2punt.Text = txtmaxscoremask
            Teamspeler3punt.Text = txtmaxscoremask
            Tegenspeler1punt.Text = Tegenteampunt.Text
            Tegenspeler2punt.Text = Tegenteampunt.Text
            Tegenspeler3punt.Text = Tegenteampunt.Text
            Dim nu As Single = maxscore
            Dim teg As Single = Val(Tegenteampunt.Text)
            Teamteamscore.Text = Str(nu - teg)
            If CheckBox1.Checked Then If nu - teg < 0 Then Teamteamscore.Text = "0"

            teamspeler1score.Text = Teamteamscore.Text
            Teamspeler2score.Text = Teamteamscore.Text
            Teamspeler3score.Text = Teamteamscore.Text
            tegenteamscore.Text = Str(teg - nu)
            If CheckBox1.Checked Then If teg - nu < 0 Then tegenteamscore.Text = "0"
            tegenspeler1score.Text = tegenteamscore.Text
            tegenspeler2score.Text = tegenteamscore.Text
            tegenspeler3score.Text = tegenteamscore.Text

        ElseIf Val(Teamteampunt.Text) <> maxscore Then

            Teamspeler1punt.Text = Teamteampunt.Text
            Teamspeler2punt.Text = Teamteampunt.Text
            Teamspeler3punt.Text = Teamteampunt.Text
            Tegenspeler1punt.Text = Tegenteampunt.Text
            Tegenspeler2punt.Text = Tegenteampunt.Text
            Tegenspeler3punt.Text = Tegenteampunt.Text
            Dim teg As Single = maxscore
            Dim nu As Single = Val(Teamteampunt.Text)
            Teamteamscore.Text = Str(nu - teg)

            If CheckBox1.Checked Then If nu - teg < 0 Then Teamteamscore.Text = "0"

            teamspeler1score.Text = Teamteamscore.Text
            Teamspeler2score.Text = Teamteamscore.Text
            Teamspeler3score.Text = Teamteamscore.Text
            tegenteamscore.Text = Str(teg - nu)
            If CheckBox1.Checked Then If teg - nu < 0 Then tegenteamscore.Text = "0"
            tegenspeler1score.Text = tegenteamscore.Text
            tegenspeler2score.Text = tegenteamscore.Text
            tegenspeler3score.Text = tegenteamscore.Text

        End If

        ' Player slots without a name (teams of one or two) get no points or score.
        If Teamspeler3naam.Text = Nothing Then Teamspeler3punt.Text = Nothing : Teamspeler3score.Text = Nothing
        If Teamspeler2naam.Text = Nothing Then Teamspeler2punt.Text = Nothing : Teamspeler2score.Text = Nothing
        If Tegenspeler3naam.Text = Nothing Then Tegenspeler3punt.Text = Nothing : tegenspeler3score.Text = Nothing
        If Tegenspeler2naam.Text = Nothing Then Tegenspeler2punt.Text = Nothing : tegenspeler2score.Text = Nothing

    End Sub

    ''' <summary>
    ''' Clears the display, finds the chosen player or team in the grid for the selected round and
    ''' shows both teams with their points and differences. It also sets HoofdschemaScoreregel and
    ''' HoofdschemaScoreregelronde, which BevestigInvoer_Click uses.
    ''' </summary>
    Sub ZoekScoresVoorBeeld() 'Zoekt scores voor Beeld
        HoofdschemaScoreregel = 0
        Teamteamnaam.Text = Nothing
        Teamteampunt.Text = Nothing
        Teamteamscore.Text = Nothing
        Teamspeler1naam.Text = Nothing
        Teamspeler1punt.Text = Nothing
        teamspeler1score.Text = Nothing
        Teamspeler2naam.Text = Nothing
        Teamspeler2punt.Text = Nothing
        Teamspeler2score.Text = Nothing
        Teamspeler3naam.Text = Nothing
        Teamspeler3punt.Text = Nothing
        Teamspeler3score.Text = Nothing
        Tegenteamnaam.Text = Nothing
        Tegenteampunt.Text = Nothing
        tegenteamscore.Text = Nothing
        Tegenspeler1naam.Text = Nothing
        Tegenspeler1punt.Text = Nothing
        tegenspeler1score.Text = Nothing
        Tegenspeler2naam.Text = Nothing
        Tegenspeler2punt.Text = Nothing
        tegenspeler2score.Text = Nothing
        Tegenspeler3naam.Text = Nothing
        Tegenspeler3punt.Text = Nothing
        tegenspeler3score.Text = Nothing

        Dim gezochtespeler As String = Nothing
        Dim te As Single
        Dim nu As Single
        Dim regelnr As Single = NumericUpDown1.Value
        ' First row of the round's block (team name); round 1 gives 3, round 2 gives 13. The block
        ' runs +1..+3 for players, +4 for the opponent team, +5..+7 for opponent players and +8/+9
        ' for the points.
        Dim regelteller As Single = regelnr * 10 - 7
        Dim str1 As Single
        Dim eindstr1 As Single
        Dim lengtestr1 As Single
        ' BevestigInvoer_Click uses this row to pick the players of both teams.
        HoofdschemaScoreregelronde = regelteller

        If RadioButtonSoortInvoer1.Checked Then 'Scores van een bepaalde speler zoeken
            ' Takes the text between the last "(" and ")"; for "X-(12)", "(" is at 3 and ")" at 6,
            ' so Mid reads 2 characters from position 4, giving "12".
            str1 = InStrRev(ComboBox7.Text, "(") + 1
            eindstr1 = InStrRev(ComboBox7.Text, ")")
            lengtestr1 = eindstr1 - str1
            gezochtespeler = Mid(ComboBox7.Text, str1, lengtestr1)

            For spelernr As Integer = 1 To spelersteller
                If hoofdschema(1, spelernr) = gezochtespeler Then
                    ' When the searched value is among the player's own member cells, the row's
                    ' team is shown on the Team side; otherwise it is shown as the opponent and
                    ' the two sides are swapped.
                    If hoofdschema(regelteller + 1, spelernr) = gezochtespeler Or hoofdschema(regelteller + 2, spelernr) = gezochtespeler Or hoofdschema(regelteller + 3, spelernr) = gezochtespeler Then

                        HoofdschemaScoreregel = spelernr
                        Label29.Text = Str(deel.Soortzoekbox) & "-" & Str(NumericUpDown1.Value) & "-" & Str(HoofdschemaScoreregel)
                        Teamteamnaam.Text = hoofdschema(regelteller, spelernr)
                        Teamspeler1naam.Text = hoofdschema(regelteller + 1, spelernr)
                        Teamspeler2naam.Text = hoofdschema(regelteller + 2, spelernr)
                        Teamspeler3naam.Text = hoofdschema(regelteller + 3, spelernr)
                        Teamteampunt.Text = hoofdschema(regelteller + 8, spelernr)
                        Teamspeler1punt.Text = Teamteampunt.Text
                        Teamspeler2punt.Text = Teamteampunt.Text
                        Teamspeler3punt.Text = Teamteampunt.Text
                        Tegenteamnaam.Text = hoofdschema(regelteller + 4, spelernr)
                        Tegenspeler1naam.Text = hoofdschema(regelteller + 5, spelernr)
                        Tegenspeler2naam.Text = hoofdschema(regelteller + 6, spelernr)
                        Tegenspeler3naam.Text = hoofdschema(regelteller + 7, spelernr)
                        Tegenteampunt.Text = hoofdschema(regelteller + 9, spelernr)
                        Tegenspeler1punt.Text = Tegenteampunt.Text
                        Tegenspeler2punt.Text = Tegenteampunt.Text
                        Tegenspeler3punt.Text = Tegenteampunt.Text
                    Else
                        HoofdschemaScoreregel = spelernr
                        Label29.Text = Str(deel.Soortzoekbox) & "-" & Str(NumericUpDown1.Value) & "-" & Str(HoofdschemaScoreregel)
                        Tegenteamnaam.Text = hoofdschema(regelteller, spelernr)
                        Tegenspeler1naam.Text = hoofdschema(regelteller + 1, spelernr)
                        Tegenspeler2naam.Text = hoofdschema(regelteller + 2, spelernr)
                        Tegenspeler3naam.Text = hoofdschema(regelteller + 3, spelernr)
                        Tegenteampunt.Text = hoofdschema(regelteller + 8, spelernr)
                        Tegenspeler1punt.Text = Tegenteampunt.Text
                        Tegenspeler2punt.Text = Tegenteampunt.Text
                        Tegenspeler3punt.Text = Tegenteampunt.Text
                        Teamteamnaam.Text = hoofdschema(regelteller + 4, spelernr)
                        Teamspeler1naam.Text = hoofdschema(regelteller + 5, spelernr)
                        Teamspeler2naam.Text = hoofdschema(regelteller + 6, spelernr)
                        Teamspeler3naam.Text = hoofdschema(regelteller + 7, spelernr)
                        Teamteampunt.Text = hoofdschema(regelteller + 9, spelernr)
                        Teamspeler1punt.Text = Teamteampunt.Text
                        Teamspeler2punt.Text = Teamteampunt.Text
                        Teamspeler3punt.Text = Teamteampunt.Text

                    End If

                End If

            Next

        Else 'Als bepaald team gezocht wordt.
            ' In team mode the first player whose team cell matches the chosen name supplies the
            ' whole match; Exit For stops there.
            For spelernr As Integer = 1 To spelersteller
                If hoofdschema(regelteller, spelernr) = ComboBox7.Text Then

                    HoofdschemaScoreregel = spelernr
                    Label29.Text = Str(deel.Soortzoekbox) & "-" & Str(NumericUpDown1.Value) & "-" & Str(HoofdschemaScoreregel)
                    Teamteamnaam.Text = hoofdschema(regelteller, spelernr)
                    Teamspeler1naam.Text = hoofdschema(regelteller + 1, spelernr)
                    Teamspeler2naam.Text = hoofdschema(regelteller + 2, spelernr)
                    Teamspeler3naam.Text = hoofdschema(regelteller + 3, spelernr)
                    Teamteampunt.Text = hoofdschema(regelteller + 8, spelernr)
                    Teamspeler1punt.Text = Teamteampunt.Text
                    Teamspeler2punt.Text = Teamteampunt.Text
                    Teamspeler3punt.Text = Teamteampunt.Text
                    Tegenteamnaam.Text = hoofdschema(regelteller + 4, spelernr)
                    Tegenspeler1naam.Text = hoofdschema(regelteller + 5, spelernr)
                    Tegenspeler2naam.Text = hoofdschema(regelteller + 6, spelernr)
                    Tegenspeler3naam.Text = hoofdschema(regelteller + 7, spelernr)
                    Tegenteampunt.Text = hoofdschema(regelteller + 9, spelernr)
                    Tegenspeler1punt.Text = Tegenteampunt.Text
                    Tegenspeler2punt.Text = Tegenteampunt.Text
                    Tegenspeler3punt.Text = Tegenteampunt.Text
                    Exit For
                End If
            Next

        End If



        ' Works out the shown differences in the same way as VulScoreIn, from the stored points;
        ' if no points are stored, all score labels stay empty.
        If Teamteampunt.Text = Nothing Then
            Teamteamscore.Text = Nothing
            teamspeler1score.Text = Nothing
            Teamspeler2score.Text = Nothing
            Teamspeler3score.Text = Nothing
            tegenteamscore.Text = Nothing
            tegenspeler1score.Text = Nothing
            tegenspeler2score.Text = Nothing
            tegenspeler3score.Text = Nothing

        ElseIf Val(Teamteampunt.Text) = maxscore Then
            nu = maxscore
            te = Val(Tegenteampunt.Text)
            Teamteamscore.Text = Str(nu - te)
            teamspeler1score.Text = Str(nu - te)
            Teamspeler2score.Text = Str(nu - te)
            Teamspeler3score.Text = Str(nu - te)
            tegenteamscore.Text = Str(te - nu)
            tegenspeler1score.Text = Str(te - nu)
            tegenspeler2score.Text = Str(te - nu)
            tegenspeler3score.Text = Str(te - nu)

        ElseIf Val(Teamteampunt.Text) <> maxscore Then
            te = maxscore
            nu = Val(Teamteampunt.Text)
            Teamteamscore.Text = Str(nu - te)
            teamspeler1score.Text = Str(nu - te)
            Teamspeler2score.Text = Str(nu - te)
            Teamspeler3score.Text = Str(nu - te)
            tegenteamscore.Text = Str(te - nu)
            tegenspeler1score.Text = Str(te - nu)
            tegenspeler2score.Text = Str(te - nu)
            tegenspeler3score.Text = Str(te - nu)

        End If
        ' Zero-floor mode shows negative differences as 0 on either side.
        If CheckBox1.Checked Then
            If nu - te < 0 Then nu = 0 : Teamteamscore.Text = 0 : teamspeler1score.Text = 0 : Teamspeler2score.Text = 0 : Teamspeler3score.Text = 0
            If te - nu < 0 Then te = 0 : tegenteamscore.Text = 0 : tegenspeler1score.Text = 0 : tegenspeler2score.Text = 0 : tegenspeler3score.Text = 0
        End If


    End Sub 'Zoekt scores voor Beeld

    ''' <summary>
    ''' Clears only the entry boxes; the labels and the grid stay as they are.
    ''' </summary>
    Private Sub Wislijst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wislijst.Click
        MaskedTextBoxTeampunt.Text = ""
        MaskedTextBoxTegenpunt.Text = ""
    End Sub

    ''' <summary>
    ''' Switches the lock by hand. Locking clears vrijgeven, so blokkeer works again; releasing it
    ''' after a Yes sets vrijgeven and resets tempsingle, which stops blokkeer from locking again
    ''' automatically.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If geblokkeerd = False Then
            geblokkeerd = True
            vrijgeven = False
        Else
            Dim blokkeren As Single

            blokkeren = MsgBox("Het bestand is (al) geblokkeerd. Wilt u het vrijgeven?", MsgBoxStyle.YesNo, "Blokkering opheffen.")

            If blokkeren = MsgBoxResult.Yes Then
                geblokkeerd = False
                tempsingle = 0
                vrijgeven = True
            Else
                geblokkeerd = True
            End If
        End If

        ' The lock state is written to lock.inf in every case, even when the user answers No and
        ' nothing changes.
        Dim objWrite As New System.IO.StreamWriter(evenementenmap + "/lock.inf")
        objWrite.WriteLine(Str(geblokkeerd))
        objWrite.Close()

        If geblokkeerd = True Then
            MsgBox("Bestand geblokkeerd.")
        End If
        If geblokkeerd = False Then
            MsgBox("Bestand vrijgegeven.")
        End If

    End Sub

    ''' <summary>
    ''' Opens the name editor without waiting for it to close.
    ''' </summary>
    Private Sub Naamwijzig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Naamwijzig.Click
        WijzigNamen.Show()
    End Sub


    ''' <summary>
    ''' Switches zero-floor mode, applies it to the stored differences of all players and saves the
    ''' grid and the mode.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        Dim mededeling As String

        If CheckBox1.Checked Then
            mededeling = "Alle negatieve scores zijn gezocht" & vbCrLf & "en op 0 gezet."
        Else
            mededeling = "Alle 0 scores zijn (her)berekend." & vbCrLf & "en (terug) op negatief gezet."
        End If


        If CheckBox1.Checked Then
            nulscore = -1
        Else
            nulscore = 0
        End If
        Dim regelteller As Integer

        Dim som As Single

        ' Clamps every negative round difference to 0 and recalculates total row 70; row 63, the
        ' count of positive rounds, is left as it is.
        If nulscore = -1 Then
            For regelteller = 1 To spelersteller
                If Val(hoofdschema(64, regelteller)) < 0 Then hoofdschema(64, regelteller) = "0"
                If Val(hoofdschema(65, regelteller)) < 0 Then hoofdschema(65, regelteller) = "0"
                If Val(hoofdschema(66, regelteller)) < 0 Then hoofdschema(66, regelteller) = "0"
                If Val(hoofdschema(67, regelteller)) < 0 Then hoofdschema(67, regelteller) = "0"
                If Val(hoofdschema(68, regelteller)) < 0 Then hoofdschema(68, regelteller) = "0"
                If Val(hoofdschema(69, regelteller)) < 0 Then hoofdschema(69, regelteller) = "0"
                som = (Val(hoofdschema(64, regelteller)) + Val(hoofdschema(65, regelteller)) + Val(hoofdschema(66, regelteller)) + Val(hoofdschema(67, regelteller)) + Val(hoofdschema(68, regelteller)) + Val(hoofdschema(69, regelteller)))
                hoofdschema(70, regelteller) = Str(som)
            Next
        End If

        If nulscore = 0 Then
            For regelteller = 1 To spelersteller
                ' Recalculates each zero difference from the points rows; for example, row 11 = 7
                ' and row 12 = 13 give -6 in row 64. Rounds without points give 0 - 0 and stay 0.
                If Val(hoofdschema(64, regelteller)) = 0 Then hoofdschema(64, regelteller) = Val(hoofdschema(11, regelteller)) - Val(hoofdschema(12, regelteller))
                If Val(hoofdschema(65, regelteller)) = 0 Then hoofdschema(65, regelteller) = Val(hoofdschema(21, regelteller)) - Val(hoofdschema(22, regelteller))
                If Val(hoofdschema(66, regelteller)) = 0 Then hoofdschema(66, regelteller) = Val(hoofdschema(31, regelteller)) - Val(hoofdschema(32, regelteller))
                If Val(hoofdschema(67, regelteller)) = 0 Then hoofdschema(67, regelteller) = Val(hoofdschema(41, regelteller)) - Val(hoofdschema(42, regelteller))
                If Val(hoofdschema(68, regelteller)) = 0 Then hoofdschema(68, regelteller) = Val(hoofdschema(51, regelteller)) - Val(hoofdschema(52, regelteller))
                If Val(hoofdschema(69, regelteller)) = 0 Then hoofdschema(69, regelteller) = Val(hoofdschema(61, regelteller)) - Val(hoofdschema(62, regelteller))
                som = (Val(hoofdschema(64, regelteller)) + Val(hoofdschema(65, regelteller)) + Val(hoofdschema(66, regelteller)) + Val(hoofdschema(67, regelteller)) + Val(hoofdschema(68, regelteller)) + Val(hoofdschema(69, regelteller)))
                hoofdschema(70, regelteller) = Str(som)
            Next
        End If

        Dim strbuffer As String
        strbuffer = Nothing
        Dim regelteller1 As Integer
        ' Same row-by-row, player-by-player layout as the save in BevestigInvoer_Click.
        For regelteller = 1 To 70
            For regelteller1 = 1 To spelersteller
                strbuffer = strbuffer & hoofdschema(regelteller, regelteller1) & vbNewLine
            Next
        Next
        Dim txtscore As StreamWriter
        txtscore = New System.IO.StreamWriter(evenementenmap + "/hoofdschema.inf")
        txtscore.WriteLine(strbuffer)
        txtscore.Close()
        Dim txtscore1 As StreamWriter
        ' Stores -1 or 0 so Scores_Load can restore the check box on the next start.
        txtscore1 = New System.IO.StreamWriter(evenementenmap + "/nulscore.inf")
        txtscore1.WriteLine(Str(nulscore))
        txtscore1.Close()

        ' The message only appears when the shared flag wijzigingen is set.
        If wijzigingen Then
            MsgBox(mededeling, MsgBoxStyle.OkCancel, "Mededeling !")
        End If

    End Sub
End Class
