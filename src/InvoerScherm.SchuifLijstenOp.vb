' Closes the gaps among six participant list boxes so that filled lists sit in the lowest-numbered
' slots. Each list box has a title control and a count field on deel. SchuifLijstenOp visits slots
' 1 to 5 in turn. An empty slot takes the whole contents and title of the highest-numbered
' non-empty list after it, and that source is then cleared and its count set to zero. Once the
' call ends, no empty slot comes before a filled one, but the order is not kept: with lists 2, 3
' and 4 filled and list 1 empty, list 4 moves into slot 1, giving 4, 2, 3.
Partial Public Class InvoerScherm
    Inherits System.Windows.Forms.Form

    Public Sub SchuifLijstenOp()
        'doet de onderste lijsten omhoog
        Dim index As Integer
        ' Slot 1 is handled first and checks its sources from 6 down to 2, so it receives the last
        ' filled list rather than the next one.
        If DeelnemersLijst1.Items.Count = 0 Then
            If Deelnemerslijst6.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst6.Items.Count
                    ' The loop counts from 1 to Count and reads index - 1 because the item
                    ' collection is zero-based, and items are appended in their source order.
                    DeelnemersLijst1.Items.Add(Deelnemerslijst6.Items(index - 1))
                Next index
                ' The title moves with the items so the list keeps its name in its new slot.
                LijstNaam1.Text = LijstNaam6.Text
                LijstNaam6.Text = Nothing
                ' Clearing has to come after the copy loop, because that loop reads from this
                ' source.
                Deelnemerslijst6.Items.Clear()
                ' deel keeps one count per list next to the controls. The source count drops to
                ' zero and the target takes the moved count, so the counts keep matching the list
                ' boxes.
                deel.namenlijst6 = 0
                deel.namenlijst1 = DeelnemersLijst1.Items.Count
            ElseIf Deelnemerslijst5.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst5.Items.Count
                    DeelnemersLijst1.Items.Add(Deelnemerslijst5.Items(index - 1))
                Next index
                LijstNaam1.Text = LijstNaam5.Text
                LijstNaam5.Text = Nothing
                Deelnemerslijst5.Items.Clear()
                deel.namenlijst5 = 0
                deel.namenlijst1 = DeelnemersLijst1.Items.Count
            ElseIf Deelnemerslijst4.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst4.Items.Count
                    DeelnemersLijst1.Items.Add(Deelnemerslijst4.Items(index - 1))
                Next index
                LijstNaam1.Text = LijstNaam4.Text
                LijstNaam4.Text = Nothing
                Deelnemerslijst4.Items.Clear()
                deel.namenlijst4 = 0
                deel.namenlijst1 = DeelnemersLijst1.Items.Count
            ElseIf Deelnemerslijst3.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst3.Items.Count
                    DeelnemersLijst1.Items.Add(Deelnemerslijst3.Items(index - 1))
                Next index
                LijstNaam1.Text = LijstNaam3.Text
                LijstNaam3.Text = Nothing
                Deelnemerslijst3.Items.Clear()
                deel.namenlijst3 = 0
                deel.namenlijst1 = DeelnemersLijst1.Items.Count
            ElseIf Deelnemerslijst2.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst2.Items.Count
                    DeelnemersLijst1.Items.Add(Deelnemerslijst2.Items(index - 1))
                Next index
                LijstNaam1.Text = LijstNaam2.Text
                LijstNaam2.Text = Nothing
                Deelnemerslijst2.Items.Clear()
                deel.namenlijst2 = 0
                deel.namenlijst1 = DeelnemersLijst1.Items.Count

            End If
        End If
        ' Slot 2 is checked after slot 1, so it sees that move. If slot 1 has just taken list 2's
        ' contents, slot 2 is now empty and searches lists 6 down to 3.
        If Deelnemerslijst2.Items.Count = 0 Then
            If Deelnemerslijst6.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst6.Items.Count
                    Deelnemerslijst2.Items.Add(Deelnemerslijst6.Items(index - 1))
                Next index
                LijstNaam2.Text = LijstNaam6.Text
                LijstNaam6.Text = Nothing
                Deelnemerslijst6.Items.Clear()
                deel.namenlijst6 = 0
                deel.namenlijst2 = Deelnemerslijst2.Items.Count
            ElseIf Deelnemerslijst5.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst5.Items.Count
                    Deelnemerslijst2.Items.Add(Deelnemerslijst5.Items(index - 1))
                Next index
                LijstNaam2.Text = LijstNaam5.Text
                LijstNaam5.Text = Nothing
                Deelnemerslijst5.Items.Clear()
                deel.namenlijst5 = 0
                deel.namenlijst2 = Deelnemerslijst2.Items.Count
            ElseIf Deelnemerslijst4.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst4.Items.Count
                    Deelnemerslijst2.Items.Add(Deelnemerslijst4.Items(index - 1))
                Next index
                LijstNaam2.Text = LijstNaam4.Text
                LijstNaam4.Text = Nothing
                Deelnemerslijst4.Items.Clear()
                deel.namenlijst4 = 0
                deel.namenlijst2 = Deelnemerslijst2.Items.Count
            ElseIf Deelnemerslijst3.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst3.Items.Count
                    Deelnemerslijst2.Items.Add(Deelnemerslijst3.Items(index - 1))
                Next index
                LijstNaam2.Text = LijstNaam3.Text
                LijstNaam3.Text = Nothing
                Deelnemerslijst3.Items.Clear()
                deel.namenlijst3 = 0
                deel.namenlijst2 = Deelnemerslijst2.Items.Count
            End If
        End If
        ' Slot 3 looks only at lists 6, 5 and 4. For example, with lists 1, 2, 4 and 5 filled and
        ' lists 3 and 6 empty, slot 3 takes list 5. Slot 4 is then skipped because it still has
        ' items. Slot 5 stays empty because list 6 is empty, which leaves the order 1, 2, 5, 4.
        If Deelnemerslijst3.Items.Count = 0 Then
            If Deelnemerslijst6.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst6.Items.Count
                    Deelnemerslijst3.Items.Add(Deelnemerslijst6.Items(index - 1))
                Next index
                LijstNaam3.Text = LijstNaam6.Text
                LijstNaam6.Text = Nothing
                Deelnemerslijst6.Items.Clear()
                deel.namenlijst6 = 0
                deel.namenlijst3 = Deelnemerslijst3.Items.Count
            ElseIf Deelnemerslijst5.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst5.Items.Count
                    Deelnemerslijst3.Items.Add(Deelnemerslijst5.Items(index - 1))
                Next index
                LijstNaam3.Text = LijstNaam5.Text
                LijstNaam5.Text = Nothing
                Deelnemerslijst5.Items.Clear()
                deel.namenlijst5 = 0
                deel.namenlijst3 = Deelnemerslijst3.Items.Count
            ElseIf Deelnemerslijst4.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst4.Items.Count
                    Deelnemerslijst3.Items.Add(Deelnemerslijst4.Items(index - 1))
                Next index
                LijstNaam3.Text = LijstNaam4.Text
                LijstNaam4.Text = Nothing
                Deelnemerslijst4.Items.Clear()
                deel.namenlijst4 = 0
                deel.namenlijst3 = Deelnemerslijst3.Items.Count
            End If
        End If
        ' Slot 4 can only be filled from list 6 or list 5. If list 5 is used, slot 5 becomes empty
        ' and is checked next.
        If Deelnemerslijst4.Items.Count = 0 Then
            If Deelnemerslijst6.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst6.Items.Count
                    Deelnemerslijst4.Items.Add(Deelnemerslijst6.Items(index - 1))
                Next index
                LijstNaam4.Text = LijstNaam6.Text
                LijstNaam6.Text = Nothing
                Deelnemerslijst6.Items.Clear()
                deel.namenlijst6 = 0
                deel.namenlijst4 = Deelnemerslijst4.Items.Count
            ElseIf Deelnemerslijst5.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst5.Items.Count
                    Deelnemerslijst4.Items.Add(Deelnemerslijst5.Items(index - 1))
                Next index
                LijstNaam4.Text = LijstNaam5.Text
                LijstNaam5.Text = Nothing
                Deelnemerslijst5.Items.Clear()
                deel.namenlijst5 = 0
                deel.namenlijst4 = Deelnemerslijst4.Items.Count
            End If
        End If
        ' This is the last check. List 6 is the only possible source for slot 5, and list 6 is
        ' never a target, so this step only ever empties it.
        If Deelnemerslijst5.Items.Count = 0 Then
            If Deelnemerslijst6.Items.Count <> 0 Then
                For index = 1 To Deelnemerslijst6.Items.Count
                    Deelnemerslijst5.Items.Add(Deelnemerslijst6.Items(index - 1))
                Next index
                LijstNaam5.Text = LijstNaam6.Text
                LijstNaam6.Text = Nothing
                Deelnemerslijst6.Items.Clear()
                deel.namenlijst6 = 0
                ' Slot 5 was empty before the copy, so its count here equals the number of items
                ' list 6 held.
                deel.namenlijst5 = Deelnemerslijst5.Items.Count
            End If
        End If
    End Sub

End Class
