Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Label1_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged_5(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Reads the two unit selections and the typed amount, multiplies by the factor for that pair,
    ''' and writes the result to OutputhtTxt. Input text that is not numeric only raises a message
    ''' box.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' When no item is selected, SelectedItem is Nothing and the label ends up blank.
        InputhtLb.Text = InputhtLis.SelectedItem
        OutputhtLb.Text = OutputhtLis.SelectedItem
        ' SelectedIndex is -1 when nothing is selected; the result box is then emptied and
        ' nothing is converted.
        i = InputhtLis.SelectedIndex
        j = OutputhtLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputhtTxt.Text = ""
            Exit Sub
        End If
        Inp = InputhtTxt.Text
        ' This check must come before any multiplication, because converting non-numeric text
        ' would throw InvalidCastException. An empty box fails the check too, so it only shows the
        ' message. IsNumeric follows the current culture, so separators such as "1,5" depend on
        ' regional settings.
        If Not IsNumeric(Inp) Then
            MessageBox.Show("Input value is not a number")
        Else
            ' Each Case number, outer and inner, is a position in InputhtLis or OutputhtLis.
            ' Reordering or inserting list items shifts every pair, so this table and the lists'
            ' item order must be changed together.
            Select Case i
                Case 0 'Btu/(h.ft^2 F)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            ' Same unit in and out: the text is converted straight to Single with
                            ' no factor applied.
                            Outp = Inp
                        Case 1 'Btu/(s.ft^2 F)
                            ' The text is converted to Double for the product, then narrowed to
                            ' Single on assignment. For example, "2" times 0.000277777778 is
                            ' stored as about 0.0005555556.
                            Outp = Inp * 0.000277777778
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 0.00000567826334111
                        Case 3 'kW/(m^2 K)
                            Outp = Inp * 0.00567826334
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 5.678263341
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 0.000567826334
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 0.00203521577
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 20.441748028
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 5.678263341
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 4.885695035
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 0.000135713751
                    End Select
                Case 1 'Btu/(s.ft^2 F)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            Outp = Inp * 3600
                        Case 1 'Btu/(s.ft^2 F)
                            Outp = Inp * 1
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 0.020441748
                        Case 3 'kW/(m^2 K)
                            Outp = Inp * 20.441748028
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 20441.748028009
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 2.044174803
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 7.326776754
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 73590.292900831
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 20441.748028009
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 17588.50212735
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 0.488569504
                    End Select
                Case 2 'MW/(m^2 K)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            Outp = Inp * 176110.183682306
                        Case 1 'Btu/(s.ft^2 F)
                            Outp = Inp * 48.919495467
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 1
                        Case 3 'kW/(m^2 K)
                            ' Worked example: input 2 gives 2 * 1000 = 2000.
                            Outp = Inp * 1000
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 1000000
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 100
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 358.422222222
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 3600000
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 1000000
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 860420.650095602
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 23.900573614
                    End Select
                Case 3 'kW/(m^2 K)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            Outp = Inp * 176.110183682
                        Case 1 'Btu/(s.ft^2 F)
                            Outp = Inp * 0.0489194955
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 0.001
                        Case 3 'kW/(m^2 K)
                            Outp = Inp * 1
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 1000
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 0.1
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 0.358422222
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 3600
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 1000
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 860.420650096
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 0.0239005736
                    End Select
                ' Every factor in this W/(m^2 K) row is identical to the J/(s.m^2 C) row (Case 8), so
                ' an edit to one row should be checked against the other.
                Case 4 'W/(m^2 K)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            Outp = Inp * 0.176110184
                        Case 1 'Btu/(s.ft^2 F)
                            Outp = Inp * 0.0000489194955
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 0.000001
                        Case 3 'kW/(m^2 K)
                            Outp = Inp * 0.001
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 1
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 0.0001
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 0.000358422222
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 3.6
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 1
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 0.86042065
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 0.0000239005736
                    End Select
                Case 5 'W/(cm^2 C)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            Outp = Inp * 1761.101836823
                        Case 1 'Btu/(s.ft^2 F)
                            Outp = Inp * 0.489194955
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 0.01
                        Case 3 'kW/(m^2 K)
                            Outp = Inp * 10
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 10000
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 1
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 3.584222222
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 36000
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 10000
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 8604.206500956
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 0.239005736
                    End Select
                Case 6 'W/(in^2 F)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            Outp = Inp * 491.34839517
                        Case 1 'Btu/(s.ft^2 F)
                            Outp = Inp * 0.136485665
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 0.00279000558
                        Case 3 'kW/(m^2 K)
                            Outp = Inp * 2.79000558
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 2790.005580011
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 0.279000558
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 1
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 10044.02008804
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 2790.005580011
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 2400.578414924
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 0.0666827337
                    End Select
                Case 7 'kJ/(h.m^2 K)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            Outp = Inp * 0.0489194955
                        Case 1 'Btu/(s.ft^2 F)
                            Outp = Inp * 0.0000135887487
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 0.000000277777777778
                        Case 3 'kW/(m^2 K)
                            Outp = Inp * 0.000277777778
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 0.277777778
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 0.0000277777778
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 0.0000995617284
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 1
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 0.277777778
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 0.239005736
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 0.00000663904822605
                    End Select
                ' Identical to the W/(m^2 K) row (Case 4) factor for factor.
                Case 8 'J/(s.m^2 C)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            Outp = Inp * 0.176110184
                        Case 1 'Btu/(s.ft^2 F)
                            Outp = Inp * 0.0000489194955
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 0.000001
                        Case 3 'kW/(m^2 K)
                            Outp = Inp * 0.001
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 1
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 0.0001
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 0.000358422222
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 3.6
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 1
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 0.86042065
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 0.0000239005736
                    End Select
                Case 9 'kcal/(h.m^2 C)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            Outp = Inp * 0.204679169
                        Case 1 'Btu/(s.ft^2 F)
                            Outp = Inp * 0.0000568553247
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 0.00000116222222222
                        Case 3 'kW/(m^2 K)
                            Outp = Inp * 0.00116222222
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 1.162222222
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 0.000116222222
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 0.000416566272
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 4.184
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 1.162222222
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 1
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 0.0000277777778
                    End Select
                Case 10 'cal/(s.cm^2 C)
                    Select Case j
                        Case 0 'Btu/(h.ft^2 F)
                            Outp = Inp * 7368.450085268
                        Case 1 'Btu/(s.ft^2 F)
                            Outp = Inp * 2.04679169
                        Case 2 'MW/(m^2 K)
                            Outp = Inp * 0.04184
                        Case 3 'kW/(m^2 K)
                            Outp = Inp * 41.84
                        Case 4 'W/(m^2 K)
                            Outp = Inp * 41840
                        Case 5 'W/(cm^2 C)
                            Outp = Inp * 4.184
                        Case 6 'W/(in^2 F)
                            Outp = Inp * 14.996385778
                        Case 7 'kJ/(h.m^2 K)
                            Outp = Inp * 150624
                        Case 8 'J/(s.m^2 C)
                            Outp = Inp * 41840
                        Case 9 'kcal/(h.m^2 C)
                            Outp = Inp * 36000
                        Case 10 'cal/(s.cm^2 C)
                            Outp = Inp * 1
                    End Select
            End Select
            ' The Single is turned into text using the current culture, so the decimal separator
            ' shown follows regional settings. Precision beyond about 7 digits has already been
            ' lost at this point.
            OutputhtTxt.Text = Outp
        End If
    End Sub

    Private Sub Label1_Click_6(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox33_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox34_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged_6(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click_6(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged_6(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
