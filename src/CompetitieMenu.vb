' Main menu form that opens the program's other windows and prepares shared settings on load. Load
' reads a preferences file at a fixed path into fields of deel, then calls ConvertKoper, which
' depends on the data path just read, to set the registration flag and header texts. After that it
' creates the event and data folders if they are missing. Most buttons open a fresh instance of
' another form on each click; only the player-entry window is kept in a field and reused. With
' Option Compare Text, the "True" test and the name check in ConvertKoper ignore case.
Option Compare Text
Option Strict On
Public Class CompetitieMenu
    ''' <summary>
    ''' Single instance kept for the life of the menu, so player entry is never opened twice by this
    ''' form.
    ''' </summary>
    Dim Invoer As New InvoerScherm
    Private Sub SpelersInvoeren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpelersInvoeren.Click
        ' When deel.invoer is set, the existing window is restored from minimized instead of
        ' calling Show again.
        If deel.invoer Then
            Invoer.WindowState = FormWindowState.Normal
        Else
            Invoer.Show()
        End If
    End Sub

    ''' <summary>
    ''' A new HelpForm is created on every click, so repeated clicks open several help windows; the
    ''' other buttons below work the same way.
    ''' </summary>
    Private Sub Helpknop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Helpknop.Click
        Dim Help As New HelpForm
        Help.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Namen As New Maaklijsten
        Namen.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Deelnemerslijsten As New ToonDeelnemersScoreLijsten
        Deelnemerslijsten.Show()
    End Sub

    ''' <summary>
    ''' With no players counted, it disables every button that needs player data; player entry,
    ''' help, Button1, Voorkeurbutton, Button6, Button7 and Button12 stay usable. Nothing here
    ''' enables them again, since Load runs once.
    ''' </summary>
    Private Sub CompetitieMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'check of er spelernamen ingevuld zijn. 
        'zo niet, schakel naar niet selecteerbaar.
        If deel.spelersteller = 0 Then
            Button2.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            Controle.Enabled = False
            Button8.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = False
            Button11.Enabled = False
            loting.Enabled = False
        End If
        'reset geblokkeerd. Als wel geblokkeerd , dan nog naar schermm.
        deel.geblokkeerd = False
        'check if voorkeur textfile present
        If Not My.Computer.FileSystem.FileExists("c:\Program Files\Petanque\voorkeur.txt") Then
            ' End stops the whole application at once, so nothing below runs without the
            ' preferences file.
            MsgBox("Niet alle gewenste opstartbestanden zijn gevonden." & vbCrLf & _
            "Het programma kan niet starten." & vbCrLf & _
            "Mogelijke oplossing:" & vbCrLf & _
            "Het programma is niet geinstalleerd in" & vbCrLf & _
            "c:/program files/petanque." & vbCrLf & _
            "Installeer het programma in de goede map" & vbCrLf & _
            "en probeer het nog eens." & vbCrLf & _
            "Blijft het probleem, meld dit dan aan de programmeur.")
            End

        End If
        Dim reader As IO.StreamReader
        reader = IO.File.OpenText("c:\Program Files\Petanque\voorkeur.txt")
        deel.datapad = reader.ReadLine()
        deel.evenementenpad = reader.ReadLine()
        Dim lichtkopieerrecht As String = reader.ReadLine
        Dim wijzigtxt As String = reader.ReadLine
        ' Because of Option Compare Text, "true" or "TRUE" also sets the flag; any other text, or
        ' a missing line, gives False.
        If wijzigtxt = "True" Then
            deel.wijzigingen = True
        Else
            deel.wijzigingen = False
        End If
        reader.Close()

        ' The logo is looked up in the data path just read, so that path must be set before this
        ' line.
        PictureBox1.ImageLocation = deel.datapad & "/" & "logo.jpg"
        Label3.Text = "2.4.1UH"
        Me.Text = "Petanque Manager. Versie " & Label3.Text & "            HOOFDMENU"
        'registracieinfo ophalen
        ConvertKoper()

        ' deel.illegaal and deel.illegaaltekst are set by ConvertKoper just above.
        If deel.illegaal Then
            Label8.Text = "NIET GEREGISTREERDE VERSIE"
        Else
            Label8.Text = deel.illegaaltekst
        End If


        'koptekst bepalen
        If deel.illegaal Then
            deel.koptekst = deel.illegaaltekst
        Else
            deel.koptekst = deel.illegaaltekst
            deel.koptekst1 = lichtkopieerrecht
        End If

        ' The folders are created after ConvertKoper has run, so on a first start the buyer file
        ' cannot be there yet and the unregistered path is taken.
        If Not My.Computer.FileSystem.DirectoryExists(deel.evenementenpad) Then
            My.Computer.FileSystem.CreateDirectory(deel.evenementenpad)
        End If
        If Not My.Computer.FileSystem.DirectoryExists(deel.datapad) Then
            My.Computer.FileSystem.CreateDirectory(deel.datapad)

        End If
    End Sub
    ''' <summary>
    ''' Reads the buyer file from the data path: line one is the name, line three a hex code. Each
    ''' pair of hex digits becomes one ASCII character, and the copy counts as registered only when
    ''' the result equals the name. For example, code "4142" decodes to bytes 0x41, 0x42, giving
    ''' "AB", which matches the name "ab" because of Option Compare Text.
    ''' </summary>
    Public Sub ConvertKoper()
        Dim codetekst As String = "illegaal"
        Dim kopernaam As String = "illegaal"
        deel.illegaal = False
        Dim kopertxt As String = "koper.txt"
        ' One-byte buffer, refilled for each hex pair before it is turned into a character.
        Dim key(0) As Byte
        key(0) = &H0
        Dim i As Integer


        If Not My.Computer.FileSystem.FileExists(deel.datapad & "/" & kopertxt) Then
            deel.illegaal = True
            kopernaam = "illegaal"
            codetekst = "446520426F6B6B6573636869657465727320426F786D656572"
        Else
            Dim reader As IO.StreamReader
            reader = IO.File.OpenText(deel.datapad & "/" & kopertxt)
            kopernaam = reader.ReadLine()
            codetekst = reader.ReadLine()
            ' The second line is read and then overwritten, so only the third line is used as the
            ' code.
            codetekst = reader.ReadLine()
            reader.Close()
        End If
        ' In Visual Basic, a string compared with Nothing equals an empty string, so an empty
        ' third line also leads here.
        If codetekst = Nothing Then
            deel.illegaal = True
            kopernaam = "illegaal"
            codetekst = "446520426F6B6B6573636869657465727320426F786D656572"
        End If
        ' kopertxt is reused to collect the decoded text; concatenating onto Nothing starts it as
        ' empty.
        kopertxt = Nothing
        ' A code of odd length makes the last Substring throw, and a non-hex pair makes
        ' Convert.ToByte throw.
        For i = 0 To codetekst.Length - 1 Step 2
            key(0) = Convert.ToByte(codetekst.Substring(i, 2), 16)
            kopertxt = kopertxt + New String(System.Text.Encoding.ASCII.GetChars(key))
        Next
        If kopernaam = kopertxt Then deel.illegaal = False Else deel.illegaal = True
        ' On a match, the decoded name becomes the header text.
        deel.illegaaltekst = kopertxt
        ' On a mismatch, the fixed code is decoded the same way and placed inside the unregistered
        ' message.
        If deel.illegaal Then
            kopernaam = "illegaal"
            codetekst = "446520426F6B6B6573636869657465727320426F786D656572"
            kopertxt = Nothing
            ReDim key(0)
            key(0) = &H0
            For i = 0 To codetekst.Length - 1 Step 2
                key(0) = Convert.ToByte(codetekst.Substring(i, 2), 16)
                kopertxt = kopertxt + New String(System.Text.Encoding.ASCII.GetChars(key))
            Next
            deel.illegaaltekst = "NIET Geregistreerd:(van " & kopertxt & "). Registreer uw versie op www.registratie.example/petanque."
        End If
        ' Load assigns koptekst again after this call.
        deel.koptekst = deel.illegaaltekst
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim teamlijst As New Teamlijsten
        teamlijst.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim team As New ToonTeam
        team.Show()
    End Sub

    Private Sub Voorkeurbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Voorkeurbutton.Click
        Dim wijzig As New Wijzigknoppen
        wijzig.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim schema As New Speelschema
        schema.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim inschrijfformulier As New Inschrijflijsten
        inschrijfformulier.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim voorkeur As New Voorkeurinstelling
        voorkeur.Show()
    End Sub

    Private Sub Controle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Controle.Click
        Dim controleblad As New Controleschema
        controleblad.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim kaartje As New Kaartjes
        kaartje.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim scoreform As New Scores
        scoreform.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim blokkade As New Blokkade
        blokkade.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim wijzignm As New WijzigNamen
        wijzignm.Show()
    End Sub

    ''' <summary>
    ''' The local variable has the same name as the form type; each click shows a new lottery
    ''' window.
    ''' </summary>
    Private Sub loting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loting.Click
        Dim Verloting As New Verloting
        Verloting.Show()

    End Sub

    ''' <summary>
    ''' Like the other buttons, this opens a new instance on every click.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim nieuws As New Whatnew
        nieuws.Show()
    End Sub
End Class
