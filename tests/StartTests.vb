''' <summary>
''' Checks the main menu against a fresh working folder made by Ui.Start. It checks the menu's
''' labels, the data and event folders, the install file and a disabled button. It then checks that
''' a koper file whose code does not match its name marks the program illegal, and that each listed
''' form opens with no message box and no thread exception.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MenuStartsFromTheInstallFile()
        Dim menu = Ui.Start()
        Assert.Equal("2.4.1UH", menu.Label3.Text)
        Assert.Equal("NIET GEREGISTREERDE VERSIE", menu.Label8.Text)
        Assert.True(Directory.Exists(deel.datapad) AndAlso Directory.Exists(deel.evenementenpad))
        Assert.Equal("(c) Testclub", File.ReadAllLines("c:\Program Files\Petanque\voorkeur.txt")(2))
        Assert.False(menu.Button9.Enabled)
        menu.Close()
    End Sub

    <Fact>
    Public Sub KoperFileWhoseNameDoesNotMatchItsCodeIsRefused()
        Dim menu = Ui.Start()
        ' "4142" is the code of "AB", not of the name on the first line.
        File.WriteAllLines(deel.datapad & "/koper.txt", {"Jan", "", "4142"})
        menu.ConvertKoper()
        Assert.True(deel.illegaal)
        Assert.StartsWith("NIET Geregistreerd", deel.koptekst)
        menu.Close()
    End Sub

    <Fact>
    Public Sub MenuFormsOpenWithTheirResources()
        Dim menu = Ui.Start()
        For Each scherm As Form In {New InvoerScherm, New Maaklijsten, New Wijzigknoppen, New Voorkeurinstelling, New HelpForm, New Whatnew, New Inschrijflijsten}
            Ui.Toon(scherm)
            scherm.Close()
        Next
        Assert.Contains("2.4.1UH", New Whatnew().TextBox1.Text)
        ' The timer in Ui records the text of every message box, so an empty list means no form
        ' showed one.
        Assert.Empty(Ui.Berichten)
        Assert.Empty(Ui.Fouten)
        menu.Close()
    End Sub
End Class
