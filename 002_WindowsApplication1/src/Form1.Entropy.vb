Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Код, создаваемый конструктором форм Windows "

#End Region

    ''' <summary>
    ''' Shows the two chosen list items in labels, then uses the two selected indexes as row and
    ''' column of the factor table below and writes the input times that factor to the output box.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' SelectedItem is Nothing when no item is chosen, which leaves the label empty; the labels
        ' are set before any check, so they change even on an early exit.
        InputentrLb.Text = InputentrLis.SelectedItem
        OutputentrLb.Text = OutputentrLis.SelectedItem
        i = InputentrLis.SelectedIndex()
        j = OutputentrLis.SelectedIndex()
        ' An index of -1 means that list has no selection; the output box is cleared so no earlier
        ' result stays visible.
        If i = -1 Or j = -1 Then
            OutputentrTxt.Text = ""
            Exit Sub
        End If

        Inp = InputentrTxt.Text()

        ' The multiplications below convert the string implicitly, so this check must come first
        ' or a non-number would throw there.
        If Not IsNumeric(Inp) Then
            ' Style 0 shows only an OK button; unlike the no-selection exit, the previous output
            ' text is left in place.
            MsgBox("Input value is not a number", 0)
            Exit Sub
        End If


        ' Row i is the source list index and column j the target index, so both must follow the
        ' item order of the two lists, and a new unit needs a Case in every row.
        Select Case i

            ' If i or j falls outside 0 to 5, no Case matches and Outp keeps the value it held
            ' before this click.
            Case 0
                Select Case j
                    Case 0
                        ' Only this diagonal cell copies the input; the other diagonal cells
                        ' multiply by 1, which gives the same value.
                        Outp = Inp
                    Case 1
                        ' Example: input 1 gives 4186.8, and input 2 gives 8373.6.
                        Outp = Inp * 4186.8
                    Case 2
                        Outp = Inp * 4.1868
                    Case 3
                        Outp = Inp * 1.000669216
                    Case 4
                        Outp = Inp * 0.00100066922
                    Case 5
                        Outp = Inp * 1.000669216
                End Select
            Case 1
                Select Case j
                    Case 0
                        ' Row 1 holds roughly the reciprocals of column 1: 4186.8 × 0.000238845897
                        ' ≈ 1 and 4184 × 0.000239005736 ≈ 1.
                        Outp = Inp * 0.000238845897
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 0.001
                    Case 3
                        Outp = Inp * 0.000239005736
                    Case 4
                        ' Column 4 is a thousandth of column 3 in every row, here 0.000239005736 ×
                        ' 0.001.
                        Outp = Inp * 0.000000239005736138
                    Case 5
                        Outp = Inp * 0.000239005736
                End Select
            Case 2
                Select Case j
                    Case 0
                        Outp = Inp * 0.238845897
                    Case 1
                        ' Column 1 is 1000 times column 2 in every row, here 1000 against 1.
                        Outp = Inp * 1000
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 0.239005736
                    Case 4
                        Outp = Inp * 0.000239005736
                    Case 5
                        Outp = Inp * 0.239005736
                End Select
            Case 3
                Select Case j
                    Case 0
                        Outp = Inp * 0.999331231
                    Case 1
                        ' Example: input 2 gives 2 × 4184 = 8368.
                        Outp = Inp * 4184
                    Case 2
                        Outp = Inp * 4.184
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 0.001
                    Case 5
                        Outp = Inp * 1
                End Select
            Case 4
                Select Case j
                    Case 0
                        ' Each factor in row 4 is 1000 times the one in row 3: 0.999331231 × 1000
                        ' ≈ 999.331231489 and 4184 × 1000 = 4184000.
                        Outp = Inp * 999.331231489
                    Case 1
                        Outp = Inp * 4184000
                    Case 2
                        Outp = Inp * 4184
                    Case 3
                        Outp = Inp * 1000
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 1000
                End Select
            ' Rows 3 and 5 hold the same factors, and columns 3 and 5 match in every row, so these
            ' two units convert as equal.
            Case 5 ' новая калория
                Select Case j
                    Case 0
                        Outp = Inp * 0.999331231
                    Case 1
                        Outp = Inp * 4184
                    Case 2
                        Outp = Inp * 4.184
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 0.001
                    Case 5
                        Outp = Inp * 1
                End Select
        End Select

        ' The Single becomes text in the current culture's number format.
        OutputentrTxt.Text = Outp


    End Sub

    ''' <summary>
    ''' The Handles clause ties this to the group box's Enter event; with an empty body, entering it
    ''' has no effect.
    ''' </summary>
    Private Sub GroupBox19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox19.Enter

    End Sub

    ''' <summary>
    ''' Runs on every text edit in that box but has no statements, so typing there starts no
    ''' conversion.
    ''' </summary>
    Private Sub InputflTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputflTxt.TextChanged

    End Sub

    Private Sub OutputflTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputflTxt.TextChanged

    End Sub

    Private Sub GroupBox20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox20.Enter

    End Sub

    ''' <summary>
    ''' Clicking this label, like the other empty handlers here, does nothing.
    ''' </summary>
    Private Sub InputflLb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputflLb.Click

    End Sub

    Private Sub OutputflLb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputflLb.Click

    End Sub
End Class
