' Loads a saved competition from its folder into the shared deel fields and this form's controls
' when a folder name is picked in ComboBox1. The handler first checks that all 24 required files
' exist, reports every missing one and stops before reading any of them; maxscore.hfd and lock.inf
' are optional and fall back to defaults. Every file is then read line by line at fixed positions,
' so each file's line order must match the loops here. algemeen.inf must be read before
' hoofdschema.inf because its count sets that file's width. Only after all files are read are the
' CompetitieMenu buttons enabled and deel.invoer set.
Option Compare Text

Imports System.IO

Partial Public Class InvoerScherm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the competition named by ComboBox1.Text, a folder under deel.evenementenpad. Each
    ''' successful run overwrites the shared deel fields and the form controls with that folder's
    ''' data, apart from array slots the loops below never reach, which keep their earlier contents.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        ' Collects one message line per missing file, so the user sees every absent file at once
        ' instead of only the first.
        Dim MyFileError1 As String = Nothing
        Dim myline1 As String
        ' The trailing slash lets each file name be appended directly. evenementenmap is kept
        ' without one, and it is set before the file check, so it already points at the picked
        ' folder even when loading stops.
        Dim wedstrijdfolder As String = (deel.evenementenpad & "/" & ComboBox1.Text & "/")
        deel.evenementenmap = (deel.evenementenpad & "/" & ComboBox1.Text)


        '........................CONTROLEER OF ALLE BESTANDEN PRESENT ZIJN...................................
        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "maxscore.hfd") = False Then
            NumericUpDown2.Value = 13
        End If


        ' Each of these checks only adds to the message and none stops the handler itself, so the
        ' decision to abort waits until every file has been checked.
        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "algemeen.inf") = False Then
            MyFileError1 = MyFileError1 & "De algemene info ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "deelnemerslijst1.inf") = False Then
            MyFileError1 = MyFileError1 & "Deelnemerslijst 1 ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "deelnemerslijst2.inf") = False Then
            MyFileError1 = MyFileError1 & "Deelnemerslijst 2 ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "deelnemerslijst3.inf") = False Then
            MyFileError1 = MyFileError1 & "Deelnemerslijst 3 ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "deelnemerslijst4.inf") = False Then
            MyFileError1 = MyFileError1 & "Deelnemerslijst 4 ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "deelnemerslijst5.inf") = False Then
            MyFileError1 = MyFileError1 & "Deelnemerslijst 5 ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "deelnemerslijst6.inf") = False Then
            MyFileError1 = MyFileError1 & "Deelnemerslijst 6 ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "hoofdinfo.hfd") = False Then
            MyFileError1 = MyFileError1 & "hoofdinfo.hfd ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "hoofdschema.inf") = False Then
            MyFileError1 = MyFileError1 & "hoofdschema.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "schema.inf") = False Then
            MyFileError1 = MyFileError1 & "schema.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "spelers1.inf") = False Then
            MyFileError1 = MyFileError1 & "spelers1.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "spelers2.inf") = False Then
            MyFileError1 = MyFileError1 & "spelers2.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "spelers3.inf") = False Then
            MyFileError1 = MyFileError1 & "spelers3.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "spelers4.inf") = False Then
            MyFileError1 = MyFileError1 & "spelers4.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "spelers5.inf") = False Then
            MyFileError1 = MyFileError1 & "spelers5.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "spelers6.inf") = False Then
            MyFileError1 = MyFileError1 & "spelers6.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "team1.inf") = False Then
            MyFileError1 = MyFileError1 & "team1.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "team2.inf") = False Then
            MyFileError1 = MyFileError1 & "team2.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "team3.inf") = False Then
            MyFileError1 = MyFileError1 & "team3.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "team4.inf") = False Then
            MyFileError1 = MyFileError1 & "team4.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "team5.inf") = False Then
            MyFileError1 = MyFileError1 & "team5.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "team6.inf") = False Then
            MyFileError1 = MyFileError1 & "team6.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "teamlijst.inf") = False Then
            MyFileError1 = MyFileError1 & "teamlijst.inf ontbreek." & vbCrLf
        End If

        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "lijsten.inf") = False Then
            MyFileError1 = MyFileError1 & "lijsten.inf ontbreek." & vbCrLf
        End If


        ' MyFileError1 starts as Nothing, which VB string comparison treats as equal to an empty
        ' string, so the message only appears when at least one file was reported missing. Exiting
        ' here changes nothing except evenementenmap and NumericUpDown2.
        If MyFileError1 <> "" Then
            MsgBox(MyFileError1 & vbCrLf & "Kon de gewenste wedstrijd niet laden.")
            Exit Sub
        End If

        Dim MyFile As StreamReader

        '_____________________________________________________________________________________ALGEMENE GEGEVENS

        MyFile = File.OpenText(wedstrijdfolder & "hoofdinfo.hfd")
        ' hoofdinfo.hfd holds one value per line in fixed order: the texts for TextBox1,
        ' ComboBoxNaam, ComboBoxSpel, ComboBoxMixen, ComboBox4, the match count, ComboboxAfwijk
        ' and ComboBox2. Inserting or dropping a line shifts every later value into the wrong
        ' control.
        TextBox1.Text = MyFile.ReadLine
        deel.evenement = TextBox1.Text 'Naam van het evenement (niet het team)

        ComboBoxNaam.Text = MyFile.ReadLine
        deel.team = ComboBoxNaam.Text

        ComboBoxSpel.Text = MyFile.ReadLine
        ComboBoxMixen.Text = MyFile.ReadLine
        ComboBox4.Text = MyFile.ReadLine
        ' The line is converted implicitly to an integer. Text that is not a number, or a number
        ' outside the track bar's minimum and maximum, throws here, before the menu buttons are
        ' enabled.
        TrackBarWedstrijden.Value = MyFile.ReadLine
        ' The label and deel.wedstrijden are taken from the track bar after it accepted the value,
        ' so all three stay equal; a line of 7 gives 7 in each.
        AantalWedstrijden.Text = CStr(TrackBarWedstrijden.Value)
        deel.wedstrijden = TrackBarWedstrijden.Value
        ComboboxAfwijk.Text = MyFile.ReadLine
        ComboBox2.Text = MyFile.ReadLine
        MyFile.Close()

        '...................................................................................................GLOBALE VARIABELEN VASTLEGGEN
        MyFile = File.OpenText(wedstrijdfolder & "algemeen.inf")
        ' algemeen.inf is also read in fixed line order. Val yields 0 for text without a leading
        ' number and for a missing line at end of file, and '12abc' becomes 12. This count also
        ' sets how many lines each hoofdschema row holds, so it must be loaded before that file.
        deel.spelersteller = Val(MyFile.ReadLine)
        deel.algemeen = MyFile.ReadLine
        deel.algemeen1 = MyFile.ReadLine
        deel.tempsingle = Val(MyFile.ReadLine)
        deel.tempsingle1 = Val(MyFile.ReadLine)
        deel.teamlijst1 = Val(MyFile.ReadLine)
        deel.teamlijst2 = Val(MyFile.ReadLine)
        deel.teamlijst3 = Val(MyFile.ReadLine)
        deel.teamlijst4 = Val(MyFile.ReadLine)
        deel.teamlijst5 = Val(MyFile.ReadLine)
        deel.teamlijst6 = Val(MyFile.ReadLine)
        deel.rondelijst1 = Val(MyFile.ReadLine)
        deel.printregel = Val(MyFile.ReadLine)
        ' This replaces the event name just taken from hoofdinfo.hfd, so after loading
        ' deel.evenement holds the algemeen.inf value while TextBox1 keeps the hoofdinfo.hfd text.
        deel.evenement = MyFile.ReadLine
        ' Any nonzero number reads as True, and '0', blank or non-numeric text reads as False.
        deel.invoer = (Val(MyFile.ReadLine) <> 0)
        deel.namenlijst1 = Val(MyFile.ReadLine)
        deel.namenlijst2 = Val(MyFile.ReadLine)
        deel.namenlijst3 = Val(MyFile.ReadLine)
        deel.namenlijst4 = Val(MyFile.ReadLine)
        deel.namenlijst5 = Val(MyFile.ReadLine)
        deel.namenlijst6 = Val(MyFile.ReadLine)
        MyFile.Close()

        '________________________________________________________________________________________WEDSTRIJD-GEGEVENS-SCORES-ENZ.

        MyFile = File.OpenText(wedstrijdfolder & "lijsten.inf")
        ' lijsten.inf holds the six numeric scores first and then the six letter values, both in
        ' list order 1 to 6, so its seventh line is list 1's letter.
        deel.namenlijst1score = Val(MyFile.ReadLine)
        deel.namenlijst2score = Val(MyFile.ReadLine)
        deel.namenlijst3score = Val(MyFile.ReadLine)
        deel.namenlijst4score = Val(MyFile.ReadLine)
        deel.namenlijst5score = Val(MyFile.ReadLine)
        deel.namenlijst6score = Val(MyFile.ReadLine)
        deel.namenlijst1scoreletter = MyFile.ReadLine
        deel.namenlijst2scoreletter = MyFile.ReadLine
        deel.namenlijst3scoreletter = MyFile.ReadLine
        deel.namenlijst4scoreletter = MyFile.ReadLine
        deel.namenlijst5scoreletter = MyFile.ReadLine
        deel.namenlijst6scoreletter = MyFile.ReadLine
        MyFile.Close()

        'GEBLOKKEERD---------------------------------------------------------------------------------------------
        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "lock.inf") = False Then
            deel.geblokkeerd = False
        Else
            MyFile = File.OpenText(wedstrijdfolder & "lock.inf")
            ' CBool accepts 'True', 'False' or a number, where any nonzero number gives True;
            ' other text throws InvalidCastException.
            deel.geblokkeerd = CBool(MyFile.ReadLine)

            MyFile.Close()
        End If

        '.................TEAMLIJST----------------------------------------------------------------------------

        MyFile = File.OpenText(wedstrijdfolder & "teamlijst.inf")
        Dim teller1, teller As Integer
        ' Scores.zoekteams ReDims teamlijst to the players of the competition it showed.
        ReDim deel.teamlijst(600, 7)
        ' teamlijst.inf stores 7 consecutive lines per entry for 600 entries, 4200 lines in all,
        ' so its eighth line lands in teamlijst(2, 1). The ReDim above, having no Preserve,
        ' restores the bounds this loop needs and drops old entries. A shorter file leaves the
        ' remaining cells Nothing, because ReadLine returns Nothing at the end.
        For teller = 1 To 600
            For teller1 = 1 To 7
                deel.teamlijst(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()

        ' The score limit is accepted only as 13 or 15. A missing file, a blank line or any other
        ' number, such as 21, gives 13, while '15' stays 15.
        If My.Computer.FileSystem.FileExists(wedstrijdfolder & "maxscore.hfd") = False Then
            deel.maxscore = 13
        Else
            MyFile = File.OpenText(wedstrijdfolder & "maxscore.hfd")
            deel.maxscore = Val(MyFile.ReadLine)
            MyFile.Close()
            If deel.maxscore <> 13 And deel.maxscore <> 15 Then
                deel.maxscore = 13
            End If
        End If
        ' Shows the checked limit, replacing the 13 that may have been set during the file check.
        NumericUpDown2.Value = deel.maxscore

        '.................................................................................................DEELNEMERSLIJSTEN

        'Deelnemerslijst 1
        MyFile = File.OpenText(wedstrijdfolder & "deelnemerslijst1.inf")
        ' Each deelnemerslijst file starts with the list's title, followed by one entry per line.
        LijstNaam1.Text = MyFile.ReadLine

        ' Clearing first keeps entries from a previously loaded competition out of the list.
        DeelnemersLijst1.Items.Clear()

        ' Reading stops at the first empty line as well as at end of file, because VB treats an
        ' empty string as equal to Nothing; entries after a blank line are never added.
        Do
            myline1 = MyFile.ReadLine
            If myline1 <> Nothing Then
                DeelnemersLijst1.Items.Add(myline1)
            End If
            If myline1 = Nothing Then
                Exit Do
            End If
        Loop Until myline1 Is Nothing

        MyFile.Close()
        'Deelnemerslijst 2
        MyFile = File.OpenText(wedstrijdfolder & "deelnemerslijst2.inf")
        ' Lists 2 to 6 repeat the layout and stopping rule of list 1.
        LijstNaam2.Text = MyFile.ReadLine

        Deelnemerslijst2.Items.Clear()

        Do
            myline1 = MyFile.ReadLine
            If myline1 <> Nothing Then
                Deelnemerslijst2.Items.Add(myline1)
            End If
            If myline1 = Nothing Then
                Exit Do
            End If
        Loop Until myline1 Is Nothing

        MyFile.Close()
        'Deelnemerslijst 3
        MyFile = File.OpenText(wedstrijdfolder & "deelnemerslijst3.inf")
        LijstNaam3.Text = MyFile.ReadLine

        Deelnemerslijst3.Items.Clear()
        Do
            myline1 = MyFile.ReadLine
            If myline1 <> Nothing Then
                Deelnemerslijst3.Items.Add(myline1)
            End If
            If myline1 = Nothing Then
                Exit Do
            End If
        Loop Until myline1 Is Nothing

        MyFile.Close()
        'Deelnemerslijst 4
        MyFile = File.OpenText(wedstrijdfolder & "deelnemerslijst4.inf")
        LijstNaam4.Text = MyFile.ReadLine

        Deelnemerslijst4.Items.Clear()
        Do
            myline1 = MyFile.ReadLine
            If myline1 <> Nothing Then
                Deelnemerslijst4.Items.Add(myline1)
            End If
            If myline1 = Nothing Then
                Exit Do
            End If
        Loop Until myline1 Is Nothing

        MyFile.Close()
        'Deelnemerslijst 5
        MyFile = File.OpenText(wedstrijdfolder & "deelnemerslijst5.inf")
        LijstNaam5.Text = MyFile.ReadLine

        Deelnemerslijst5.Items.Clear()
        Do
            myline1 = MyFile.ReadLine
            If myline1 <> Nothing Then
                Deelnemerslijst5.Items.Add(myline1)
            End If
            If myline1 = Nothing Then
                Exit Do
            End If
        Loop Until myline1 Is Nothing

        MyFile.Close()
        'Deelnemerslijst 6
        MyFile = File.OpenText(wedstrijdfolder & "deelnemerslijst6.inf")
        LijstNaam6.Text = MyFile.ReadLine

        Deelnemerslijst6.Items.Clear()
        Do
            myline1 = MyFile.ReadLine
            If myline1 <> Nothing Then
                Deelnemerslijst6.Items.Add(myline1)
            End If
            If myline1 = Nothing Then
                Exit Do
            End If
        Loop Until myline1 Is Nothing

        MyFile.Close()

        ' Called only after all six lists and their titles are filled, and before the player and
        ' team arrays are read.
        Kleurlijst()

        '..............................................................................................................SPELERS
        'SPELERS1------------------------------------------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "spelers1.inf")
        ' Each spelers file is read row by row: spelers1.inf holds 600 lines for row 1 and then
        ' 600 for row 2, so its 601st line goes to spelers1(2, 1). Index 0 of either dimension is
        ' never filled here.
        For teller = 1 To 2
            For teller1 = 1 To 600
                deel.spelers1(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()
        'spelers2-----------------------------------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "spelers2.inf")
        ' spelers2.inf to spelers6.inf have only 100 entries per row, 200 lines each, so the 101st
        ' line lands in row 2.
        For teller = 1 To 2
            For teller1 = 1 To 100
                deel.spelers2(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()
        'spelers3-------------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "spelers3.inf")
        For teller = 1 To 2
            For teller1 = 1 To 100
                deel.spelers3(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()
        'spelers4---------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "spelers4.inf")
        For teller = 1 To 2
            For teller1 = 1 To 100
                deel.spelers4(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()
        'spelers5---------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "spelers5.inf")
        For teller = 1 To 2
            For teller1 = 1 To 100
                deel.spelers5(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()
        'spelers6-----------------------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "spelers6.inf")
        For teller = 1 To 2
            For teller1 = 1 To 100
                deel.spelers6(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()


        '...............................................................................................................TEAMS
        'team1
        MyFile = File.OpenText(wedstrijdfolder & "team1.inf")
        ' team1.inf holds 24 rows of 600 lines, 14400 in all. Row 25 and index 0 of the declared
        ' arrays are not read, so they keep whatever they held before this load.
        For teller = 1 To 24
            For teller1 = 1 To 600
                deel.team1(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()
        'team2---------------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "team2.inf")
        ' team2.inf to team6.inf use 24 rows of 100, so each holds 2400 lines.
        For teller = 1 To 24
            For teller1 = 1 To 100
                deel.team2(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()
        'team3------------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "team3.inf")
        For teller = 1 To 24
            For teller1 = 1 To 100
                deel.team3(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()
        'team4---------------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "team4.inf")
        For teller = 1 To 24
            For teller1 = 1 To 100
                deel.team4(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()
        'team5-------------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "team5.inf")
        For teller = 1 To 24
            For teller1 = 1 To 100
                deel.team5(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()
        'team6------------------------------------------------------------
        MyFile = File.OpenText(wedstrijdfolder & "team6.inf")
        For teller = 1 To 24
            For teller1 = 1 To 100
                deel.team6(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()

        '....................................................................................................SCHEMA VASTLEGGEN
        MyFile = File.OpenText(wedstrijdfolder & "schema.inf")
        ' schema.inf holds 12 rows of 300 lines, 3600 in all, read row by row.
        For teller = 1 To 12
            For teller1 = 1 To 300
                deel.schema1(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()

        '...................................................................................................HOOFDSCHEMA VASTLEGGEN
        MyFile = File.OpenText(wedstrijdfolder & "hoofdschema.inf")
        ' hoofdschema.inf has no fixed width: each of its 70 rows holds spelersteller lines, so a
        ' count of 40 spans 2800 lines and the 41st goes to hoofdschema(2, 1). A count above 600
        ' exceeds the array's second bound and throws, and a count of 0 or less reads nothing.
        For teller = 1 To 70
            For teller1 = 1 To deel.spelersteller
                deel.hoofdschema(teller, teller1) = MyFile.ReadLine
            Next
        Next
        MyFile.Close()


        ' The menu is unlocked only here, after every file was read, so an aborted or failed load
        ' leaves the buttons as they were.
        Menuknoppen()
        MsgBox("De gekozen wedstrijd is geladen")
        ' Set whatever value was read from algemeen.inf.
        deel.invoer = True
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Enables ten buttons on the default instance of CompetitieMenu, the one reached by naming the
    ''' form class; a separately created CompetitieMenu would not be affected.
    ''' </summary>
    Private Sub Menuknoppen()
        'De menuknoppen worden ingeschakeld.

        CompetitieMenu.Button3.Enabled = True
        CompetitieMenu.Button4.Enabled = True
        CompetitieMenu.Button5.Enabled = True
        CompetitieMenu.Button2.Enabled = True
        CompetitieMenu.loting.Enabled = True
        CompetitieMenu.Button11.Enabled = True
        CompetitieMenu.Controle.Enabled = True
        CompetitieMenu.Button8.Enabled = True
        CompetitieMenu.Button9.Enabled = True
        CompetitieMenu.Button10.Enabled = True
    End Sub

    ''' <summary>
    ''' Minimises without loading anything, leaving the current deel state as it is.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub


    ''' <summary>
    ''' Rebuilds Tussenlijst from empty on each change, with one line per number up to the chosen
    ''' value. Str puts a leading space before positive numbers, so 3 gives 'sp- 1', 'sp- 2' and
    ''' 'sp- 3', each followed by a line break; 0 leaves the box empty.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Dim teller As Decimal
        Tussenlijst.Text = Nothing
        For teller = 1 To NumericUpDown1.Value
            Tussenlijst.Text = Tussenlijst.Text & ("sp-" & Str(teller) & vbCrLf)
        Next


    End Sub


    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
    End Sub


    ''' <summary>
    ''' Typing '|' opens a new Handmatig window; each press creates another instance rather than
    ''' reusing one already open.
    ''' </summary>
    Private Sub InvoerScherm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        Dim myChar As System.Char = e.KeyChar
        If myChar = "|" Then
            Dim myHand As New Handmatig
            myHand.Show()
        End If

    End Sub

    Private Sub InvoerScherm_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button19.Enabled = False

    End Sub
End Class

''' <summary>
''' Holds the loaded competition as shared fields, so every form reads and writes one common copy;
''' values stay until the next load overwrites them.
''' </summary>
Public Class deel
    Public Shared algemeen, algemeen1 As String
    Public Shared tempsingle, tempsingle1 As Single
    ''' <summary>
    ''' Number of lines per hoofdschema row, taken from the first line of algemeen.inf; it must not
    ''' exceed 600.
    ''' </summary>
    Public Shared spelersteller As Integer
    Public Shared namenlijst1, namenlijst2, namenlijst3, namenlijst4, namenlijst5, namenlijst6 As Integer
    Public Shared namenlijst1score, namenlijst2score, namenlijst3score, namenlijst4score, namenlijst5score, namenlijst6score As Integer
    Public Shared namenlijst1scoreletter, namenlijst2scoreletter, namenlijst3scoreletter, namenlijst4scoreletter, namenlijst5scoreletter, namenlijst6scoreletter As String
    Public Shared teamlijst1, teamlijst2, teamlijst3, teamlijst4, teamlijst5, teamlijst6 As Integer
    Public Shared rondelijst1 As Integer
    ''' <summary>
    ''' Array sizes are upper bounds, so indices run from 0; the loader fills only rows 1 and 2 and
    ''' positions from 1 upward.
    ''' </summary>
    Public Shared spelers1(2, 600), spelers2(2, 100), spelers3(2, 100), spelers4(2, 100), spelers5(2, 100), spelers6(2, 100) As String
    ''' <summary>
    ''' The loader fills rows 1 to 24 of each team array; row 25 is declared but not read from the
    ''' files.
    ''' </summary>
    Public Shared team1(25, 600), team2(25, 100), team3(25, 100), team4(25, 100), team5(25, 100), team6(25, 100) As String
    Public Shared schema1(12, 300) As String
    Public Shared hoofdschema(75, 600) As String
    ''' <summary>
    ''' Indexed by entry, then field 1 to 7, matching seven consecutive lines per entry in
    ''' teamlijst.inf.
    ''' </summary>
    Public Shared teamlijst(600, 7) As String
    Public Shared printregel As Single
    Public Shared wedstrijden As Single
    Public Shared evenement As String
    Public Shared invoer As Boolean
    Public Shared zoekspeler, zoekspeler2 As String
    Public Shared illegaal As Boolean
    ''' <summary>
    ''' True only when lock.inf exists and its first line converts to True.
    ''' </summary>
    Public Shared geblokkeerd As Boolean
    Public Shared SpSpeler As Boolean
    Public Shared volgnummer As String
    Public Shared vrijgeven As Boolean
    Public Shared team As String
    Public Shared illegaaltekst As String
    ''' <summary>
    ''' Folder holding handleiding.rtf for HelpForm.
    ''' </summary>
    Public Shared datapad As String
    ''' <summary>
    ''' Parent folder of the competition folders; ComboBox1's text is appended to it to find the
    ''' chosen one.
    ''' </summary>
    Public Shared evenementenpad As String
    Public Shared evenementenmap As String
    Public Shared koptekst As String
    Public Shared koptekst1 As String
    Public Shared wijzigingen As Boolean
    Public Shared Soortzoekbox As Single
    Public Shared HoofdschemaScoreregel As Single
    Public Shared HoofdschemaScoreregelronde As Single
    Public Shared naam0, naam1, naam2, naam3, speler As String
    ''' <summary>
    ''' After a load this is 13 or 15.
    ''' </summary>
    Public Shared maxscore As Single
End Class
