Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The nine checks are separate Ifs, but SelectedIndex has only one value, so at most one
    ''' branch runs. With no selection the index is -1, no branch runs, and Number and the controls
    ''' keep their previous state.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

        ' Every branch calls Clear() before making its own controls visible, so the Visible = True
        ' settings come last and override anything Clear() set.
        If ListBox2.SelectedIndex = 0 Then
            Clear()
            ' Each index shows its own diagram, numbered one higher than the index: index 0 shows
            ' Pccase1 and index 8 shows Pccase9.
            Pccase1.Visible = True
            ' Each input is a pair, LbX with TxtX, and the two are always made visible together so
            ' no text box appears without its label.
            TxtP.Visible = True
            LbP.Visible = True
            Txtba.Visible = True
            Lbba.Visible = True
            TxtL.Visible = True
            LbL.Visible = True
            TxtE.Visible = True
            LbE.Visible = True
            TxtI.Visible = True
            LbI.Visible = True
            ' The left column puts labels at x = 8 and their text boxes at x = 35. Rows step down
            ' 25 pixels from y = 25, so row 1 is at 25, row 2 at 50 and row 3 at 75.
            LbP.Location = New Point(8, 25)
            TxtP.Location = New Point(35, 25)
            ' Only the cases with a distance input (indexes 0, 2 and 7) put it in row 2 at y = 50.
            ' That pushes the span down to row 3 at y = 75, while the other cases keep the span in
            ' row 2.
            Lbba.Location = New Point(8, 50)
            Txtba.Location = New Point(35, 50)
            LbL.Location = New Point(8, 75)
            TxtL.Location = New Point(35, 75)

            ' The right column holds LbE/TxtE at (95, 25)/(120, 25) and LbI/TxtI at (95, 50)/(120,
            ' 50). All nine branches set these same four points, so moving them means editing
            ' every branch.
            LbE.Location = New Point(95, 25)
            TxtE.Location = New Point(120, 25)

            LbI.Location = New Point(95, 50)
            TxtI.Location = New Point(120, 50)

            ' The codes are tied to the list order. Reordering or inserting list items changes
            ' which diagram, inputs and code belong to each index.
            Number = 91

        End If
        ' Index 1 has Txtq in row 1 and TxtL in row 2, with nothing in row 3. Indexes 3, 6 and 8
        ' repeat this exact set and layout, differing only in the diagram and Number.
        If ListBox2.SelectedIndex = 1 Then
            Clear()
            Pccase2.Visible = True
            Txtq.Visible = True
            Lbq.Visible = True
            TxtL.Visible = True
            LbL.Visible = True
            TxtE.Visible = True
            LbE.Visible = True
            TxtI.Visible = True
            LbI.Visible = True
            ' Lbq/Txtq take the same row 1 points (8, 25)/(35, 25) that LbP/TxtP use in indexes 0
            ' and 5 and LbM/TxtM use in index 4. No branch makes two of these pairs visible, so
            ' they never overlap.
            Lbq.Location = New Point(8, 25)
            Txtq.Location = New Point(35, 25)
            LbL.Location = New Point(8, 50)
            TxtL.Location = New Point(35, 50)

            LbE.Location = New Point(95, 25)
            TxtE.Location = New Point(120, 25)

            LbI.Location = New Point(95, 50)
            TxtI.Location = New Point(120, 50)
            ' Each code follows 91 + SelectedIndex; for example, index 1 gives 92 and index 8
            ' gives 99.
            Number = 92
        End If
        ' Index 2 uses the same inputs and positions as index 7: Txtq in row 1, Txtba in row 2 and
        ' TxtL in row 3.
        If ListBox2.SelectedIndex = 2 Then
            Clear()
            Pccase3.Visible = True
            Txtq.Visible = True
            Lbq.Visible = True
            Txtba.Visible = True
            Lbba.Visible = True
            TxtL.Visible = True
            LbL.Visible = True
            TxtE.Visible = True
            LbE.Visible = True
            TxtI.Visible = True
            LbI.Visible = True
            Lbq.Location = New Point(8, 25)
            Txtq.Location = New Point(35, 25)
            Lbba.Location = New Point(8, 50)
            Txtba.Location = New Point(35, 50)
            LbL.Location = New Point(8, 75)
            TxtL.Location = New Point(35, 75)

            LbE.Location = New Point(95, 25)
            TxtE.Location = New Point(120, 25)

            LbI.Location = New Point(95, 50)
            TxtI.Location = New Point(120, 50)
            Number = 93
        End If
        ' Index 3 matches index 1 control for control, so a layout change to one of these cases
        ' usually needs the same edit in indexes 1, 6 and 8.
        If ListBox2.SelectedIndex = 3 Then
            Clear()
            Pccase4.Visible = True
            Txtq.Visible = True
            Lbq.Visible = True
            TxtL.Visible = True
            LbL.Visible = True
            TxtE.Visible = True
            LbE.Visible = True
            TxtI.Visible = True
            LbI.Visible = True
            Lbq.Location = New Point(8, 25)
            Txtq.Location = New Point(35, 25)
            LbL.Location = New Point(8, 50)
            TxtL.Location = New Point(35, 50)

            LbE.Location = New Point(95, 25)
            TxtE.Location = New Point(120, 25)

            LbI.Location = New Point(95, 50)
            TxtI.Location = New Point(120, 50)

            ' Index 3 gives 91 + 3 = 94.
            Number = 94
        End If
        ' Index 4 has the same row 2 and right column as index 1, but with TxtM in row 1 in place
        ' of Txtq.
        If ListBox2.SelectedIndex = 4 Then
            Clear()
            Pccase5.Visible = True
            TxtM.Visible = True
            LbM.Visible = True
            TxtL.Visible = True
            LbL.Visible = True
            TxtE.Visible = True
            LbE.Visible = True
            TxtI.Visible = True
            LbI.Visible = True

            ' This is the only case that uses the moment input, and it takes the load slot in row
            ' 1.
            LbM.Location = New Point(8, 25)
            TxtM.Location = New Point(35, 25)
            LbL.Location = New Point(8, 50)
            TxtL.Location = New Point(35, 50)

            LbE.Location = New Point(95, 25)
            TxtE.Location = New Point(120, 25)

            LbI.Location = New Point(95, 50)
            TxtI.Location = New Point(120, 50)

            Number = 95
        End If
        ' Index 5 shows the same TxtP pair as index 0 but leaves out Txtba.
        If ListBox2.SelectedIndex = 5 Then
            Clear()
            Pccase6.Visible = True
            ' This point-load case has no distance input, so the span moves up to y = 50.
            TxtP.Visible = True
            LbP.Visible = True
            TxtL.Visible = True
            LbL.Visible = True
            TxtE.Visible = True
            LbE.Visible = True
            TxtI.Visible = True
            LbI.Visible = True
            LbP.Location = New Point(8, 25)
            TxtP.Location = New Point(35, 25)
            ' TxtL sits at y = 50 here, not at y = 75 as in index 0, so the row 3 position stays
            ' empty.
            LbL.Location = New Point(8, 50)
            TxtL.Location = New Point(35, 50)

            LbE.Location = New Point(95, 25)
            TxtE.Location = New Point(120, 25)

            LbI.Location = New Point(95, 50)
            TxtI.Location = New Point(120, 50)

            Number = 96
        End If
        ' Index 6 is the third of the four cases using only Txtq, TxtL, TxtE and TxtI in the index
        ' 1 layout.
        If ListBox2.SelectedIndex = 6 Then
            Clear()
            Pccase7.Visible = True
            Txtq.Visible = True
            Lbq.Visible = True
            TxtL.Visible = True
            LbL.Visible = True
            TxtE.Visible = True
            LbE.Visible = True
            TxtI.Visible = True
            LbI.Visible = True
            Lbq.Location = New Point(8, 25)
            Txtq.Location = New Point(35, 25)
            LbL.Location = New Point(8, 50)
            TxtL.Location = New Point(35, 50)

            LbE.Location = New Point(95, 25)
            TxtE.Location = New Point(120, 25)

            LbI.Location = New Point(95, 50)
            TxtI.Location = New Point(120, 50)

            Number = 97
        End If
        ' Index 7 repeats the layout of index 2, including TxtL pushed to row 3 by Txtba.
        If ListBox2.SelectedIndex = 7 Then
            Clear()
            Pccase8.Visible = True
            Txtq.Visible = True
            Lbq.Visible = True
            Txtba.Visible = True
            Lbba.Visible = True
            TxtL.Visible = True
            LbL.Visible = True
            TxtE.Visible = True
            LbE.Visible = True
            TxtI.Visible = True
            LbI.Visible = True
            Lbq.Location = New Point(8, 25)
            Txtq.Location = New Point(35, 25)
            Lbba.Location = New Point(8, 50)
            Txtba.Location = New Point(35, 50)
            ' Txtba holds row 2, so TxtL must be placed at y = 75; putting it at y = 50 would
            ' stack it on top of Txtba.
            LbL.Location = New Point(8, 75)
            TxtL.Location = New Point(35, 75)

            LbE.Location = New Point(95, 25)
            TxtE.Location = New Point(120, 25)

            LbI.Location = New Point(95, 50)
            TxtI.Location = New Point(120, 50)

            Number = 98
        End If
        ' Index 8 is the highest index with a branch. A tenth list item (index 9) would match
        ' nothing and behave like no selection, keeping the previous Number and controls.
        If ListBox2.SelectedIndex = 8 Then
            Clear()
            Pccase9.Visible = True
            Txtq.Visible = True
            Lbq.Visible = True
            TxtL.Visible = True
            LbL.Visible = True
            TxtE.Visible = True
            LbE.Visible = True
            TxtI.Visible = True
            LbI.Visible = True
            Lbq.Location = New Point(8, 25)
            Txtq.Location = New Point(35, 25)
            LbL.Location = New Point(8, 50)
            TxtL.Location = New Point(35, 50)

            LbE.Location = New Point(95, 25)
            TxtE.Location = New Point(120, 25)

            LbI.Location = New Point(95, 50)
            TxtI.Location = New Point(120, 50)

            ' Index 8 gives 91 + 8 = 99, the largest code this handler sets.
            Number = 99
        End If

    End Sub

End Class
