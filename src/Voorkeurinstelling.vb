Option Compare Text

''' <summary>
''' Onderhoud voorkeurinstellingen: the four lines of the install file that CompetitieMenu_Load
''' reads: data folder, event folder, copyright line and whether the change messages show.
''' </summary>
Public Class Voorkeurinstelling
    Const voorkeurbestand As String = "c:\Program Files\Petanque\voorkeur.txt"

    Private Sub Voorkeurinstelling_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim reader As IO.StreamReader = IO.File.OpenText(voorkeurbestand)
        TextBox1.Text = reader.ReadLine()
        TextBox2.Text = reader.ReadLine()
        TextBox3.Text = reader.ReadLine()
        CheckBox1.Checked = (reader.ReadLine() = "True")
        reader.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("Vul eerst de map voor de gegevens en de map voor de wedstrijden in.")
            Exit Sub
        End If
        IO.File.WriteAllLines(voorkeurbestand, {TextBox1.Text, TextBox2.Text, TextBox3.Text, CStr(CheckBox1.Checked)})
        deel.datapad = TextBox1.Text
        deel.evenementenpad = TextBox2.Text
        deel.wijzigingen = CheckBox1.Checked
        ' As in CompetitieMenu_Load, the copyright line heads the printouts of a registered version only.
        If Not deel.illegaal Then deel.koptekst1 = TextBox3.Text
        If Not My.Computer.FileSystem.DirectoryExists(deel.evenementenpad) Then
            My.Computer.FileSystem.CreateDirectory(deel.evenementenpad)
        End If
        If Not My.Computer.FileSystem.DirectoryExists(deel.datapad) Then
            My.Computer.FileSystem.CreateDirectory(deel.datapad)
        End If
        MsgBox("Voorkeurinstellingen opgeslagen.")
    End Sub
End Class
