' Three button handlers convert a typed value between units of mass flow, force and frequency.
' Each copies the chosen list items into caption labels and reads the source and target indices
' from two list boxes into i and j. After an IsNumeric check on the input text, a nested Select
' Case picks one multiplier: the outer case is the source index and the inner case is the target
' index. All three handlers use the same shared variables i, j, Inp and Outp, so each run
' overwrites whatever the previous conversion left there. Option Strict Off lets the text held in
' Inp be multiplied by a Double, and lets Outp go back into a Text property, with no explicit
' conversions.
Option Strict Off
Option Explicit On 
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts InputmfTxt using an 8-by-8 factor table covering indices 0 to 7. The list items
    ''' must keep this order and count for each factor to match its captions. A pair with no case,
    ''' such as index 8, assigns nothing, so the old Outp is shown; that value may come from another
    ''' converter.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The captions are copied before the selection check, so they change even when no
        ' conversion follows.
        InputmfLb.Text = InputmfLis.SelectedItem
        OutputmfLb.Text = OutputmfLis.SelectedItem
        ' If nothing is selected, SelectedIndex is -1; the result box is then emptied and nothing
        ' is converted. The same holds for the other two converters here.
        i = InputmfLis.SelectedIndex
        j = OutputmfLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputmfTxt.Text = ""
            Exit Sub
        End If
        Inp = InputmfTxt.Text
        ' Text that fails IsNumeric only raises a message box. Unlike the empty-selection path,
        ' this leaves the output box showing its previous result.
        If IsNumeric(Inp) = False Then
            MsgBox("Input value is not a number", vbOKOnly)
        Else
            Select Case i
                ' From row 0, columns 1 and 2 divide by 60 and 3600, and rows 1 and 2 below
                ' multiply back by 60 and 3600. Indices 0, 1 and 2 therefore form one chain of
                ' 60-fold steps. The factors are rounded, so round trips drift slightly: 1 taken
                ' from index 1 to index 0 (×60) and back (×0.0166666667) gives 1.000000002.
                Case 0
                    Select Case j
                        Case 0
                            Outp = Inp
                        Case 1
                            Outp = (Inp * 0.0166666667)
                        Case 2
                            Outp = (Inp * 0.000277777778)
                        Case 3
                            Outp = (Inp * 0.45359237)
                        Case 4
                            Outp = (Inp * 0.00755987283)
                        Case 5
                            Outp = (Inp * 0.000125997881)
                        Case 6
                            Outp = (Inp * 0.0005)
                        Case 7
                            Outp = (Inp * 0.000446428571)
                    End Select
                Case 1
                    Select Case j
                        Case 0
                            Outp = (Inp * 60)
                        Case 1
                            Outp = (Inp * 1)
                        Case 2
                            Outp = (Inp * 0.0166666667)
                        Case 3
                            Outp = (Inp * 27.2155422)
                        Case 4
                            Outp = (Inp * 0.45359237)
                        Case 5
                            Outp = (Inp * 0.00755987283)
                        Case 6
                            Outp = (Inp * 0.03)
                        Case 7
                            Outp = (Inp * 0.0267857143)
                    End Select
                Case 2
                    Select Case j
                        Case 0
                            Outp = (Inp * 3600)
                        Case 1
                            Outp = (Inp * 60)
                        Case 2
                            Outp = (Inp * 1)
                        Case 3
                            Outp = (Inp * 1632.932532)
                        Case 4
                            Outp = (Inp * 27.2155422)
                        Case 5
                            Outp = (Inp * 0.45359237)
                        Case 6
                            Outp = (Inp * 1.8)
                        Case 7
                            Outp = (Inp * 1.607142857)
                    End Select
                ' Rows 3 to 5 repeat the 60-fold chain among themselves: row 4 to column 3 is ×60,
                ' and row 5 to column 3 is ×3600. Mirror cells are near-reciprocals of each other.
                ' Row 3 column 0 is 2.204622622 and row 0 column 3 is 0.45359237, and their
                ' product is close to but not exactly 1.
                Case 3
                    Select Case j
                        Case 0
                            Outp = (Inp * 2.204622622)
                        Case 1
                            Outp = (Inp * 0.0367437104)
                        Case 2
                            Outp = (Inp * 0.000612395173)
                        Case 3
                            Outp = (Inp * 1)
                        Case 4
                            Outp = (Inp * 0.0166666667)
                        Case 5
                            Outp = (Inp * 0.000277777778)
                        Case 6
                            Outp = (Inp * 0.00110231131)
                        Case 7
                            Outp = (Inp * 0.000984206528)
                    End Select
                ' Index 4 is the middle step of that chain. It multiplies by 60 to reach column 3
                ' and divides by 60 (×0.0166666667) to reach column 5.
                Case 4
                    Select Case j
                        Case 0
                            Outp = (Inp * 132.277357311)
                        Case 1
                            Outp = (Inp * 2.204622622)
                        Case 2
                            Outp = (Inp * 0.0367437104)
                        Case 3
                            Outp = (Inp * 60)
                        Case 4
                            Outp = (Inp * 1)
                        Case 5
                            Outp = (Inp * 0.0166666667)
                        Case 6
                            Outp = (Inp * 0.0661386787)
                        Case 7
                            Outp = (Inp * 0.0590523917)
                    End Select
                Case 5
                    Select Case j
                        Case 0
                            Outp = (Inp * 7936.641438656)
                        Case 1
                            Outp = (Inp * 132.277357311)
                        Case 2
                            Outp = (Inp * 2.204622622)
                        Case 3
                            Outp = (Inp * 3600)
                        Case 4
                            Outp = (Inp * 60)
                        Case 5
                            Outp = (Inp * 1)
                        Case 6
                            Outp = (Inp * 3.968320719)
                        Case 7
                            Outp = (Inp * 3.543143499)
                    End Select
                ' Indices 6 and 7 relate by 1.12 in one direction and 0.892857143 in the other.
                ' For example, 10 at index 6 sent to index 7 gives 10 × 0.892857143 = 8.92857143.
                Case 6
                    Select Case j
                        Case 0
                            Outp = (Inp * 2000)
                        Case 1
                            Outp = (Inp * 33.333333333)
                        Case 2
                            Outp = (Inp * 0.555555556)
                        Case 3
                            Outp = (Inp * 907.18474)
                        Case 4
                            Outp = (Inp * 15.119745667)
                        Case 5
                            Outp = (Inp * 0.251995761)
                        Case 6
                            Outp = (Inp * 1)
                        Case 7
                            Outp = (Inp * 0.892857143)
                    End Select
                Case 7
                    Select Case j
                        Case 0
                            Outp = (Inp * 2240)
                        Case 1
                            Outp = (Inp * 37.333333333)
                        Case 2
                            Outp = (Inp * 0.622222222)
                        Case 3
                            Outp = (Inp * 1016.0469088)
                        Case 4
                            Outp = (Inp * 16.934115147)
                        Case 5
                            Outp = (Inp * 0.282235252)
                        Case 6
                            Outp = (Inp * 1.12)
                        Case 7
                            Outp = (Inp * 1)
                    End Select
            End Select
            ' The product is written without formatting, so the box shows the full default string
            ' form of Outp.
            OutputmfTxt.Text = Outp
        End If
    End Sub

    Private Sub GroupBox23_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox23.Enter

    End Sub

    Private Sub OutputfoTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputfoTxt.TextChanged

    End Sub

    Private Sub GroupBox24_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox24.Enter

    End Sub

    Private Sub InputfoTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputfoTxt.TextChanged

    End Sub

    Private Sub OutputfoLb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputfoLb.Click

    End Sub

    Private Sub InputfoLb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputfoLb.Click

    End Sub

    ''' <summary>
    ''' Converts InputfoTxt the same way as the mass-flow handler, using a 7-by-7 table for indices
    ''' 0 to 6 of the force lists. The list order must match these rows and columns.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        InputfoLb.Text = InputfoLis.SelectedItem
        OutputfoLb.Text = OutputfoLis.SelectedItem
        i = InputfoLis.SelectedIndex
        j = OutputfoLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputfoTxt.Text = ""
            Exit Sub
        End If
        ' Inp holds the raw text, and IsNumeric decides whether the later multiplication may
        ' convert it.
        Inp = InputfoTxt.Text
        If IsNumeric(Inp) = False Then
            MsgBox("Input value is not a number", vbOKOnly)
        Else
            ' Indices 1, 2, 3 and 4 step by factors of 1000: row 1 gives ×1000 to column 2,
            ' ×1000000 to column 3 and ×1000000000 to column 4. Index 6 sits 100 above index 4, so
            ' row 1 column 6 is 100000000000. Example: 0.5 from index 3 to index 4 is 0.5 × 1000 =
            ' 500.
            Select Case i 'Force
                Case 0
                    Select Case j
                        Case 0
                            Outp = Inp
                        Case 1
                            Outp = (Inp * 0.00000444822162)
                        Case 2
                            Outp = (Inp * 0.00444822162)
                        Case 3
                            Outp = (Inp * 4.448221615)
                        Case 4
                            Outp = (Inp * 4448.22161526)
                        Case 5
                            Outp = (Inp * 0.45359237)
                        Case 6
                            Outp = (Inp * 444822.16152605)
                    End Select
                Case 1
                    Select Case j
                        Case 0
                            Outp = (Inp * 224808.943099711)
                        Case 1
                            Outp = (Inp * 1)
                        Case 2
                            Outp = (Inp * 1000)
                        Case 3
                            Outp = (Inp * 1000000)
                        Case 4
                            Outp = (Inp * 1000000000)
                        Case 5
                            Outp = (Inp * 101971.621297793)
                        Case 6
                            Outp = (Inp * 100000000000)
                    End Select
                Case 2
                    Select Case j
                        Case 0
                            Outp = (Inp * 224.8089431)
                        Case 1
                            Outp = (Inp * 0.001)
                        Case 2
                            Outp = (Inp * 1)
                        Case 3
                            Outp = (Inp * 1000)
                        Case 4
                            Outp = (Inp * 1000000)
                        Case 5
                            Outp = (Inp * 101.971621298)
                        Case 6
                            Outp = (Inp * 100000000)
                    End Select
                Case 3
                    Select Case j
                        Case 0
                            Outp = (Inp * 0.224808943)
                        Case 1
                            Outp = (Inp * 0.000001)
                        Case 2
                            Outp = (Inp * 0.001)
                        Case 3
                            Outp = (Inp * 1)
                        Case 4
                            Outp = (Inp * 1000)
                        Case 5
                            Outp = (Inp * 0.101971621)
                        Case 6
                            Outp = (Inp * 100000)
                    End Select
                Case 4
                    Select Case j
                        Case 0
                            Outp = (Inp * 0.000224808943)
                        Case 1
                            Outp = (Inp * 0.000000001)
                        Case 2
                            Outp = (Inp * 0.000001)
                        Case 3
                            Outp = (Inp * 0.001)
                        Case 4
                            Outp = (Inp * 1)
                        Case 5
                            Outp = (Inp * 0.000101971621)
                        Case 6
                            Outp = (Inp * 100)
                    End Select
                ' Row 5 reaches columns 1 to 4 and 6 through the same decimal ladder, scaled so
                ' that column 3 is 9.80665. Column 4 is then 9806.65 and column 6 is 980665.
                Case 5
                    Select Case j
                        Case 0
                            Outp = (Inp * 2.204622622)
                        Case 1
                            Outp = (Inp * 0.00000980665)
                        Case 2
                            Outp = (Inp * 0.00980665)
                        Case 3
                            Outp = (Inp * 9.80665)
                        Case 4
                            Outp = (Inp * 9806.65)
                        Case 5
                            Outp = (Inp * 1)
                        Case 6
                            Outp = (Inp * 980665)
                    End Select
                ' Each row-6 cell is the reciprocal of the column-6 factor in the matching row.
                ' For example, column 4 here is 0.01, against row 4's factor of 100 for column 6.
                Case 6
                    Select Case j
                        Case 0
                            Outp = (Inp * 0.000002248089431)
                        Case 1
                            Outp = (Inp * 0.00000000001)
                        Case 2
                            Outp = (Inp * 0.00000001)
                        Case 3
                            Outp = (Inp * 0.00001)
                        Case 4
                            Outp = (Inp * 0.01)
                        Case 5
                            Outp = (Inp * 0.00000101971621298)
                        Case 6
                            Outp = (Inp * 1)
                    End Select
            End Select
            OutputfoTxt.Text = Outp
        End If
    End Sub

    Private Sub GroupBox25_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox25.Enter

    End Sub

    Private Sub GroupBox26_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox26.Enter

    End Sub

    ''' <summary>
    ''' Converts InputfrTxt across three indices. Indices 1 and 2 behave identically: rows 1 and 2
    ''' hold the same factors, and the factor between the two is 1, so picking either gives the same
    ''' result.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        InputfrLb.Text = InputfrLis.SelectedItem
        OutputfrLb.Text = OutputfrLis.SelectedItem
        i = InputfrLis.SelectedIndex
        j = OutputfrLis.SelectedIndex
        ' The frequency lists are expected to hold exactly three entries. An index above 2 matches
        ' no case and leaves Outp unchanged from its last use.
        If i = -1 Or j = -1 Then
            OutputfrTxt.Text = ""
            Exit Sub
        End If
        Inp = InputfrTxt.Text
        If IsNumeric(Inp) = False Then
            MsgBox("Input value is not a number", vbOKOnly)
        Else
            Select Case i 'Frequency
                Case 0
                    Select Case j
                        Case 0
                            Outp = Inp
                        Case 1
                            ' From index 0, both columns 1 and 2 divide by 60 using ×0.0166666667.
                            ' Because that factor is rounded, 120 becomes 2.000000004 rather than
                            ' exactly 2.
                            Outp = (Inp * 0.0166666667)
                        Case 2
                            Outp = (Inp * 0.0166666667)
                    End Select
                Case 1
                    Select Case j
                        Case 0
                            ' The reverse direction multiplies by exactly 60, so 2 at index 1
                            ' becomes 120 at index 0 with no rounding drift.
                            Outp = (Inp * 60)
                        Case 1
                            Outp = (Inp * 1)
                        Case 2
                            Outp = (Inp * 1)
                    End Select
                Case 2
                    Select Case j
                        Case 0
                            Outp = (Inp * 60)
                        Case 1
                            Outp = (Inp * 1)
                        Case 2
                            Outp = (Inp * 1)
                    End Select
            End Select
            OutputfrTxt.Text = Outp
        End If
    End Sub

End Class
