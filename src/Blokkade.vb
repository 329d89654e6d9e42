Option Compare Text
Public Class Blokkade

    Private Sub Blokkade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If deel.geblokkeerd = False Then
            Blok2.Checked = True ' Nog niet geblokkeerd dus vrijgeven is vanzelfsprekend.
        Else
            Blok1.Checked = True ' Wel geblokkeerd dus met de button kunnen we hem vrijgeven.
        End If
    End Sub

    Private Sub BevestigInvoer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BevestigInvoer.Click
        Dim tekst As String = "De wedstrijd is "
        If Blok1.Checked = True Then ' De wedstrijd moet geblokkeerd worden. We kijken eerst of de stand nog niet compleet is.
            Dim onvolledig As Boolean = False
            Dim wed As Single, sp As Integer
            For wed = 1 To deel.wedstrijden
                For sp = 1 To deel.spelersteller
                    ' Only the own points (row wed * 10 + 1) of each event are checked, and the
                    ' first empty cell is enough to ask for confirmation.
                    If deel.hoofdschema(wed * 10 + 1, sp) = Nothing Then
                        onvolledig = True
                        Exit For
                    End If
                Next
                ' Exit For only leaves the inner loop, so the flag is checked again here to stop
                ' the outer loop too.
                If onvolledig = True Then Exit For
            Next
            Dim reply As Single
            If onvolledig = True Then
                reply = MsgBox("Let op. Niet alle scores zijn ingevuld." & vbCrLf & "Weet u zeker dat u het evenement wilt blokkeren?", MsgBoxStyle.YesNo, "Niet compleet.")
                If reply = vbYes Then
                    deel.geblokkeerd = True
                    tekst &= "geblokkeerd."
                Else
                    ' Answering No unlocks the event instead of keeping its old state.
                    deel.geblokkeerd = False
                    deel.vrijgeven = True
                    tekst &= "vrijgegeven."
                End If
            Else
                deel.geblokkeerd = True
                tekst &= "geblokkeerd."
            End If
        Else ' De wedstrijd moet vrijgeven worden. Hier kunnen geen fouten bij. 
            deel.geblokkeerd = False
            deel.vrijgeven = True
            tekst &= "vrijgegeven."
        End If
        ' Both branches reach this point, so lock.inf is rewritten on every confirm.
        Dim sw As New IO.StreamWriter(deel.evenementenmap & "/lock.inf")
        sw.WriteLine(Str(deel.geblokkeerd))
        sw.Close()
        MsgBox(tekst)
    End Sub


End Class
