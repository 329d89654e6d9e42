Option Compare Text

''' <summary>
''' Onderhoud namenlijsten: the *.lst files in datapad that InvoerScherm offers under "Kies hier een
''' bestaande lijst", one name a line.
''' </summary>
Public Class Maaklijsten

    ''' <summary>
    ''' Runs each time the form gains focus, and Button2 and Button3 also call it directly, so the
    ''' combo shows the files now in datapad. Only file names are kept, so every other handler
    ''' rebuilds the path as datapad &amp; "/" &amp; name.
    ''' </summary>
    Private Sub Maaklijsten_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ComboBox1.Items.Clear()
        For Each bestand As System.IO.FileInfo In New System.IO.DirectoryInfo(datapad).GetFiles("*.lst")
            ComboBox1.Items.Add(bestand.Name)
        Next
    End Sub

    ''' <summary>
    ''' Clearing the items can leave Text empty, and VB compares Nothing as "", so this check skips
    ''' the file read. Copying the name into TextBox3 makes a later save overwrite the same file.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text <> Nothing Then
            TextBox3.Text = ComboBox1.Text
            TextBox1.Text = System.IO.File.ReadAllText(datapad & "/" & ComboBox1.Text)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = Nothing
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox3.Text = "" Then
            MsgBox("Vul eerst een naam in voor de namenlijst")
        Else
            ' "leden" is saved as "leden.lst".
            If Microsoft.VisualBasic.Right(TextBox3.Text, 4) <> ".lst" Then
                ' Option Compare Text makes the test above ignore case, so "leden.LST" gets no
                ' second extension.
                TextBox3.Text = TextBox3.Text & ".lst"
            End If
            If My.Computer.FileSystem.DirectoryExists(datapad) = False Then
                My.Computer.FileSystem.CreateDirectory(datapad)
            End If
            ' WriteAllText replaces a file of the same name without asking.
            System.IO.File.WriteAllText(datapad & "/" & TextBox3.Text, TextBox1.Text)
            MsgBox("Namenlijst succesvol opgeslagen !")
            Maaklijsten_Activated(sender, e)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ComboBox1.Text = "" Then
            MsgBox("Kies eerst een namenlijst", , "Foutmelding")
        ElseIf MsgBox("Wilt u de namenlijst " & ComboBox1.Text & " verwijderen?", MsgBoxStyle.YesNo, "Verwijderen") = MsgBoxResult.Yes Then
            ' The file is deleted only after Yes. Both boxes are then emptied, so Button2 refuses
            ' to save until a new name is typed.
            My.Computer.FileSystem.DeleteFile(datapad & "/" & ComboBox1.Text)
            TextBox1.Text = Nothing
            TextBox3.Text = Nothing
            Maaklijsten_Activated(sender, e)
        End If
    End Sub
End Class
