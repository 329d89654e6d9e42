''' <summary>
''' Drives the maintenance screens through the Ui helper the way a user would: each test starts the
''' menu with Ui.Start, shows a form, fills its controls and clicks its buttons, then checks the
''' files under deel.datapad and the shared deel fields. The first test carries a list file from
''' Maaklijsten into InvoerScherm and back through saving and deleting. The second saves a data
''' folder in Voorkeurinstelling and expects a new CompetitieMenu to read it again. The third checks
''' that empty names and folders are refused with messages. Answers to confirmation dialogs are set
''' with Ui.Antwoord before the click that asks.
''' </summary>
Public Class OnderhoudTests
    <Fact>
    Public Sub ListSavedInMaaklijstenIsOfferedOnTheEntryScreen()
        Dim menu = Ui.Start()
        Dim lijsten As New Maaklijsten
        Ui.Toon(lijsten)
        lijsten.TextBox1.Text = "Jan" & vbCrLf & "Piet" & vbCrLf & "Kees"
        lijsten.TextBox3.Text = "leden"
        Ui.Klik(lijsten.Button2)
        Assert.True(File.Exists(deel.datapad & "/leden.lst"))
        Dim scherm As New InvoerScherm
        Ui.Toon(scherm)
        Assert.Contains("leden.lst", scherm.ComboBoxLijst.Items.Cast(Of String))
        scherm.ComboBoxLijst.SelectedItem = "leden.lst"
        ' The names are sorted before comparing, so the check holds whatever order the entry
        ' screen gives them.
        Assert.Equal({"Jan", "Kees", "Piet"}, scherm.CheckedListBox1.Items.Cast(Of String).OrderBy(Function(n) n))
        ' Once read there, the list can be saved again.
        lijsten.ComboBox1.SelectedItem = "leden.lst"
        lijsten.TextBox1.Text &= vbCrLf & "Joke"
        Ui.Klik(lijsten.Button2)
        Assert.EndsWith("Joke", File.ReadAllText(deel.datapad & "/leden.lst"))
        ' Deleting asks first; No keeps the list.
        lijsten.ComboBox1.SelectedItem = "leden.lst"
        Ui.Antwoord(DialogResult.No)
        Ui.Klik(lijsten.Button3)
        Assert.True(File.Exists(deel.datapad & "/leden.lst"))
        Ui.Antwoord(DialogResult.Yes)
        Ui.Klik(lijsten.Button3)
        Assert.False(File.Exists(deel.datapad & "/leden.lst"))
        menu.Close()
    End Sub

    <Fact>
    Public Sub SettingSavedInVoorkeurinstellingIsReadAtTheNextStart()
        Dim menu = Ui.Start()
        Dim voorkeur As New Voorkeurinstelling
        Ui.Toon(voorkeur)
        Assert.Equal(deel.datapad, voorkeur.TextBox1.Text)
        Dim nieuw = Environment.CurrentDirectory & "/andere data"
        voorkeur.TextBox1.Text = nieuw
        voorkeur.CheckBox1.Checked = False
        Ui.Klik(voorkeur.Button2)
        Assert.Equal(nieuw, deel.datapad)
        Assert.True(Directory.Exists(nieuw))
        ' Unregistered: the copyright line does not head the printouts.
        Assert.Null(deel.koptekst1)
        ' Clearing datapad means the assert after Show can only pass if the new menu reads the
        ' path back from the stored preference.
        deel.datapad = Nothing
        Dim volgende As New CompetitieMenu
        volgende.Show()
        Assert.Equal(nieuw, deel.datapad)
        Assert.False(deel.wijzigingen)
        volgende.Close()
        menu.Close()
    End Sub

    <Fact>
    Public Sub EmptyFileNameAndEmptyFolderAreRefused()
        Dim menu = Ui.Start()
        Dim lijsten As New Maaklijsten
        Ui.Toon(lijsten)
        lijsten.TextBox1.Text = "Jan"
        Ui.Klik(lijsten.Button2)
        Assert.Empty(Directory.GetFiles(deel.datapad, "*.lst"))
        Dim voorkeur As New Voorkeurinstelling
        Ui.Toon(voorkeur)
        voorkeur.TextBox2.Text = ""
        Ui.Klik(voorkeur.Button2)
        ' The emptied second folder box must leave the second line of the preference file equal to
        ' deel.evenementenpad.
        Assert.Equal(deel.evenementenpad, File.ReadAllLines("c:\Program Files\Petanque\voorkeur.txt")(1))
        Assert.Equal({"Vul eerst een naam in voor de namenlijst", "Vul eerst de map voor de gegevens en de map voor de wedstrijden in."}, Ui.Berichten)
        menu.Close()
    End Sub
End Class
