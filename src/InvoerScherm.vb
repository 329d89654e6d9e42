' Form logic for setting up an event. Pickers are filled from files in datapad and folders in
' evenementenpad, and a chosen .lst file is loaded into a checklist. Checked names are staged as
' text in Tussenlijst, then copied into one of six participant lists picked by radio buttons.
' Kleurlijst keeps each list's caption, colour and shared counters in step after every change, so
' any code that changes list contents should call it afterwards. The shared flag geblokkeerd locks
' most inputs on each activation, and Wisarray empties the shared team and schedule arrays. Option
' Compare Text makes every string test here case-insensitive.
Option Compare Text
Imports System.IO
Partial Public Class InvoerScherm
    Inherits System.Windows.Forms.Form

    Private WithEvents LabelSpel As System.Windows.Forms.Label
   
    ''' <summary>
    ''' Clicking the count label re-syncs it and the shared wedstrijden with the trackbar, just as a
    ''' scroll does; the Integer value is turned into text implicitly.
    ''' </summary>
    Private Sub AantalWedstrijden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AantalWedstrijden.Click


        AantalWedstrijden.Text = TrackBarWedstrijden.Value
        wedstrijden = TrackBarWedstrijden.Value
    End Sub

    ''' <summary>
    ''' Each scroll step copies the trackbar value to both the label and wedstrijden, so dragging to
    ''' 5 leaves both at 5 and wedstrijden always holds the last chosen value.
    ''' </summary>
    Private Sub TrackBarWedstrijden_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarWedstrijden.Scroll

        AantalWedstrijden.Text = TrackBarWedstrijden.Value
        wedstrijden = TrackBarWedstrijden.Value
    End Sub
    ''' <summary>
    ''' Runs on every activation, not only the first, so coming back to this form re-applies the
    ''' lock, reloads the pickers from disk and resets the radio choice to list 1.
    ''' </summary>
    Private Sub InvoerScherm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'opstartinstellingen
        If geblokkeerd = True Then
            ' When geblokkeerd is True the name lists, settings pickers and list buttons are
            ' disabled; ComboBoxLijst, CheckedListBox1, the staging controls, Button8 and the
            ' radio buttons are not in this set and stay usable.
            LijstNaam1.Enabled = False
            LijstNaam2.Enabled = False
            LijstNaam3.Enabled = False
            LijstNaam4.Enabled = False
            LijstNaam5.Enabled = False
            LijstNaam6.Enabled = False
            ComboBox3.Enabled = False
            TextBox1.Enabled = False
            ComboBoxSpel.Enabled = False
            TrackBarWedstrijden.Enabled = False
            ComboBoxNaam.Enabled = False
            ComboboxAfwijk.Enabled = False
            ComboBoxMixen.Enabled = False
            ComboBox4.Enabled = False
            ComboBox2.Enabled = False
            Button12.Enabled = False
            Button11.Enabled = False
            Button13.Enabled = False
            Button14.Enabled = False
            Button15.Enabled = False
            Button16.Enabled = False
            Button17.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
            Button1.Enabled = False
            Button7.Enabled = False
        Else
            ' This branch enables the same set of controls, so a control disabled during a locked
            ' activation becomes usable again once the lock is off.
            LijstNaam1.Enabled = True
            LijstNaam2.Enabled = True
            LijstNaam3.Enabled = True
            LijstNaam4.Enabled = True
            LijstNaam5.Enabled = True
            LijstNaam6.Enabled = True
            ComboBox3.Enabled = True
            TextBox1.Enabled = True
            ComboBoxSpel.Enabled = True
            TrackBarWedstrijden.Enabled = True
            ComboBoxNaam.Enabled = True
            ComboboxAfwijk.Enabled = True
            ComboBoxMixen.Enabled = True
            ComboBox4.Enabled = True
            ComboBox2.Enabled = True
            Button11.Enabled = True
            Button12.Enabled = True
            Button13.Enabled = True
            Button14.Enabled = True
            Button15.Enabled = True
            Button16.Enabled = True
            Button17.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            Button1.Enabled = True
            Button7.Enabled = True
        End If

       

        'Combobox klaarzetten

        Dim sDirectory As New DirectoryInfo(datapad)

        ' Lists are cleared before refilling so repeated activations do not stack duplicate file
        ' names.
        ComboBoxLijst.Items.Clear()

        Dim f1 As FileInfo
        Dim F() = sDirectory.GetFiles("*.lst")
        Dim F2 As FileInfo


        Dim d As DirectoryInfo

        For Each f1 In F
            ' Only the file name is stored; ComboBoxLijst_SelectedValueChanged rebuilds the path
            ' from datapad, so both must refer to the same folder.
            ComboBoxLijst.Items.Add(f1.Name)
        Next
        ComboBox3.Items.Clear()
        ' The array F is reused for the .hfd listing that fills ComboBox3.
        F = sDirectory.GetFiles("*.hfd")
        For Each F2 In F
            ComboBox3.Items.Add(F2.Name)
        Next

        ' Makes list 1 the default target for Button7 each time the form is activated.
        RadioButton1.Checked = True
        ComboBox1.Items.Clear()
        ' Mono selects the item that matches a kept text when the list opens, and loads it again.
        ComboBox1.Text = ""
      
        ' ComboBox1 lists the names of subfolders of evenementenpad, not files.
        Dim di As New IO.DirectoryInfo(evenementenpad)
        Dim diar1 As IO.DirectoryInfo() = di.GetDirectories()
        For Each d In diar1
            ComboBox1.Items.Add(d.Name)
        Next
        

    End Sub

    ''' <summary>
    ''' Replaces CheckedListBox1 with the lines of the chosen .lst file, one item per line with
    ''' blank lines kept. The list is cleared only after the file has opened and its first line was
    ''' read, so an exception from OpenText leaves the old items in place.
    ''' </summary>
    Private Sub ComboBoxLijst_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLijst.SelectedValueChanged

        ' laad lijst met schermen ==============================
        Dim objFile As StreamReader
        Dim textline As String
        objFile = System.IO.File.OpenText(datapad & "/" & ComboBoxLijst.Text)
        textline = objFile.ReadLine
        CheckedListBox1.Items.Clear()
        ' ReadLine returns Nothing at end of file, which ends the loop; an empty file gives an
        ' empty list.
        While Not textline Is Nothing
            CheckedListBox1.Items.Add(textline)
            textline = objFile.ReadLine
        End While
        objFile.Close()
    End Sub
    ''' <summary>
    ''' Appends each checked item plus CRLF to the staging text. Nothing is de-duplicated, so
    ''' pressing twice stages every name twice, and the trailing CRLF leaves an empty last line that
    ''' Button7 skips.
    ''' </summary>
    Private Sub TussenbuttonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TussenbuttonAdd.Click
        Dim item As Object
        For Each item In CheckedListBox1.CheckedItems()
            Tussenlijst.Text = Tussenlijst.Text & item.ToString & vbCrLf
        Next
    End Sub

    Private Sub Wislijst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wislijst.Click
        ' Empties the staging text, so a following Button7 copies no names.
        Tussenlijst.Text = Nothing
    End Sub

    ''' <summary>
    ''' Buttons 1 to 6 each empty one participant list; Kleurlijst then refreshes that list's
    ''' caption, colour and shared counters.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DeelnemersLijst1.Items.Clear()
        Kleurlijst()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Deelnemerslijst2.Items.Clear()
        Kleurlijst()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Deelnemerslijst3.Items.Clear()
        Kleurlijst()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Deelnemerslijst4.Items.Clear()
        Kleurlijst()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Deelnemerslijst5.Items.Clear()
        Kleurlijst()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Deelnemerslijst6.Items.Clear()
        Kleurlijst()
    End Sub

    ''' <summary>
    ''' Has the same body as ComboBoxNaam_SelectedIndexChanged, so changing either picker applies
    ''' one rule; edit both together.
    ''' </summary>
    Private Sub ComboBoxSpel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSpel.SelectedIndexChanged


        ' With naming mode Naam or unset, the three extra pickers are enabled again and a leftover
        ' "Niet nodig" is cleared, so a real value must be chosen.
        If ComboBoxNaam.Text = "Naam" Or ComboBoxNaam.Text = "" Then
            ComboboxAfwijk.Enabled = True
            If ComboboxAfwijk.Text = "Niet nodig" Then
                ComboboxAfwijk.Text = Nothing
            End If
            ComboBoxMixen.Enabled = True
            If ComboBoxMixen.Text = "Niet nodig" Then
                ComboBoxMixen.Text = Nothing
            End If
            ComboBox4.Enabled = True
            If ComboBox4.Text = "Niet nodig" Then
                ComboBox4.Text = Nothing
            End If
        End If


        ' Tete a Tete forces naming mode Team when it was Naam or unset; the notice only appears
        ' while wijzigingen is True.
        If ComboBoxSpel.Text = "Tete a Tete" AndAlso (ComboBoxNaam.Text = "Naam" Or ComboBoxNaam.Text = "") Then
            ComboBoxNaam.Text = "Team"
            If wijzigingen = True Then
                MsgBox("Bij Tete a Tete is elke speler ook zelf" & vbCrLf & "het team. Daarom ingesteld op TEAM.")
            End If
        End If


        ' Team mode disables the three pickers and fills them with "Niet nodig". For example, with
        ' game "Tete a Tete" and naming "", the first block enables them, the second sets Team,
        ' and this block disables them again, leaving them locked with "Niet nodig".
        If ComboBoxNaam.Text = "Team" Then
            ComboboxAfwijk.Enabled = False
            ComboboxAfwijk.Text = "Niet nodig"
            ComboBoxMixen.Enabled = False
            ComboBoxMixen.Text = "Niet nodig"
            ComboBox4.Enabled = False
            ComboBox4.Text = "Niet nodig"
        End If
        
    End Sub

    ''' <summary>
    ''' Runs the same three steps when the naming mode changes; for example, switching from Team to
    ''' Naam in a game other than Tete a Tete re-enables the pickers and clears their placeholders.
    ''' </summary>
    Private Sub ComboBoxNaam_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNaam.SelectedIndexChanged


        If ComboBoxNaam.Text = "Naam" Or ComboBoxNaam.Text = "" Then
            ComboboxAfwijk.Enabled = True
            If ComboboxAfwijk.Text = "Niet nodig" Then
                ComboboxAfwijk.Text = Nothing
            End If
            ComboBoxMixen.Enabled = True
            If ComboBoxMixen.Text = "Niet nodig" Then
                ComboBoxMixen.Text = Nothing
            End If
            ComboBox4.Enabled = True
            If ComboBox4.Text = "Niet nodig" Then
                ComboBox4.Text = Nothing
            End If
        End If


        If ComboBoxSpel.Text = "Tete a Tete" AndAlso (ComboBoxNaam.Text = "Naam" Or ComboBoxNaam.Text = "") Then
            ComboBoxNaam.Text = "Team"
            If wijzigingen = True Then
                MsgBox("Bij Tete a Tete is elke speler ook zelf" & vbCrLf & "het team. Daarom ingesteld op TEAM.")
            End If
        End If


        If ComboBoxNaam.Text = "Team" Then
            ComboboxAfwijk.Enabled = False
            ComboboxAfwijk.Text = "Niet nodig"
            ComboBoxMixen.Enabled = False
            ComboBoxMixen.Text = "Niet nodig"
            ComboBox4.Enabled = False
            ComboBox4.Text = "Niet nodig"
        End If

    End Sub
    ''' <summary>
    ''' Copies staged lines into the list chosen by the radio buttons, replacing its contents, but
    ''' only after confirmation when it already holds names.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim y As Single = 0
        Dim namen As Single = 0
        ' y includes the trailing empty line: "Jan" CRLF "Piet" CRLF gives Lines {"Jan", "Piet",
        ' ""} and y = 3, so the loop runs i = 0 to 2 and adds only Jan and Piet.
        y = (Tussenlijst.Lines.Count)
        If RadioButton1.Checked = True Then
            namen = DeelnemersLijst1.Items.Count

            ' CheckIsVol sets the shared algemeen1: Nothing means go ahead (list empty or the user
            ' chose Yes), 1 means keep the existing names and skip the copy.
            CheckIsVol(namen)
            If algemeen1 = Nothing Then
                DeelnemersLijst1.Items.Clear()
                Dim i As Single
                ' The Single counter is converted implicitly to an Integer index into Lines.
                For i = 0 To y - 1

                    ' In VB a string compared with Nothing is equal when it is "", so blank lines
                    ' are skipped.
                    If Tussenlijst.Lines(i) = Nothing Then

                    Else
                        DeelnemersLijst1.Items.Add(Tussenlijst.Lines(i))

                    End If
                Next i
            End If
        ElseIf RadioButton2.Checked = True Then
            namen = Deelnemerslijst2.Items.Count

            CheckIsVol(namen)
            If algemeen1 = Nothing Then
                Deelnemerslijst2.Items.Clear()

                Dim i As Single
                For i = 0 To y - 1

                    If Tussenlijst.Lines(i) = Nothing Then

                    Else
                        Deelnemerslijst2.Items.Add(Tussenlijst.Lines(i))

                    End If
                Next i
            End If
        ElseIf RadioButton3.Checked = True Then
            namen = Deelnemerslijst3.Items.Count

            CheckIsVol(namen)
            If algemeen1 = Nothing Then
                Deelnemerslijst3.Items.Clear()

                Dim i As Single
                For i = 0 To y - 1

                    If Tussenlijst.Lines(i) = Nothing Then

                    Else
                        Deelnemerslijst3.Items.Add(Tussenlijst.Lines(i))

                    End If
                Next i
            End If
        ElseIf RadioButton4.Checked = True Then
            namen = Deelnemerslijst4.Items.Count

            CheckIsVol(namen)
            If algemeen1 = Nothing Then
                Deelnemerslijst4.Items.Clear()

                Dim i As Single
                For i = 0 To y - 1

                    If Tussenlijst.Lines(i) = Nothing Then

                    Else
                        Deelnemerslijst4.Items.Add(Tussenlijst.Lines(i))

                    End If
                Next i
            End If

        ElseIf RadioButton5.Checked = True Then
            namen = Deelnemerslijst5.Items.Count

            CheckIsVol(namen)
            If algemeen1 = Nothing Then
                Deelnemerslijst5.Items.Clear()

                Dim i As Single
                For i = 0 To y - 1

                    If Tussenlijst.Lines(i) = Nothing Then

                    Else
                        Deelnemerslijst5.Items.Add(Tussenlijst.Lines(i))

                    End If
                Next i
            End If
        ElseIf RadioButton6.Checked = True Then
            namen = Deelnemerslijst6.Items.Count

            CheckIsVol(namen)
            If algemeen1 = Nothing Then
                Deelnemerslijst6.Items.Clear()

                Dim i As Single
                For i = 0 To y - 1

                    If Tussenlijst.Lines(i) = Nothing Then

                    Else
                        Deelnemerslijst6.Items.Add(Tussenlijst.Lines(i))

                    End If
                Next i
            End If

        Else
            ' With no radio button checked nothing is copied, and list 1 is selected so the next
            ' press has a target.
            MsgBox("Kies eerst een lijst" & vbCrLf & "middels de selectieknopjes.")
            RadioButton1.Checked = True
        End If
        ' Runs on every path, including a refused overwrite, so captions and shared counters
        ' always match the lists.
        Kleurlijst()

    End Sub

    ''' <summary>
    ''' The count arrives as Object and the If turns it into a Boolean: 0 means empty and skips the
    ''' question, while any nonzero count asks whether to overwrite.
    ''' </summary>
    Public Sub CheckIsVol(ByVal isvol As Object)

        ' algemeen1 is reset first so a 1 left from an earlier refusal cannot block this call.
        algemeen1 = Nothing
        If isvol Then
            Dim v As Single = 0
            ' The MsgBoxResult is stored in a Single; only Yes leaves algemeen1 at Nothing.
            v = MsgBox("Wilt u de bestaande spelers overschrijven?", MsgBoxStyle.YesNo, "LIJST IS AL GEVULD.")
            If v = vbYes Then
                algemeen1 = Nothing
            Else
                algemeen1 = 1
            End If
        End If


    End Sub
    ''' <summary>
    ''' For each of the six lists, sets Text to a count caption and copies the count into the shared
    ''' namenlijstN and namenlijstNscore. It colours the list light green when it has names and
    ''' sandy brown when empty.
    ''' </summary>
    Private Sub Kleurlijst()
        ' Str puts a space before non-negative numbers, so 3 names give "Aantal namen in de lijst:
        ' 3" with two spaces.
        DeelnemersLijst1.Text = "Aantal namen in de lijst: " & Str(DeelnemersLijst1.Items.Count)
        namenlijst1 = DeelnemersLijst1.Items.Count
        ' The score counter is set back to the name count on every refresh.
        namenlijst1score = namenlijst1
        If DeelnemersLijst1.Items.Count <> 0 Then
            DeelnemersLijst1.BackColor = Color.LightGreen
        Else
            DeelnemersLijst1.BackColor = Color.SandyBrown
        End If
        Deelnemerslijst2.Text = "Aantal namen in de lijst: " & Str(Deelnemerslijst2.Items.Count)
        namenlijst2 = Deelnemerslijst2.Items.Count
        namenlijst2score = namenlijst2
        If Deelnemerslijst2.Items.Count <> 0 Then
            Deelnemerslijst2.BackColor = Color.LightGreen
        Else
            Deelnemerslijst2.BackColor = Color.SandyBrown
        End If
        Deelnemerslijst3.Text = "Aantal namen in de lijst: " & Str(Deelnemerslijst3.Items.Count)
        namenlijst3 = Deelnemerslijst3.Items.Count
        namenlijst3score = namenlijst3
        If Deelnemerslijst3.Items.Count <> 0 Then
            Deelnemerslijst3.BackColor = Color.LightGreen
        Else
            Deelnemerslijst3.BackColor = Color.SandyBrown
        End If
        Deelnemerslijst4.Text = "Aantal namen in de lijst: " & Str(Deelnemerslijst4.Items.Count)
        namenlijst4 = Deelnemerslijst4.Items.Count
        namenlijst4score = namenlijst4
        If Deelnemerslijst4.Items.Count <> 0 Then
            Deelnemerslijst4.BackColor = Color.LightGreen
        Else
            Deelnemerslijst4.BackColor = Color.SandyBrown
        End If
        Deelnemerslijst5.Text = "Aantal namen in de lijst: " & Str(Deelnemerslijst5.Items.Count)
        namenlijst5 = Deelnemerslijst5.Items.Count
        namenlijst5score = namenlijst5
        If Deelnemerslijst5.Items.Count <> 0 Then
            Deelnemerslijst5.BackColor = Color.LightGreen
        Else
            Deelnemerslijst5.BackColor = Color.SandyBrown
        End If
        Deelnemerslijst6.Text = "Aantal namen in de lijst: " & Str(Deelnemerslijst6.Items.Count)
        namenlijst6 = Deelnemerslijst6.Items.Count
        namenlijst6score = namenlijst6
        If Deelnemerslijst6.Items.Count <> 0 Then
            Deelnemerslijst6.BackColor = Color.LightGreen
        Else
            Deelnemerslijst6.BackColor = Color.SandyBrown
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' Empties only the checklist of loaded entries; staged text in Tussenlijst is left as it
        ' is.
        CheckedListBox1.Items.Clear()
    End Sub
    ''' <summary>
    ''' Sets the shared team, player and schedule arrays and counters to Nothing, showing a status
    ''' text first. The loops start at 1, so index 0 is never cleared, and each array must reach at
    ''' least its loop bounds or the call throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub Wisarray()
        statusscherm.Text = "alle velden schoonmaken."
        For i As Integer = 1 To 600
            For ii As Integer = 1 To 25
                ' team1 is cleared over 600 entries in its second dimension, while team2 to team6
                ' are cleared only up to 100.
                team1(ii, i) = Nothing
            Next
        Next

        For i As Integer = 1 To 100

            For ii As Integer = 1 To 25
                team2(ii, i) = Nothing
                team3(ii, i) = Nothing
                team4(ii, i) = Nothing
                team5(ii, i) = Nothing
                team6(ii, i) = Nothing
            Next
        Next

        teamlijst1 = Nothing
        teamlijst2 = Nothing
        teamlijst3 = Nothing
        teamlijst4 = Nothing
        teamlijst5 = Nothing
        teamlijst6 = Nothing
        For i As Integer = 1 To 100
            For ii As Integer = 1 To 2

                ' The spelers arrays are cleared over two columns for 100 entries each.
                spelers1(ii, i) = Nothing
                spelers2(ii, i) = Nothing
                spelers3(ii, i) = Nothing
                spelers4(ii, i) = Nothing
                spelers5(ii, i) = Nothing
                spelers6(ii, i) = Nothing

            Next
        Next
        For i As Integer = 1 To 600
            For ii As Integer = 1 To 75
                hoofdschema(ii, i) = Nothing
            Next
        Next
        For i As Integer = 1 To 600
            For ii As Integer = 1 To 7
                ' teamlijst has the large range first (600 by 7), unlike the other arrays, which
                ' put the small range first.
                teamlijst(i, ii) = Nothing
            Next
        Next
        For i As Integer = 1 To 12
            For ii As Integer = 1 To 300
                schema1(i, ii) = Nothing
            Next
        Next
        ' The shared player counter is reset last, after every array has been emptied.
        spelersteller = Nothing
    End Sub
End Class
