Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the beam case selected by Number (91 to 99). Inputs are checked one at a time in the
    ''' order shown. The first non-numeric entry shows a message, is cleared and gets focus, and the
    ''' later fields are not read.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Check variables for each member type and then compute the displacement.
        Select Case Number
            ' Number values 81 to 86, which ListBox3_SelectedIndexChanged assigns, match no case
            ' here, so after a buckling row is chosen this button only rewrites the result boxes.
            ' The case also fixes which boxes are read: 91, 93 and 98 take five inputs, and every
            ' other case takes four.
            Case Is = 91
                If IsNumeric(TxtP.Text) = False Then
                    ' The second argument is the caption, so every validation message in these
                    ' handlers appears under the title "0".
                    MessageBox.Show("P value is not a number", "0")
                    TxtP.Text = ""
                    TxtP.Focus()
                Else
                    ' Each value is stored in its shared field as soon as its own box passes. A
                    ' later rejection therefore leaves P already updated, but the next click reads
                    ' every box again before computing.
                    P = TxtP.Text
                    If IsNumeric(Txtba.Text) = False Then
                        MessageBox.Show("a value is not a number", "0")
                        Txtba.Text = ""
                        Txtba.Focus()
                    Else
                        ' a is taken from Txtba only in cases 91, 93 and 98; every other case
                        ' leaves the field as it was.
                        a = Txtba.Text
                        If IsNumeric(TxtL.Text) = False Then
                            MessageBox.Show("L value is not a number", "0")
                            TxtL.Text = ""
                            TxtL.Focus()
                        Else
                            L = TxtL.Text
                            If IsNumeric(TxtE.Text) = False Then
                                MessageBox.Show("E value is not a number", "0")
                                TxtE.Text = ""
                                TxtE.Focus()
                            Else
                                Ec = TxtE.Text
                                If IsNumeric(TxtI.Text) = False Then
                                    MessageBox.Show("I value is not a number", "0")
                                    TxtI.Text = ""
                                    TxtI.Focus()
                                Else
                                    I = TxtI.Text
                                    ' b is derived only after both a and L hold this click's
                                    ' values, and it feeds both the displacement and its position
                                    ' below.
                                    b = L - a
                                    ' Example: P=10, L=3, a=1 gives b=2, so the factor is
                                    ' ((1-4/9)^3)^0.5 = 0.4141 and varDispl =
                                    ' -(540/27)*0.4141/(E*I) = -8.28/(E*I). If a<0 or a>2L then
                                    ' |b|>L, the base under ^0.5 is negative and the result is
                                    ' NaN.
                                    varDispl = -(P * b * L ^ 3 / (27 * Ec * I)) * ((1 - (b ^ 2) / (L ^ 2)) ^ 3) ^ 0.5
                                    ' With the same numbers, ((9-4)/3)^0.5 gives 1.291 as the
                                    ' position of the result.
                                    varXdispl = ((L ^ 2 - b ^ 2) / 3) ^ 0.5
                                End If
                            End If
                        End If
                    End If
                End If
            Case Is = 92
                If IsNumeric(Txtq.Text) = False Then
                    MessageBox.Show("q value is not a number", "0")
                    Txtq.Text = ""
                    Txtq.Focus()
                Else
                    ' q, like P, is a shared field; the cases that take it from Txtq are 92, 93,
                    ' 94, 97, 98 and 99.
                    q = Txtq.Text
                    If IsNumeric(TxtL.Text) = False Then
                        MessageBox.Show("L value is not a number", "0")
                        TxtL.Text = ""
                        TxtL.Focus()
                    Else
                        L = TxtL.Text
                        If IsNumeric(TxtE.Text) = False Then
                            MessageBox.Show("E value is not a number", "0")
                            TxtE.Text = ""
                            TxtE.Focus()
                        Else
                            Ec = TxtE.Text
                            If IsNumeric(TxtI.Text) = False Then
                                MessageBox.Show("I value is not a number", "0")
                                TxtI.Text = ""
                                TxtI.Focus()
                            Else
                                I = TxtI.Text
                                ' Example: q=1, L=2 gives -(5*16/384)/(E*I) = -0.2083/(E*I),
                                ' reported at L/2 = 1.
                                varDispl = -(5 * q * L ^ 4 / (384 * Ec * I))
                                ' For a fixed L the reported position does not depend on q, E or
                                ' I.
                                varXdispl = L / 2
                            End If
                        End If
                    End If
                End If
            ' Case 93 reads the same five boxes as case 91, except that q from Txtq takes the
            ' place of P.
            Case Is = 93
                If IsNumeric(Txtq.Text) = False Then
                    MessageBox.Show("q value is not a number", "0")
                    Txtq.Text = ""
                    Txtq.Focus()
                Else
                    q = Txtq.Text
                    If IsNumeric(Txtba.Text) = False Then
                        MessageBox.Show("a value is not a number", "0")
                        Txtba.Text = ""
                        Txtba.Focus()
                    Else
                        a = Txtba.Text
                        If IsNumeric(TxtL.Text) = False Then
                            MessageBox.Show("L value is not a number", "0")
                            TxtL.Text = ""
                            TxtL.Focus()
                        Else
                            L = TxtL.Text
                            If IsNumeric(TxtE.Text) = False Then
                                MessageBox.Show("E value is not a number", "0")
                                TxtE.Text = ""
                                TxtE.Focus()
                            Else
                                Ec = TxtE.Text
                                If IsNumeric(TxtI.Text) = False Then
                                    MessageBox.Show("I value is not a number", "0")
                                    TxtI.Text = ""
                                    TxtI.Focus()
                                Else
                                    I = TxtI.Text
                                    b = L - a
                                    ' Example: a=L/2 gives the bracket 4-3.5+0.75 = 1.25. With a=L
                                    ' it gives 4-7+3 = 0.
                                    varDispl = -(q * L * a ^ 3 / (24 * Ec * I)) * (4 - 7 * (a / L) + 3 * ((a ^ 2) / L ^ 2))
                                    ' The reported position is the entered a itself. Example: q=1,
                                    ' L=2, a=1 gives -(2/24)*1.25 = -0.1042/(E*I) at x = 1.
                                    varXdispl = a
                                End If
                            End If
                        End If
                    End If
                End If
            ' Case 94 reads q, L, E and I; Txtba is not read in this branch.
            Case Is = 94
                If IsNumeric(Txtq.Text) = False Then
                    MessageBox.Show("q value is not a number", "0")
                    Txtq.Text = ""
                    Txtq.Focus()
                Else
                    q = Txtq.Text
                    If IsNumeric(TxtL.Text) = False Then
                        MessageBox.Show("L value is not a number", "0")
                        TxtL.Text = ""
                        TxtL.Focus()
                    Else
                        L = TxtL.Text
                        If IsNumeric(TxtE.Text) = False Then
                            MessageBox.Show("E value is not a number", "0")
                            TxtE.Text = ""
                            TxtE.Focus()
                        Else
                            Ec = TxtE.Text
                            If IsNumeric(TxtI.Text) = False Then
                                MessageBox.Show("I value is not a number", "0")
                                TxtI.Text = ""
                                TxtI.Focus()
                            Else
                                I = TxtI.Text
                                b = L - a
                                ' The coefficient and the position factor are fixed numbers, so
                                ' the result scales with q*L^4/(E*I). Example: q=1, L=2 gives
                                ' -0.00652*16 = -0.1043/(E*I), located at 0.5193*2 = 1.0386.
                                varDispl = -0.00652 * (q * L ^ 4 / (Ec * I))
                                varXdispl = 0.5193 * L
                            End If
                        End If
                    End If
                End If
            ' Case 95 is the only case that reads TxtM; it takes neither P nor q.
            Case Is = 95
                If IsNumeric(TxtM.Text) = False Then
                    MessageBox.Show("M value is not a number", "0")
                    TxtM.Text = ""
                    TxtM.Focus()
                Else
                    M = TxtM.Text
                    If IsNumeric(TxtL.Text) = False Then
                        MessageBox.Show("L value is not a number", "0")
                        TxtL.Text = ""
                        TxtL.Focus()
                    Else
                        L = TxtL.Text
                        If IsNumeric(TxtE.Text) = False Then
                            MessageBox.Show("E value is not a number", "0")
                            TxtE.Text = ""
                            TxtE.Focus()
                        Else
                            Ec = TxtE.Text
                            If IsNumeric(TxtI.Text) = False Then
                                MessageBox.Show("I value is not a number", "0")
                                TxtI.Text = ""
                                TxtI.Focus()
                            Else
                                I = TxtI.Text
                                b = L - a
                                ' Example: M=4, L=2 gives -(16/2)/(E*I) = -8/(E*I).
                                varDispl = -(M * L ^ 2 / (2 * Ec * I))
                                ' From case 95 onward, every case reports the position as 0
                                ' whatever the inputs.
                                varXdispl = 0
                            End If
                        End If
                    End If
                End If
            ' Case 96 reads P, L, E and I. It shares TxtP with case 91 but does not read Txtba.
            Case Is = 96
                If IsNumeric(TxtP.Text) = False Then
                    MessageBox.Show("P value is not a number", "0")
                    TxtP.Text = ""
                    TxtP.Focus()
                Else
                    P = TxtP.Text
                    If IsNumeric(TxtL.Text) = False Then
                        MessageBox.Show("L value is not a number", "0")
                        TxtL.Text = ""
                        TxtL.Focus()
                    Else
                        L = TxtL.Text
                        If IsNumeric(TxtE.Text) = False Then
                            MessageBox.Show("E value is not a number", "0")
                            TxtE.Text = ""
                            TxtE.Focus()
                        Else
                            Ec = TxtE.Text
                            If IsNumeric(TxtI.Text) = False Then
                                MessageBox.Show("I value is not a number", "0")
                                TxtI.Text = ""
                                TxtI.Focus()
                            Else
                                I = TxtI.Text
                                ' Example: P=1, L=3 gives -(27/3)/(E*I) = -9/(E*I).
                                varDispl = -(P * L ^ 3 / (3 * Ec * I))
                                varXdispl = 0
                            End If
                        End If
                    End If
                End If
            ' Case 97 reads the same four boxes as case 92 and differs only in the constant. For
            ' equal inputs its result is 48/5 = 9.6 times that of case 92, as in their examples:
            ' -2 against -0.2083.
            Case Is = 97
                If IsNumeric(Txtq.Text) = False Then
                    MessageBox.Show("q value is not a number", "0")
                    Txtq.Text = ""
                    Txtq.Focus()
                Else
                    q = Txtq.Text
                    If IsNumeric(TxtL.Text) = False Then
                        MessageBox.Show("L value is not a number", "0")
                        TxtL.Text = ""
                        TxtL.Focus()
                    Else
                        L = TxtL.Text
                        If IsNumeric(TxtE.Text) = False Then
                            MessageBox.Show("E value is not a number", "0")
                            TxtE.Text = ""
                            TxtE.Focus()
                        Else
                            Ec = TxtE.Text
                            If IsNumeric(TxtI.Text) = False Then
                                MessageBox.Show("I value is not a number", "0")
                                TxtI.Text = ""
                                TxtI.Focus()
                            Else
                                I = TxtI.Text
                                ' Example: q=1, L=2 gives -(16/8)/(E*I) = -2/(E*I).
                                varDispl = -(q * L ^ 4 / (8 * Ec * I))
                                varXdispl = 0
                            End If
                        End If
                    End If
                End If
            ' Case 98 reads q, a, L, E and I, the same five boxes as case 93.
            Case Is = 98
                If IsNumeric(Txtq.Text) = False Then
                    MessageBox.Show("q value is not a number", "0")
                    Txtq.Text = ""
                    Txtq.Focus()
                Else
                    q = Txtq.Text
                    If IsNumeric(Txtba.Text) = False Then
                        MessageBox.Show("a value is not a number", "0")
                        Txtba.Text = ""
                        Txtba.Focus()
                    Else
                        a = Txtba.Text
                        If IsNumeric(TxtL.Text) = False Then
                            MessageBox.Show("L value is not a number", "0")
                            TxtL.Text = ""
                            TxtL.Focus()
                        Else
                            L = TxtL.Text
                            If IsNumeric(TxtE.Text) = False Then
                                MessageBox.Show("E value is not a number", "0")
                                TxtE.Text = ""
                                TxtE.Focus()
                            Else
                                Ec = TxtE.Text
                                If IsNumeric(TxtI.Text) = False Then
                                    MessageBox.Show("I value is not a number", "0")
                                    TxtI.Text = ""
                                    TxtI.Focus()
                                Else
                                    I = TxtI.Text
                                    b = L - a
                                    ' With a=0 the bracket is 3, which matches case 97. With a=L
                                    ' it is 3-4+1 = 0, so the displacement is zero.
                                    varDispl = -(q * L ^ 4 / (24 * Ec * I)) * (3 - 4 * a ^ 3 / L ^ 3 + a ^ 4 / L ^ 4)
                                    ' Example: q=1, L=2, a=1 gives a bracket of 3-0.5+0.0625 =
                                    ' 2.5625 and a displacement of -(16/24)*2.5625 = -1.708/(E*I).
                                    varXdispl = 0
                                End If
                            End If
                        End If
                    End If
                End If
            ' Case 99 reads q, L, E and I. For equal inputs its result is 8/30 of case 97's, so
            ' -0.533 against -2 in their examples.
            Case Is = 99
                If IsNumeric(Txtq.Text) = False Then
                    MessageBox.Show("q value is not a number", "0")
                    Txtq.Text = ""
                    Txtq.Focus()
                Else
                    q = Txtq.Text
                    If IsNumeric(TxtL.Text) = False Then
                        MessageBox.Show("L value is not a number", "0")
                        TxtL.Text = ""
                        TxtL.Focus()
                    Else
                        L = TxtL.Text
                        If IsNumeric(TxtE.Text) = False Then
                            MessageBox.Show("E value is not a number", "0")
                            TxtE.Text = ""
                            TxtE.Focus()
                        Else
                            Ec = TxtE.Text
                            If IsNumeric(TxtI.Text) = False Then
                                MessageBox.Show("I value is not a number", "0")
                                TxtI.Text = ""
                                TxtI.Focus()
                            Else
                                I = TxtI.Text
                                ' Example: q=1, L=2 gives -(16/30)/(E*I) = -0.533/(E*I).
                                varDispl = -(q * L ^ 4 / (30 * Ec * I))
                                varXdispl = 0
                            End If
                        End If
                    End If
                End If
        End Select
        ' These lines run even when validation failed or Number matched no case, so the boxes then
        ' show the previous values of varDispl and varXdispl.
        TxtDispl.Text = varDispl
        TxtXdispl.Text = varXdispl
    End Sub

    ''' <summary>
    ''' End stops the process at once, so the form's closing events do not run.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End
    End Sub

    ''' <summary>
    ''' Clicking this tab page runs no code; the handler body is empty.
    ''' </summary>
    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    ''' <summary>
    ''' Number is set last in each branch and is the value Button4_Click dispatches on. Only indices
    ''' 4 and 5 show the y box, because only cases 85 and 86 read Txtby. With no selection (index
    ''' -1) no branch runs and Number keeps its previous value.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        'This is to show the number of inputs upon clicking on various options in the list.
        If ListBox3.SelectedIndex = 0 Then
            ' Clear runs before any control for the chosen case is made visible.
            Clear()
            Pcbcase1.Visible = True
            TxtbL.Visible = True
            LbbL.Visible = True
            TxtbE.Visible = True
            LbbE.Visible = True
            TxtbI.Visible = True
            LbbI.Visible = True
            ' Row index n maps to Number 81 + n, so the six list rows select cases 81 to 86 of
            ' Button4_Click.
            Number = 81
        End If
        ' Each test is a separate If, but SelectedIndex holds one value at a time, so at most one
        ' block runs per change. Indices above 5 run none.
        If ListBox3.SelectedIndex = 1 Then
            Clear()
            Pcbcase2.Visible = True
            TxtbL.Visible = True
            LbbL.Visible = True
            TxtbE.Visible = True
            LbbE.Visible = True
            TxtbI.Visible = True
            LbbI.Visible = True
            Number = 82
        End If
        If ListBox3.SelectedIndex = 2 Then
            Clear()
            Pcbcase3.Visible = True
            TxtbL.Visible = True
            LbbL.Visible = True
            TxtbE.Visible = True
            LbbE.Visible = True
            TxtbI.Visible = True
            LbbI.Visible = True
            Number = 83
        End If
        If ListBox3.SelectedIndex = 3 Then
            Clear()
            Pcbcase4.Visible = True
            TxtbL.Visible = True
            LbbL.Visible = True
            TxtbE.Visible = True
            LbbE.Visible = True
            TxtbI.Visible = True
            LbbI.Visible = True
            Number = 84
        End If
        If ListBox3.SelectedIndex = 4 Then
            Clear()
            Pcbcase5.Visible = True
            TxtbL.Visible = True
            LbbL.Visible = True
            TxtbE.Visible = True
            LbbE.Visible = True
            TxtbI.Visible = True
            LbbI.Visible = True
            ' Case 85 reads y from this box, so it must be visible for this option.
            Txtby.Visible = True
            Lbby.Visible = True
            Number = 85
        End If
        If ListBox3.SelectedIndex = 5 Then
            Clear()
            Pcbcase6.Visible = True
            TxtbL.Visible = True
            LbbL.Visible = True
            TxtbE.Visible = True
            LbbE.Visible = True
            TxtbI.Visible = True
            LbbI.Visible = True
            Txtby.Visible = True
            Lbby.Visible = True
            Number = 86
        End If
    End Sub

    ''' <summary>
    ''' If Number holds any value other than 81 to 86, such as the 91 to 99 used by Button2_Click,
    ''' no case runs and TxtPcr shows the earlier varPcr.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Select Case Number
            ' Case 81 uses 2*L as the length, so for equal inputs its result is a quarter of case
            ' 84's.
            Case Is = 81
                Bucklechk()
                ' Example: E=200, I=1, L=1 gives varPcr = 9.8696*200/4 = 493.48.
                varPcr = (Math.PI ^ 2 * Ec * I) / ((2 * L) ^ 2)

            ' Case 82 uses 0.69*L as the length. Example with E=200, I=1, L=1: 1973.92/0.4761 =
            ' 4146.0.
            Case Is = 82
                Bucklechk()
                varPcr = (Math.PI ^ 2 * Ec * I) / ((0.69 * L) ^ 2)

            ' With E=200, I=1 and L=1 this case gives 1973.92/0.25 = 7895.7, four times the result
            ' of case 84.
            Case Is = 83
                Bucklechk()
                ' 0.49/0.98 equals 0.5, so the divisor is (0.5*L)^2.
                varPcr = (Math.PI ^ 2 * Ec * I) / ((0.49 / 0.98) * L) ^ 2

            Case Is = 84
                Bucklechk()
                ' Case 84 divides by L^2 alone, so E=200, I=1, L=1 gives 1973.92.
                varPcr = (Math.PI ^ 2 * Ec * I) / (L ^ 2)

            Case Is = 85
                ' y is checked and read before Bucklechk, so a bad y skips Bucklechk and the
                ' formula entirely.
                If IsNumeric(Txtby.Text) = False Then
                    MessageBox.Show("y value is not a number", "0")
                    Txtby.Text = ""
                    Txtby.Focus()
                Else
                    ' y is stored before Bucklechk runs, so the band test below uses this click's
                    ' y together with the L held after Bucklechk returns.
                    y = Txtby.Text
                    Bucklechk()

                    ' The bands are inclusive at their upper edge, so y/L = 0.2 gives 1.9 and 0.25
                    ' gives 1.7. A negative y falls in the first band. Above 0.8 the factor is 1.
                    ' If L is zero, y/L is infinite or NaN, every test fails, and k = 1.
                    If y / L <= 0.1 Then
                        k = 2
                    ElseIf y / L <= 0.2 Then
                        k = 1.9
                    ElseIf y / L <= 0.3 Then
                        k = 1.7
                    ElseIf y / L <= 0.4 Then
                        k = 1.6
                    ElseIf y / L <= 0.5 Then
                        k = 1.5
                    ElseIf y / L <= 0.6 Then
                        k = 1.35
                    ElseIf y / L <= 0.7 Then
                        k = 1.23
                    ElseIf y / L <= 0.8 Then
                        k = 1.1
                    Else
                        k = 1
                    End If

                    ' Example: y=5, L=10 gives y/L = 0.5 and k = 1.5. With E=200 and I=1, the
                    ' result is 1973.92/15^2 = 8.773.
                    varPcr = (Math.PI ^ 2 * Ec * I) / ((k) * L) ^ 2
                End If
            Case Is = 86
                ' Case 86 repeats case 85's check of y before Bucklechk; only its table of k
                ' differs.
                If IsNumeric(Txtby.Text) = False Then
                    MessageBox.Show("y value is not a number", "0")
                    Txtby.Text = ""
                    Txtby.Focus()
                Else
                    y = Txtby.Text
                    Bucklechk()

                    ' This table has one more band than case 85. For example, y/L = 0.85 gives
                    ' 0.76, and anything above 0.9 gives 0.69.
                    If (y / L <= 0.1) Then
                        ' Across the bands from 0.1 to 0.2 and above 0.4, this table gives a
                        ' smaller k than case 85, for example 1.4 instead of 1.5 at 0.5. k still
                        ' falls band by band.
                        k = 2.0
                    ElseIf (y / L <= 0.2) Then
                        k = 1.8
                    ElseIf (y / L <= 0.3) Then
                        k = 1.7
                    ElseIf (y / L <= 0.4) Then
                        k = 1.6
                    ElseIf (y / L <= 0.5) Then
                        k = 1.4
                    ElseIf (y / L <= 0.6) Then
                        k = 1.3
                    ElseIf (y / L <= 0.7) Then
                        k = 1.1
                    ElseIf (y / L <= 0.8) Then
                        k = 0.98
                    ElseIf (y / L <= 0.9) Then
                        k = 0.76
                    Else
                        k = 0.69
                    End If

                    ' Example: y=5, L=10 gives k = 1.4. With E=200 and I=1, the result is
                    ' 1973.92/14^2 = 10.071, above case 85's 8.773 for the same inputs.
                    varPcr = (Math.PI ^ 2 * Ec * I) / (k * L) ^ 2
                End If
        End Select
        ' The value is converted to text with the current culture's number format.
        TxtPcr.Text = varPcr
    End Sub

    ''' <summary>
    ''' The thermal calculation does not consult Number, so it runs the same whichever list row or
    ''' beam case is selected. Its inputs come from its own boxes, except that Ec and L are shared
    ''' fields.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Fields are checked in the order A, E, Sigma, Ti, Tf, L. The first bad one stops the
        ' chain.
        If IsNumeric(TxtAth.Text) = False Then
            MessageBox.Show("A value is not a number", "0")
            TxtAth.Text = ""
            TxtAth.Focus()
        Else
            ' Ath is kept as the starting area; vardA below is derived from it rather than
            ' overwriting it.
            Ath = TxtAth.Text
            If IsNumeric(TxtEth.Text) = False Then
                MessageBox.Show("E value is not a number", "0")
                TxtEth.Text = ""
                TxtEth.Focus()
            Else
                ' Ec comes from TxtEth here, not TxtE, but it is the same field that Button2_Click
                ' and Button4_Click read. After a thermal run it holds the thermal E until another
                ' handler assigns it.
                Ec = TxtEth.Text
                If IsNumeric(TxtSigma.Text) = False Then
                    MessageBox.Show("Sigma value is not a number", "0")
                    TxtSigma.Text = ""
                    TxtSigma.Focus()
                Else
                    ' Sigma multiplies the temperature change in both the area and the stress
                    ' formulas. A zero Sigma therefore makes the stress and force zero and leaves
                    ' vardA equal to Ath.
                    Sigma = TxtSigma.Text
                    If IsNumeric(TxtTi.Text) = False Then
                        MessageBox.Show("Tinitial value is not a number", "0")
                        TxtTi.Text = ""
                        TxtTi.Focus()
                    Else
                        ' Ti and Tf are both read before anything is computed, because all three
                        ' results depend on them only through the difference Tfn - Tin.
                        Tin = TxtTi.Text
                        If IsNumeric(TxtTf.Text) = False Then
                            MessageBox.Show("Tfinal value is not a number", "0")
                            TxtTf.Text = ""
                            TxtTf.Focus()
                        Else
                            Tfn = TxtTf.Text
                            If IsNumeric(TxtLth.Text) = False Then
                                MessageBox.Show("L value is not a number", "0")
                                TxtLth.Text = ""
                                TxtLth.Focus()
                            Else
                                ' L is written to the shared field that the buckling and
                                ' displacement handlers also read.
                                L = TxtLth.Text
                                ' The area grows by the factor 1 + (Tfn-Tin)*Sigma. Example:
                                ' Ath=100, Sigma=0.000012, Ti=20, Tf=70 gives 100*(1+0.0006) =
                                ' 100.06.
                                vardA = Ath + (Tfn - Tin) * Sigma * Ath
                                ' The sign follows Tfn-Tin, so cooling gives a negative stress and
                                ' equal temperatures give zero. With the numbers above and Ec=200:
                                ' 0.000012*50*200*1000 = 120.
                                varStress = Sigma * (Tfn - Tin) * Ec * 1000.0
                                ' The force uses the changed area, not Ath. With the numbers
                                ' above, 120*100.06 = 12007.2.
                                varFth = varStress * vardA
                                ' Unlike the other buttons, results are written only when every
                                ' input passed, so after a rejected entry the boxes keep the
                                ' earlier results.
                                TxtStrth.Text = varStress
                                TxtFth.Text = varFth
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking this tab page runs no code either.
    ''' </summary>
    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub

End Class
