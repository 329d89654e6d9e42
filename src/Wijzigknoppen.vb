' Lets the user fill in eight tournament preference fields, save them as a ".hfd" text file in the
' folder held in datapad, and load such a file back into the form. Saving writes one field per
' line in a fixed order, and loading reads the lines back in that same order, so the two handlers
' must change together. The file list is rebuilt each time the form is activated. The name and
' game handlers enable or disable three combo boxes and fill them with "Niet nodig" when teams are
' chosen. Option Compare Text makes every string comparison in this file case-insensitive.
Option Compare Text

Public Class Wijzigknoppen
    Private Sub TrackBarWedstrijden_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarWedstrijden.Scroll
        ' The Integer slider value is converted to text implicitly, so the label always shows the
        ' current number of matches.
        AantalWedstrijden.Text = (TrackBarWedstrijden.Value)
    End Sub

    Private Sub AantalWedstrijden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AantalWedstrijden.Click
        AantalWedstrijden.Text = (TrackBarWedstrijden.Value)
    End Sub

    ''' <summary>
    ''' Clears all fields and puts the slider back to its default of 3.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = Nothing
        ComboBoxNaam.Text = Nothing
        ComboBoxSpel.Text = Nothing
        ComboBoxMixen.Text = Nothing
        ComboBox4.Text = Nothing
        TrackBarWedstrijden.Value = 3
        AantalWedstrijden.Text = (TrackBarWedstrijden.Value)
        ' wedstrijden is declared outside this class and must stay equal to the slider, so every
        ' place that sets the slider also sets it.
        wedstrijden = TrackBarWedstrijden.Value
        ComboboxAfwijk.Text = Nothing
        ComboBox2.Text = Nothing
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim reeds As Object
        Dim gevonden As Single
        Dim toev As Boolean
        Dim sysinf As String = Nothing
        ' The line order here must match the ReadLine order in ComboBox1_SelectedIndexChanged. The
        ' sixth line holds the slider value as the label's text. WriteLine adds one more line end
        ' after the last field, but the reader reads only eight lines, so the extra empty line is
        ' ignored.
        sysinf = sysinf & TextBox1.Text & vbCrLf
        sysinf = sysinf & ComboBoxNaam.Text & vbCrLf
        sysinf = sysinf & ComboBoxSpel.Text & vbCrLf
        sysinf = sysinf & ComboBoxMixen.Text & vbCrLf
        sysinf = sysinf & ComboBox4.Text & vbCrLf
        sysinf = sysinf & AantalWedstrijden.Text & vbCrLf
        sysinf = sysinf & ComboboxAfwijk.Text & vbCrLf
        sysinf = sysinf & ComboBox2.Text & vbCrLf
        ' toev starts True and turns False when the typed name matches a listed file. It is set
        ' back to True only if the user confirms the overwrite.
        toev = True
        For Each reeds In ComboBox1.Items
            ' With Option Compare Text, names that differ only in case count as the same file.
            ' A name typed without ".hfd" is saved with it below.
            If reeds = TextBox3.Text Or reeds = TextBox3.Text & ".hfd" Then toev = False
        Next
        If toev = False Then
            ' The MsgBoxResult is stored in a Single and compared with vbYes. Any other answer
            ' leaves toev False and skips the save.
            gevonden = MsgBox("Wilt u de bestaande voorkeursinfo vervangen?", MsgBoxStyle.YesNo, "Bestand bestaat al !")
            If gevonden = vbYes Then toev = True
        End If
        If toev = True Then
            If TextBox3.Text = "" Then
                MsgBox("Vul eerst een naam in voor de nieuwe voorkeursinfo")
            Else
                'testen of er wel een .hfd is
                Dim testen As String = Microsoft.VisualBasic.Right(TextBox3.Text, 4)
                ' Option Compare Text makes this case-insensitive, so ".HFD" also counts.
                ' "toernooi" is saved as "toernooi.hfd".
                If testen <> ".hfd" Then
                    TextBox3.Text = TextBox3.Text & ".hfd"
                End If
                'De gegevens wegschrijven
                If My.Computer.FileSystem.DirectoryExists(datapad) = False Then
                    My.Computer.FileSystem.CreateDirectory(datapad)
                End If
                ' This StreamWriter constructor overwrites an existing file instead of appending,
                ' which is how the confirmed "replace" takes effect.
                Dim file As New System.IO.StreamWriter(datapad & "/" & TextBox3.Text)
                file.WriteLine(sysinf)
                file.Close()
                MsgBox("Bestand succesvol opgeslagen !")
            End If
        End If
        sysinf = Nothing
    End Sub

    Private Sub Wijzigknoppen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono draws the wrapped lines of a text with CR LF line ends over earlier lines.
        TextBox2.Text = TextBox2.Text.Replace(vbCrLf, Environment.NewLine)
    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus. Clearing the list first keeps names from
    ''' being added twice.
    ''' </summary>
    Private Sub Wijzigknoppen_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'bestandnaam invoeren van de bestanden in aanwezig
        Dim dateidirect As New System.IO.DirectoryInfo(datapad)
        ComboBox1.Items.Clear()
        Dim files As System.IO.FileInfo() = dateidirect.GetFiles("*.hfd")
        Dim dateiinfo As System.IO.FileInfo
        For Each dateiinfo In files
            ComboBox1.Items.Add(dateiinfo.Name)
        Next
    End Sub

    ''' <summary>
    ''' The selected name is copied to TextBox3, so pressing save again targets the same file and
    ''' asks for confirmation.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        'uitlezen van de systeeminfo
        Dim bestand As String = ComboBox1.Text
        TextBox3.Text = ComboBox1.Text
        ' For strings, Nothing compares as the empty string, so this only checks that a name is
        ' selected.
        If bestand <> Nothing Then
            Using file As System.IO.StreamReader = System.IO.File.OpenText(datapad & "/" & bestand)
                TextBox1.Text = file.ReadLine
                ComboBoxNaam.Text = file.ReadLine
                ComboBoxSpel.Text = file.ReadLine
                ComboBoxMixen.Text = file.ReadLine
                ComboBox4.Text = file.ReadLine
                ' The sixth line is converted to Integer implicitly. Text that is not a number, or
                ' a value outside the slider's range, throws here.
                TrackBarWedstrijden.Value = file.ReadLine
                AantalWedstrijden.Text = (TrackBarWedstrijden.Value)
                wedstrijden = TrackBarWedstrijden.Value
                ComboboxAfwijk.Text = file.ReadLine
                ComboBox2.Text = file.ReadLine
            End Using
        Else
            MsgBox("Kies eerst een bestand", , "Foutmelding")
        End If
    End Sub

    ''' <summary>
    ''' There are three steps. The first re-enables the fields and clears any "Niet nodig" while no
    ''' name mode is chosen. The second forces "Team" for Tete a Tete, showing the message only when
    ''' wijzigingen is True. The third disables the fields for Team.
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
    ''' Same body as ComboBoxNaam_SelectedIndexChanged, so the rules apply whichever box changes.
    ''' Keep the two handlers identical.
    ''' </summary>
    Private Sub ComboBoxSpel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSpel.SelectedIndexChanged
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
        ' Example: Spel "Tete a Tete" with Naam empty. Step one enables and clears the three
        ' boxes, step two sets Naam to "Team", and this step disables them showing "Niet nodig".
        If ComboBoxNaam.Text = "Team" Then
            ComboboxAfwijk.Enabled = False
            ComboboxAfwijk.Text = "Niet nodig"
            ComboBoxMixen.Enabled = False
            ComboBoxMixen.Text = "Niet nodig"
            ComboBox4.Enabled = False
            ComboBox4.Text = "Niet nodig"
        End If
    End Sub
End Class
