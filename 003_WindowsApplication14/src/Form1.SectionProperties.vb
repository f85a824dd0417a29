Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields are checked in the order listed. The first non-numeric one is cleared and focused,
    ''' and the fields after it are not read. The formulas below still run on every click and the
    ''' results are always written out.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Calculate Ix and Iy
        Select Case Number
            ' Number is set by the list handler (1 to 10) and by the torsion mode buttons (31 to
            ' 33). For 0 or 31 to 33 no Case runs, and Ix and Iy keep their last values, which are
            ' still written to the boxes below.
            Case 1
                ' h
                If Not IsNumeric(Txth.Text) Then
                    ' Unlike Bucklechk and the torsion handlers, these messages pass no caption.
                    ' Clearing and focusing the box puts the cursor back where the bad value was.
                    MessageBox.Show("h value is not a number")
                    Txth.Text = ""
                    Txth.Focus()
                Else
                    ' The string-to-Single conversion follows the current culture, as IsNumeric
                    ' does, so the decimal separator must match it. Single keeps about seven
                    ' significant digits.
                    h = Txth.Text
                End If

                ' For h = 2, Ix = 16 / 12, about 1.333.
                Ix = (h ^ 4) / 12
                ' The formula is symmetric in its one dimension, so both axes get the same value.
                Iy = Ix
            Case 2
                ' h , t
                If Not IsNumeric(Txth.Text) Then
                    MessageBox.Show("h value is not a number")
                    Txth.Text = ""
                    Txth.Focus()
                Else
                    h = Txth.Text
                    ' t is tested only after h passes, so with both boxes bad only the h message
                    ' appears.
                    If Not IsNumeric(Txtt.Text) Then
                        MessageBox.Show("t value is not a number")
                        Txtt.Text = ""
                        Txtt.Focus()
                    Else
                        t = Txtt.Text
                    End If

                End If

                ' 16 / 3 is evaluated first as a Double, about 5.333. For h = 2 and t = 0.5, Ix =
                ' 5.333 * 8 * 0.5, about 21.33.
                Ix = 16 / 3 * (h ^ 3) * t
                Iy = Ix
            Case 3
                ' h , a
                If Not IsNumeric(Txth.Text) Then
                    MessageBox.Show("h value is not a number")
                    Txth.Text = ""
                    Txth.Focus()
                Else
                    h = Txth.Text
                    If Not IsNumeric(Txta.Text) Then
                        MessageBox.Show("a value is not a number")
                        Txta.Text = ""
                        Txta.Focus()
                    Else
                        a = Txta.Text
                    End If

                End If

                ' For a = 2 and h = 3, Ix = 2 * 27 / 12 = 4.5 and Iy = 3 * 8 / 12 = 2.
                Ix = a * (h ^ 3) / 12
                ' This is the Ix formula with a and h swapped, so a = h gives Ix = Iy.
                Iy = h * (a ^ 3) / 12
            Case 4
                ' h , t , a
                If Not IsNumeric(Txth.Text) Then
                    MessageBox.Show("h value is not a number")
                    Txth.Text = ""
                    Txth.Focus()
                Else
                    h = Txth.Text
                    If Not IsNumeric(Txtt.Text) Then
                        MessageBox.Show("t value is not a number")
                        Txtt.Text = ""
                        Txtt.Focus()
                    Else
                        t = Txtt.Text
                        If Not IsNumeric(Txta.Text) Then
                            MessageBox.Show("a value is not a number")
                            Txta.Text = ""
                            Txta.Focus()
                        Else
                            a = Txta.Text
                        End If
                    End If

                End If

                ' This is evaluated left to right as (t * h^3 / 6) * (3 * a / h + 1). For t = 1, h
                ' = 2 and a = 3 that is 1.333 * 5.5, about 7.33. Single division by a zero h or a
                ' gives Infinity or NaN rather than an exception.
                Ix = t * (h ^ 3) / 6 * (3 * a / h + 1)
                ' This mirrors the Ix line with a and h exchanged. For t = 1, h = 2 and a = 3, it
                ' is (27 / 6) * (3 * 2 / 3 + 1) = 4.5 * 3 = 13.5.
                Iy = t * (a ^ 3) / 6 * (3 * h / a + 1)
            Case 5
                ' h , a , d
                If Not IsNumeric(Txth.Text) Then
                    MessageBox.Show("h value is not a number")
                    Txth.Text = ""
                    Txth.Focus()
                Else
                    h = Txth.Text
                    If Not IsNumeric(Txta.Text) Then
                        MessageBox.Show("a value is not a number")
                        Txta.Text = ""
                        Txta.Focus()
                    Else
                        a = Txta.Text
                        If Not IsNumeric(Txtd.Text) Then
                            MessageBox.Show("d value is not a number")
                            Txtd.Text = ""
                            Txtd.Focus()
                        Else
                            d = Txtd.Text
                        End If
                    End If

                End If

                ' ^ binds tighter than *, so a * h ^ 3 means a * (h^3).
                Ix = 0.25 * (((a * h ^ 3) / 3) - (PI * (d ^ 4) / 16))
                ' Both axes subtract the same PI * d^4 / 16 term. For a = h = 2 and d = 1, each is
                ' 0.25 * (5.333 - 0.196), about 1.284.
                Iy = 0.25 * (((h * a ^ 3) / 3) - (PI * (d ^ 4) / 16))
            Case 6
                ' h , a , t , H
                If Not IsNumeric(Txth.Text) Then
                    MessageBox.Show("h value is not a number")
                    Txth.Text = ""
                    Txth.Focus()
                Else
                    h = Txth.Text
                    If Not IsNumeric(Txta.Text) Then
                        MessageBox.Show("a value is not a number")
                        Txta.Text = ""
                        Txta.Focus()
                    Else
                        a = Txta.Text
                        If Not IsNumeric(Txtt.Text) Then
                            MessageBox.Show("t value is not a number")
                            Txtt.Text = ""
                            Txtt.Focus()
                        Else
                            t = Txtt.Text
                            ' VB names ignore case, so the capital H is held in Hc to keep it
                            ' apart from h. Dc does the same for D.
                            If Not IsNumeric(TxtHc.Text) Then
                                ' The message names H, but the text is read from TxtHc into Hc.
                                MessageBox.Show("H value is not a number")
                                TxtHc.Text = ""
                                TxtHc.Focus()
                            Else
                                Hc = TxtHc.Text
                            End If
                        End If
                    End If

                End If

                ' For t = 1, h = 2, a = 3 and Hc = 4, this is 8 / 12 + 0.25 * (64 - 8), about
                ' 14.667. Hc = h makes the second term zero.
                Ix = ((t * h ^ 3) / 12) + (a / 12) * ((Hc ^ 3) - (h ^ 3))
                ' With the same values, this is 2 / 12 + (27 / 12) * (4 - 2), about 4.667. Here Hc
                ' enters linearly, not cubed.
                Iy = ((h * t ^ 3) / 12) + ((a ^ 3) / 12) * (Hc - h)
            Case 7
                ' h , a, b
                If Not IsNumeric(Txth.Text) Then
                    MessageBox.Show("h value is not a number")
                    Txth.Text = ""
                    Txth.Focus()
                Else
                    h = Txth.Text
                    If Not IsNumeric(Txta.Text) Then
                        MessageBox.Show("a value is not a number")
                        Txta.Text = ""
                        Txta.Focus()
                    Else
                        a = Txta.Text
                        If Not IsNumeric(Txtb.Text) Then
                            MessageBox.Show("b value is not a number")
                            Txtb.Text = ""
                            Txtb.Focus()
                        Else
                            b = Txtb.Text
                        End If
                    End If

                End If

                ' 1 / 3 is a Double, about 0.333. For a = 1, b = 2 and h = 3, the bracket is 32 -
                ' 2 + 1 * 7.5^3 = 451.875, so Ix is about 150.625.
                Ix = 1 / 3 * ((2 * (b ^ 4)) - (2 * ((b - a) ^ 4)) + (a * ((h + (2 * b) + (a / 2)) ^ 3)))
                ' For h = 3 and a = 1, this is (81 - 16) / 12, about 5.417. a = h leaves h^4 / 12,
                ' the same as case 1.
                Iy = ((h ^ 4) - ((h - a) ^ 4)) / 12
            Case 8
                ' h , a, b, c , t
                If Not IsNumeric(Txth.Text) Then
                    MessageBox.Show("h value is not a number")
                    Txth.Text = ""
                    Txth.Focus()
                Else
                    h = Txth.Text
                    If Not IsNumeric(Txta.Text) Then
                        MessageBox.Show("a value is not a number")
                        Txta.Text = ""
                        Txta.Focus()
                    Else
                        a = Txta.Text
                        If Not IsNumeric(Txtb.Text) Then
                            MessageBox.Show("b value is not a number")
                            Txtb.Text = ""
                            Txtb.Focus()
                        Else
                            ' c and then t are read after b, in the same top-to-bottom order as
                            ' the rows the list handler gives them for this case.
                            b = Txtb.Text
                            If Not IsNumeric(Txtc.Text) Then
                                MessageBox.Show("c value is not a number")
                                Txtc.Text = ""
                                Txtc.Focus()
                            Else
                                c = Txtc.Text
                                If Not IsNumeric(Txtt.Text) Then
                                    MessageBox.Show("t value is not a number")
                                    Txtt.Text = ""
                                    Txtt.Focus()
                                Else
                                    t = Txtt.Text
                                End If
                            End If

                        End If
                    End If

                End If
                ' For h = 4, a = 2, b = 3 and t = 1, this is (1 * 8 + 3 * 8 - 2 * 1) / 3 = 10.
                Ix = (1 / 3) * ((t * ((h - a) ^ 3)) + (b * (a ^ 3)) - ((b - t) * ((a - t) ^ 3)))
                ' This uses c and b where Ix uses a and h. With c = 2 and the same other values,
                ' it is (1 + 32 - 3) / 3 = 10.
                Iy = (1 / 3) * ((t * ((b - c) ^ 3)) + (h * (c ^ 3)) - ((h - t) * ((c - t) ^ 3)))
            Case 9
                ' d
                If Not IsNumeric(Txtd.Text) Then
                    MessageBox.Show("d value is not a number")
                    Txtd.Text = ""
                    Txtd.Focus()
                Else
                    d = Txtd.Text
                End If

                ' For d = 2, Ix = PI * 16 / 64, about 0.785.
                Ix = (PI * (d ^ 4)) / 64
                Iy = Ix
            Case 10
                ' d , D
                If Not IsNumeric(Txtd.Text) Then
                    MessageBox.Show("d value is not a number")
                    Txtd.Text = ""
                    Txtd.Focus()
                Else
                    d = Txtd.Text

                    ' The D box is checked only once d has passed, so its message cannot appear
                    ' while d is still bad.
                    If Not IsNumeric(TxtDc.Text) Then
                        MessageBox.Show("D value is not a number")
                        TxtDc.Text = ""
                        TxtDc.Focus()
                    Else
                        Dc = TxtDc.Text
                    End If
                End If
                ' For Dc = 4 and d = 2, this is PI * 240 / 64, about 11.78. d = 0 reduces it to
                ' the solid form of case 9. A d larger than Dc gives a negative result.
                Ix = (PI * ((Dc ^ 4) - (d ^ 4))) / 64
                Iy = Ix
        End Select
        ' Show Ix and Iy
        TxtIx.Text = Ix
        ' Clear() blanks these two boxes but does not reset Ix, Iy or the dimension fields, so a
        ' later click works from whatever values those fields still hold.
        TxtIy.Text = Iy
    End Sub

    ''' <summary>
    ''' This handler has an empty body, so clicking the page changes nothing on the form.
    ''' </summary>
    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

End Class
