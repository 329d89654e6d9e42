Option Compare Text

''' <summary>
''' Namen en scores wijzigen: one row per player of hoofdschema with the id, the name and the own
''' and opponent points of every round played.
''' </summary>
Public Class WijzigNamen

    Private Sub WijzigNamen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.ColumnCount = 2 + wedstrijden * 2
        DataGridView1.Columns(0).HeaderText = "Nummer"
        DataGridView1.Columns(0).ReadOnly = True
        DataGridView1.Columns(1).HeaderText = "Naam"
        DataGridView1.Columns(1).Width = 150
        For ronde As Integer = 1 To wedstrijden
            DataGridView1.Columns(ronde * 2).HeaderText = "Ronde" & Str(ronde) & " eigen"
            DataGridView1.Columns(ronde * 2 + 1).HeaderText = "Ronde" & Str(ronde) & " tegen"
        Next
        For sp As Integer = 1 To spelersteller
            Dim rij As New List(Of Object) From {hoofdschema(1, sp), hoofdschema(2, sp)}
            For ronde As Integer = 1 To wedstrijden
                rij.Add(hoofdschema(ronde * 10 + 1, sp))
                rij.Add(hoofdschema(ronde * 10 + 2, sp))
            Next
            DataGridView1.Rows.Add(rij.ToArray)
        Next
    End Sub

    ''' <summary>
    ''' Saves names and points and recomputes each player's differences (rows 64 to 69), their sum
    ''' (row 70) and the rounds won (row 63) as Scores.BevestigInvoer does.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If geblokkeerd = True Then
            MsgBox("Het bestand is geblokkeerd. U kunt de namen en scores niet aanpassen.")
            Exit Sub
        End If
        ' nulscore.inf holds -1 when negative differences count as 0 ("Geen negatieve score").
        Dim nulscore As Single = 0
        If My.Computer.FileSystem.FileExists(evenementenmap + "/nulscore.inf") Then
            nulscore = Val(System.IO.File.ReadAllLines(evenementenmap + "/nulscore.inf")(0))
        End If
        For sp As Integer = 1 To spelersteller
            Dim cellen As DataGridViewCellCollection = DataGridView1.Rows(sp - 1).Cells
            hoofdschema(2, sp) = CStr(cellen(1).Value)
            Dim totaal As Single = 0
            Dim gewonnen As Single = 0
            For ronde As Integer = 1 To wedstrijden
                hoofdschema(ronde * 10 + 1, sp) = CStr(cellen(ronde * 2).Value)
                hoofdschema(ronde * 10 + 2, sp) = CStr(cellen(ronde * 2 + 1).Value)
                If hoofdschema(ronde * 10 + 1, sp) = Nothing Then
                    hoofdschema(63 + ronde, sp) = Nothing
                Else
                    Dim verschil As Single = Val(hoofdschema(ronde * 10 + 1, sp)) - Val(hoofdschema(ronde * 10 + 2, sp))
                    If nulscore = -1 And verschil < 0 Then verschil = 0
                    hoofdschema(63 + ronde, sp) = Str(verschil)
                    totaal = totaal + verschil
                    If verschil > 0 Then gewonnen = gewonnen + 1
                End If
            Next
            hoofdschema(70, sp) = Str(totaal)
            hoofdschema(63, sp) = Str(gewonnen)
        Next
        InvoerScherm.SchrijfHoofdschema()
        MsgBox("De namen en scores zijn opgeslagen.")
    End Sub
End Class
