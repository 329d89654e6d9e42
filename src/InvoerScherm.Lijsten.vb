' Manages the participant lists on the entry form. Zetin1lijst merges the six two-row player
' arrays in deel into spelers1, shuffles them and resets the list counters so that only list 1
' holds names. Button12 to Button17 each move one list box's names back into the Tussenlijst text
' box and then call Kleurlijst. ComboBox3 loads saved settings from a file under datapad. The six
' LijstNaam boxes share WijzigLijstNaam, which keeps each letter A to Z taken by at most one box;
' the wijzigtLijstNaam flag stops it from running again while it is already working.
Option Compare Text
Imports System.IO
Partial Public Class InvoerScherm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Merges lists 2 to 6 into list 1 and shuffles the result. Afterwards namenlijst1 and
    ''' teamlijst1 hold the total count and the other counters are zero, so code that reads these
    ''' counters sees one list.
    ''' </summary>
    Sub Zetin1lijst()

        statusscherm.Text = "Spelers in 1 lijst zetten."

        ' i reads the source list and j is the next free slot in spelers1. Both start at 1, so the
        ' first loop only walks spelers1 to find its end, leaving j one past its last filled
        ' entry.
        Dim i As Single = 1
        Dim j As Single = 1

        ' Each loop stops at the first empty entry in row 1, so a gap in a source list cuts off
        ' any names after it. Row 2 is copied along with row 1 so the two stay paired.
        While deel.spelers1(1, i) <> Nothing
            deel.spelers1(1, j) = deel.spelers1(1, i)
            deel.spelers1(2, j) = deel.spelers1(2, i)
            i = i + 1
            j = j + 1
        End While

        i = 1
        ' Example: 3 names in list 1 and 2 in list 2 leave j at 4 after the first loop and at 6
        ' after this one. List 2 therefore fills slots 4 and 5.
        While deel.spelers2(1, i) <> Nothing
            deel.spelers1(1, j) = deel.spelers2(1, i)
            deel.spelers1(2, j) = deel.spelers2(2, i)
            i = i + 1
            j = j + 1
        End While

        i = 1
        While deel.spelers3(1, i) <> Nothing
            deel.spelers1(1, j) = deel.spelers3(1, i)
            deel.spelers1(2, j) = deel.spelers3(2, i)
            i = i + 1
            j = j + 1
        End While

        i = 1
        While deel.spelers4(1, i) <> Nothing
            deel.spelers1(1, j) = deel.spelers4(1, i)
            deel.spelers1(2, j) = deel.spelers4(2, i)
            i = i + 1
            j = j + 1
        End While

        i = 1
        While deel.spelers5(1, i) <> Nothing
            deel.spelers1(1, j) = deel.spelers5(1, i)
            deel.spelers1(2, j) = deel.spelers5(2, i)
            i = i + 1
            j = j + 1
        End While

        i = 1
        While deel.spelers6(1, i) <> Nothing
            deel.spelers1(1, j) = deel.spelers6(1, i)
            deel.spelers1(2, j) = deel.spelers6(2, i)
            i = i + 1
            j = j + 1
        End While
        Dim rand1 As Single, rand2 As Single
        Dim tus1 As String, tus2 As String
        i = 1
        ' Ten random swaps of whole entries, both rows together. Each index is drawn from 1 to
        ' j-1, the filled slots only; with j = 6 the formula Int(5 * Rnd() + 1) gives 1 to 5. With
        ' no names, j = 1, so every swap is slot 1 with itself.
        Do 

            'mixen 
            rand1 = Int((j - 1) * Rnd() + 1)
            rand2 = Int((j - 1) * Rnd() + 1)

            tus1 = deel.spelers1(1, rand1)
            tus2 = deel.spelers1(2, rand1)

            deel.spelers1(1, rand1) = deel.spelers1(1, rand2)
            deel.spelers1(2, rand1) = deel.spelers1(2, rand2)

            deel.spelers1(1, rand2) = tus1
            deel.spelers1(2, rand2) = tus2

            i = i + 1
        Loop While i <= 10

        ' Empties slots 1 to 100 of lists 2 to 6 so that they read as empty lists. Entries above
        ' 100 are not touched.
        i = 1
        Do

            For k As Integer = 1 To 2
                deel.spelers2(k, i) = Nothing
                deel.spelers3(k, i) = Nothing
                deel.spelers4(k, i) = Nothing
                deel.spelers5(k, i) = Nothing
                deel.spelers6(k, i) = Nothing
            Next

            i = i + 1
        Loop While i <= 100

        ' j was one past the last filled slot, so j - 1 is the number of merged names; in the
        ' example above this is 5.
        j = j - 1

        deel.namenlijst1 = j
        deel.namenlijst2 = 0
        deel.namenlijst3 = 0
        deel.namenlijst4 = 0
        deel.namenlijst5 = 0
        deel.namenlijst6 = 0

        deel.teamlijst1 = j
        deel.teamlijst2 = 0
        deel.teamlijst3 = 0
        deel.teamlijst4 = 0
        deel.teamlijst5 = 0
        deel.teamlijst6 = 0
    End Sub
  
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Dim i As Integer

        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, True)
        Next i
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        Dim i As Integer

        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)
        Next i
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' gegevens invullen als de gebruiker een deelnemerslijst kiest

        If ComboBox3.Text <> Nothing Then
            ' The file is read line by line in a fixed order: description, name, game, mix option,
            ' ComboBox4, number of matches, deviation and ComboBox2. The settings are taken by
            ' position, so the file must keep this order.
            Using myFile As StreamReader = File.OpenText(datapad & "/" & ComboBox3.Text)
                TextBox1.Text = myFile.ReadLine    ' omschrijving
                ComboBoxNaam.Text = myFile.ReadLine
                ComboBoxSpel.Text = myFile.ReadLine
                ComboBoxMixen.Text = myFile.ReadLine
                ComboBox4.Text = myFile.ReadLine
                ' The line is converted to a number implicitly; a value that is not numeric or
                ' lies outside the track bar's range throws here.
                TrackBarWedstrijden.Value = myFile.ReadLine
                AantalWedstrijden.Text = TrackBarWedstrijden.Value
                ' The label and the wedstrijden field are updated by hand, as in
                ' InvoerScherm_Load, to keep them equal to the track bar.
                wedstrijden = TrackBarWedstrijden.Value
                ComboboxAfwijk.Text = myFile.ReadLine
                ComboBox2.Text = myFile.ReadLine
            End Using
        End If

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        Dim dialoogve As Single
        Dim teruglees1 As String
        Dim j As Integer
        dialoogve = 0

        If Tussenlijst.Lines.Count = 0 Then
            dialoogve = vbYes
        Else
            ' An empty input box skips the question and is treated as Yes, so typed text is only
            ' replaced after asking. Button13 to Button17 repeat this for lists 2 to 6.
            dialoogve = MsgBox("Wilt u de gegevens in de invoerbox wissen?", MsgBoxStyle.YesNo, "Waarschuwing")
        End If

        If dialoogve = vbYes Then
            Tussenlijst.Clear()             'invoerbox wissen

            ' Each item becomes one line ending in vbCrLf, so the text box ends with a line break.
            ' The list box is then cleared, so the names exist only in the text box until they are
            ' added again.
            For j = 0 To DeelnemersLijst1.Items.Count - 1
                teruglees1 = CType(DeelnemersLijst1.Items(j), String)
                Tussenlijst.Text = Tussenlijst.Text & teruglees1 & vbCrLf
            Next

            DeelnemersLijst1.Items.Clear()
            ' Kleurlijst runs after the list has changed, as in every handler from Button12 to
            ' Button17.
            Kleurlijst()

        End If

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Dim dialoogve As Single
        Dim teruglees1 As String
        Dim j As Integer
        dialoogve = 0

        If Tussenlijst.Lines.Count = 0 Then
            dialoogve = vbYes
        Else
            dialoogve = MsgBox("Wilt u de gegevens in de invoerbox wissen?", MsgBoxStyle.YesNo, "Waarschuwing")
        End If

        If dialoogve = vbYes Then
            Tussenlijst.Clear()             'invoerbox wissen

            ' Same steps as Button12, but for list 2.
            For j = 0 To Deelnemerslijst2.Items.Count - 1  ' aan lijsttekst toekennen
                teruglees1 = CType(Deelnemerslijst2.Items(j), String)
                Tussenlijst.Text = Tussenlijst.Text & teruglees1 & vbCrLf  'lijnen samenvoegen
            Next

            Deelnemerslijst2.Items.Clear()  ' deelnemerslijst wissen
            Kleurlijst()

        End If

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        Dim dialoogve As Single
        Dim teruglees1 As String
        Dim j As Integer
        dialoogve = 0

        If Tussenlijst.Lines.Count = 0 Then
            dialoogve = vbYes
        Else
            dialoogve = MsgBox("Wilt u de gegevens in de invoerbox wissen?", MsgBoxStyle.YesNo, "Waarschuwing")
        End If

        If dialoogve = vbYes Then
            Tussenlijst.Clear()
            ' Same steps as Button12, but for list 3.
            For j = 0 To Deelnemerslijst3.Items.Count - 1
                teruglees1 = CType(Deelnemerslijst3.Items(j), String)
                Tussenlijst.Text = Tussenlijst.Text & teruglees1 & vbCrLf
            Next
            Deelnemerslijst3.Items.Clear()
            Kleurlijst()
        End If

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        Dim dialoogve As Single
        Dim teruglees1 As String
        Dim j As Integer
        dialoogve = 0

        If Tussenlijst.Lines.Count = 0 Then
            dialoogve = vbYes
        Else
            dialoogve = MsgBox("Wilt u de gegevens in de invoerbox wissen?", MsgBoxStyle.YesNo, "Waarschuwing")
        End If

        If dialoogve = vbYes Then
            Tussenlijst.Clear()             ' invoerbox wissen

            ' Same steps as Button12, but for list 4.
            For j = 0 To Deelnemerslijst4.Items.Count - 1
                teruglees1 = CType(Deelnemerslijst4.Items(j), String)
                Tussenlijst.Text = Tussenlijst.Text & teruglees1 & vbCrLf
            Next
            Deelnemerslijst4.Items.Clear()
            Kleurlijst()
        End If

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

        Dim dialoogve As Single
        Dim teruglees1 As String
        Dim j As Integer
        dialoogve = 0

        If Tussenlijst.Lines.Count = 0 Then
            dialoogve = vbYes
        Else
            dialoogve = MsgBox("Wilt u de gegevens in de invoerbox wissen?", MsgBoxStyle.YesNo, "Waarschuwing")
        End If

        If dialoogve = vbYes Then
            Tussenlijst.Clear()             ' invoerbox wissen

            ' Same steps as Button12, but for list 5.
            For j = 0 To Deelnemerslijst5.Items.Count - 1
                teruglees1 = CType(Deelnemerslijst5.Items(j), String)
                Tussenlijst.Text = Tussenlijst.Text & teruglees1 & vbCrLf
            Next
            Deelnemerslijst5.Items.Clear()
            Kleurlijst()
        End If

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim dialoogve As Single
        Dim teruglees1 As String
        Dim j As Integer
        dialoogve = 0

        If Tussenlijst.Lines.Count = 0 Then
            dialoogve = vbYes
        Else
            dialoogve = MsgBox("Wilt u de gegevens in de invoerbox wissen?", MsgBoxStyle.YesNo, "Waarschuwing")
        End If

        If dialoogve = vbYes Then
            Tussenlijst.Clear()             'invoerbox wissen

            ' Same steps as Button12, but for list 6.
            For j = 0 To Deelnemerslijst6.Items.Count - 1
                teruglees1 = CType(Deelnemerslijst6.Items(j), String)
                Tussenlijst.Text = Tussenlijst.Text & teruglees1 & vbCrLf
            Next
            Deelnemerslijst6.Items.Clear()
            Kleurlijst()
        End If

    End Sub


    Private Sub InvoerScherm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form starts with 3 matches. The label and wedstrijden are set from the track bar so
        ' all three agree.
        TrackBarWedstrijden.Value = 3
        AantalWedstrijden.Text = TrackBarWedstrijden.Value
        wedstrijden = TrackBarWedstrijden.Value
        Button19.Enabled = False
    End Sub

    ''' <summary>
    ''' Set while WijzigLijstNaam is running. SelectedIndexChanged events raised by its own changes
    ''' to the boxes then return at once instead of starting the method again.
    ''' </summary>
    Private wijzigtLijstNaam As Boolean

    Sub WijzigLijstNaam()
        ' Under Mono adding to or removing from a sorted box moves its selection and raises
        ' SelectedIndexChanged again; the choices are kept here and put back at the end.
        If wijzigtLijstNaam Then Exit Sub
        wijzigtLijstNaam = True
        ' The current choices are saved before any item changes, because adding and removing items
        ' can change what each box shows.
        Dim letters() As ComboBox = {LijstNaam1, LijstNaam2, LijstNaam3, LijstNaam4, LijstNaam5, LijstNaam6}
        Dim gekozen() As String = letters.Select(Function(l) l.Text).ToArray

        Dim tus As String
        Dim j As Integer

        j = 0
        Do
            ' j runs 0 to 25, so Chr(j + 65) gives the letters A to Z. Any letter a box lost in an
            ' earlier pass is put back before the exclusions are applied again.
            tus = Chr(j + 65)

            If LijstNaam1.Items.Contains(tus) = False Then
                LijstNaam1.Items.Add(tus)           'alfabet in namenboxes plaatsen
            End If

            If LijstNaam2.Items.Contains(tus) = False Then
                LijstNaam2.Items.Add(tus)           'alfabet in namenboxes plaatsen
            End If

            If LijstNaam3.Items.Contains(tus) = False Then
                LijstNaam3.Items.Add(tus)           'alfabet in namenboxes plaatsen
            End If

            If LijstNaam4.Items.Contains(tus) = False Then
                LijstNaam4.Items.Add(tus)           'alfabet in namenboxes plaatsen
            End If

            If LijstNaam5.Items.Contains(tus) = False Then
                LijstNaam5.Items.Add(tus)           'alfabet in namenboxes plaatsen
            End If

            If LijstNaam6.Items.Contains(tus) = False Then
                LijstNaam6.Items.Add(tus)           'alfabet in namenboxes plaatsen
            End If

            j = j + 1
        Loop While j <= 25

        ' Each saved choice is removed from the other five boxes, never from its own. Example: if
        ' box 1 holds B and box 2 holds C, box 2 loses B and box 1 loses C, so no letter can be
        ' picked twice.
        LijstNaam2.Items.Remove(gekozen(0))
        LijstNaam3.Items.Remove(gekozen(0))
        LijstNaam4.Items.Remove(gekozen(0))
        LijstNaam5.Items.Remove(gekozen(0))
        LijstNaam6.Items.Remove(gekozen(0))
        LijstNaam1.Items.Remove(gekozen(1))
        LijstNaam3.Items.Remove(gekozen(1))
        LijstNaam4.Items.Remove(gekozen(1))
        LijstNaam5.Items.Remove(gekozen(1))
        LijstNaam6.Items.Remove(gekozen(1))
        LijstNaam1.Items.Remove(gekozen(2))
        LijstNaam2.Items.Remove(gekozen(2))
        LijstNaam4.Items.Remove(gekozen(2))
        LijstNaam5.Items.Remove(gekozen(2))
        LijstNaam6.Items.Remove(gekozen(2))
        LijstNaam1.Items.Remove(gekozen(3))
        LijstNaam2.Items.Remove(gekozen(3))
        LijstNaam3.Items.Remove(gekozen(3))
        LijstNaam5.Items.Remove(gekozen(3))
        LijstNaam6.Items.Remove(gekozen(3))
        LijstNaam1.Items.Remove(gekozen(4))
        LijstNaam2.Items.Remove(gekozen(4))
        LijstNaam3.Items.Remove(gekozen(4))
        LijstNaam4.Items.Remove(gekozen(4))
        LijstNaam6.Items.Remove(gekozen(4))
        LijstNaam1.Items.Remove(gekozen(5))
        LijstNaam2.Items.Remove(gekozen(5))
        LijstNaam3.Items.Remove(gekozen(5))
        LijstNaam4.Items.Remove(gekozen(5))
        LijstNaam5.Items.Remove(gekozen(5))
        ' Each box's choice is selected again by looking up its index. If a saved choice is no
        ' longer in that box's items, IndexOf returns -1 and the box is left with nothing
        ' selected.
        For l As Integer = 0 To 5
            ' Clearing the selection first means the next line always sets it again, even when the
            ' index has not changed.
            letters(l).SelectedIndex = -1
            letters(l).SelectedIndex = letters(l).Items.IndexOf(gekozen(l))
        Next
        wijzigtLijstNaam = False
    End Sub

    ''' <summary>
    ''' All six LijstNaam handlers call the same method, so a change in any box rebuilds the letter
    ''' lists of all six boxes.
    ''' </summary>
    Private Sub LijstNaam1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LijstNaam1.SelectedIndexChanged
        WijzigLijstNaam()
    End Sub

    Private Sub LijstNaam2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LijstNaam2.SelectedIndexChanged
        WijzigLijstNaam()
    End Sub

    Private Sub LijstNaam3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LijstNaam3.SelectedIndexChanged
        WijzigLijstNaam()
    End Sub

    Private Sub LijstNaam4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LijstNaam4.SelectedIndexChanged
        WijzigLijstNaam()
    End Sub

    Private Sub LijstNaam5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LijstNaam5.SelectedIndexChanged
        WijzigLijstNaam()
    End Sub

    Private Sub LijstNaam6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LijstNaam6.SelectedIndexChanged
        WijzigLijstNaam()
    End Sub


End Class
