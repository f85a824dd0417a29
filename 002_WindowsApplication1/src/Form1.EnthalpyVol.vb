' Converts a number typed into a text box from one unit to another. The zero-based positions
' selected in two list boxes pick the row (input unit) and the column (output unit) of a 15 by 15
' table of multiplication factors, written out as nested Select Case blocks. The click handler
' copies the chosen list items into two labels, checks both selections and the typed value,
' multiplies once by the chosen factor and writes the Single result back to a text box. No state
' is kept between clicks: each conversion reads the controls afresh. Many rows of the table are
' exact multiples or copies of other rows.
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs in a fixed order: update the two labels, check that both lists have a selection, check
    ''' that the input parses as a number, pick one factor by row then column, and display the
    ''' product. Each early exit leaves the rest undone, so a failed check never reaches the display
    ''' step. The form must be compiled with Option Strict Off, because a String is multiplied by a
    ''' Double and the Double result is stored in a Single without explicit conversion calls.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The labels are set before any check, so they show the chosen units even when the method
        ' then exits because a list has no selection or the input is not a number.
        InputentvLb.Text = InputentvLis.SelectedItem()
        OutputentvLb.Text = OutputentvLis.SelectedItem()
        Dim i As Integer
        Dim j As Integer
        ' SelectedIndex is -1 when nothing is selected; the result box is then emptied. No Case
        ' below matches an index above 14, so then Outp keeps its default of 0 and the box shows 0.
        i = InputentvLis.SelectedIndex()
        ' The table is keyed only by these positions, not by the item text, so the order of items
        ' in each list must match the case numbers below. Inserting, removing or reordering an
        ' item in either list silently changes which factor applies.
        j = OutputentvLis.SelectedIndex()
        ' Or evaluates both comparisons, which is harmless here because both are plain integer
        ' tests. Clearing the result box keeps an old answer from standing next to an incomplete
        ' selection.
        If i = -1 Or j = -1 Then
            OutputentvTxt.Text = ""
            Exit Sub
        End If
        Dim Inp As String
        ' Inp stays a String and is converted implicitly at each multiplication, becoming a
        ' Double. The product is then narrowed into Outp, a Single, which keeps only about seven
        ' significant digits. Factors written with twelve digits are therefore rounded in the
        ' stored result.
        Dim Outp As Single
        Inp = InputentvTxt.Text
        ' IsNumeric and the later implicit conversion both follow the current culture, so the
        ' accepted decimal separator depends on the machine settings. Unlike the missing-selection
        ' path, this exit does not clear OutputentvTxt, so the previous result stays visible
        ' behind the message box.
        If IsNumeric(Inp) = False Then
            MsgBox("Input value is not a number", 0)
            Exit Sub
        End If
        ' The outer Select chooses the row from the input list and the inner Select chooses the
        ' column from the output list. Every reachable pair assigns Outp exactly once. Every
        ' diagonal entry (same row and column number) is either a direct copy or a factor of 1, so
        ' choosing the same position in both lists returns the input unchanged.
        Select Case i
            Case 0
                Select Case j
                    Case 0
                        ' This is the only branch with no multiplication: the String converts
                        ' straight to Single, which gives the same result as a factor of 1.
                        Outp = Inp
                    Case 1
                        ' Example: input "2" gives 2 × 0.133680556 = 0.267361112 as a Double,
                        ' which is stored in the Single as about 0.2673611.
                        Outp = Inp * 0.133680556


                    Case 2
                        'kg/cm2      0.160543576
                        Outp = Inp * 0.160543576

                    Case 3
                        'kN/m2        0.0372589458
                        Outp = Inp * 0.0372589458

                    ' Within this row the columns follow fixed scales of the column-3 factor
                    ' 0.0372589458. Columns 5 and 9 equal it, columns 4 and 8 are 1000 times it,
                    ' column 6 is a thousandth of it, column 7 is 1000000 times it and column 10
                    ' is 10000000 times it.
                    Case 4
                        'kgf/m2       37.258945808
                        Outp = Inp * 37.258945808

                    Case 5
                        'Pa           0.0372589458
                        Outp = Inp * 0.0372589458

                    Case 6
                        'MPa           0.0000372589
                        Outp = Inp * 0.0000372589458

                    Case 7
                        'mmHg/mm H2O   37258.945807831
                        Outp = Inp * 37258.945807831

                    Case 8
                        'mmHg         37.258945808
                        Outp = Inp * 37.258945808

                    Case 9
                        'bar         0.0372589458
                        Outp = Inp * 0.0372589458

                    Case 10
                        'atm          372589.458078313
                        Outp = Inp * 372589.458078313
                    Case 11
                        'kg.m/m3          8.905101771
                        Outp = Inp * 8.905101771
                    ' Columns 12 and 13 carry the same factor, a thousandth of the column-11
                    ' factor (8.905101771 / 1000 ≈ 0.00890510177). This split between columns 11
                    ' and 12–13 appears in every row of the table.
                    Case 12
                        ' 1000 kg.m/m3          0.00890510177
                        Outp = Inp * 0.00890510177
                    Case 13
                        'ft.lb/ft3          0.0089051017
                        Outp = Inp * 0.00890510177
                    Case 14
                        'W.h/m3(h)          0.0103497072

                        Outp = Inp * 0.0103497072
                End Select

            ' Every factor in this row equals the row-0 factor in the same column times
            ' 7.480519481, this row's own column-0 factor. Example: 0.0372589458 × 7.480519481 ≈
            ' 0.27871627. Also 0.133680556 × 7.480519481 ≈ 1, so converting from row 0 to column 1
            ' and then from row 1 to column 0 returns the starting value, within rounding.
            Case 1

                Select Case j
                    Case 0
                        'CFU (cd)/ft3 	7.480519481
                        Outp = Inp * 7.480519481
                    Case 1
                        'CFU (th)/m3 	 1
                        Outp = Inp * 1

                    Case 2
                        'CFU (th)/ft3 	 1.200949351
                        Outp = Inp * 1.200949351
                    Case 3
                        'kN/m2 	 0.27871627
                        Outp = Inp * 0.27871627
                    Case 4
                        'kgf/m2 	 278.716269939
                        Outp = Inp * 278.716269939
                    Case 5
                        'Pa 	 0.27871627
                        Outp = Inp * 0.27871627

                    Case 6
                        'MPa 	 0.000278716269939101
                        Outp = Inp * 0.00027871627
                    Case 7
                        'mmHg/mm H2O 	 278716.269939101
                        Outp = Inp * 278716.269939101
                    Case 8
                        'mmHg 	 278.716269939
                        Outp = Inp * 278.716269939
                    Case 9
                        'bar 	 0.27871627
                        Outp = Inp * 0.27871627

                    Case 10
                        'atm 	 2787162.69939101
                        Outp = Inp * 2787162.69939101
                    Case 11
                        'kg.m/m3 	 66.61478727
                        Outp = Inp * 66.61478727
                    Case 12
                        '1000 kg.m/m3 	 0.0666147873
                        Outp = Inp * 0.0666147873
                    Case 13
                        'ft.lb/ft3 	 0.0666147873
                        Outp = Inp * 0.0666147873
                    Case 14
                        'W.h/m3(h) 	 0.0774211861
                        Outp = Inp * 0.0774211861

                End Select
            ' Every factor in this row equals the row-0 factor in the same column times
            ' 6.228838441, this row's column-0 factor. Example: 0.0372589458 × 6.228838441 ≈
            ' 0.232079954, the column-3 value below.
            Case 2
                Select Case j
                    Case 0
                        'kCal (cd)/m3 	 6.228838441
                        Outp = Inp * 6.228838441
                    Case 1
                        'kCal (th)/m3 	 0.832674583
                        Outp = Inp * 0.832674583

                    Case 2
                        'kCal (th)/ft3 	 1
                        Outp = Inp * 1
                    Case 3
                        'kN/m2 	 0.232079954
                        Outp = Inp * 0.232079954

                    Case 4
                        'kgf/m2 	 232.079953903
                        Outp = Inp * 232.079953903

                    Case 5
                        'Pa 	 0.232079954
                        Outp = Inp * 0.232079954

                    Case 6
                        'MPa 	 0.000232079953903468
                        Outp = Inp * 0.000232079954
                    Case 7
                        'mmHg/mm H2O 	 232079.953903468
                        Outp = Inp * 232079.953903468
                    Case 8
                        'mmHg 	 232.079953903
                        Outp = Inp * 232.079953903
                    Case 9
                        'bar 	 0.232079954
                        Outp = Inp * 0.232079954
                    Case 10
                        'atm 	 2320799.53903
                        Outp = Inp * 2320799.53903

                    Case 11
                        'kg.m/m3 	 55.468440225
                        Outp = Inp * 55.468440225
                    Case 12
                        '1000 kg.m/m3 	 0.0554684402
                        Outp = Inp * 0.0554684402
                    Case 13
                        'ft.lb/ft3 	 0.0554684402
                        Outp = Inp * 0.0554684402
                    Case 14
                        'W.h/m3(h) 	 0.0644666539
                        Outp = Inp * 0.0644666539

                End Select
            ' Rows 3 to 10 all follow the pattern set by this row: each of them is this row scaled
            ' by one constant, or an exact copy of it. Within the row, columns 3, 5 and 9 are 1,
            ' columns 4 and 8 are 1000, column 6 is 0.001, column 7 is 1000000 and column 10 is
            ' 10000000.
            Case 3
                Select Case j
                    Case 0
                        'kCal (cd)/m2(h) 	 26.839191993177
                        Outp = Inp * 26.839191993
                    Case 1
                        'kCal (th)/m2(h) 	 3.58787809631136
                        Outp = Inp * 3.587878096
                    Case 2
                        'kCal (th)/ft2(h) 	 4.30885986997202
                        Outp = Inp * 4.30885987
                    Case 3
                        'kW/m2 	 1
                        Outp = Inp * 1

                    Case 4
                        'W/m2 	 1000
                        Outp = Inp * 1000

                    Case 5
                        'kN.m/m2 	 1
                        Outp = Inp * 1
                    Case 6
                        'Vt/sm2 	 0.001
                        Outp = Inp * 0.001

                    Case 7
                        'Vt/mm2 	 1000000
                        Outp = Inp * 1000000
                    Case 8
                        'mVt/m2 	 1000
                        Outp = Inp * 1000
                    Case 9
                        'mN.m/m2 	 1
                        Outp = Inp * 1
                    Case 10
                        'uW/sm2 	 10000000
                        Outp = Inp * 10000000

                    Case 11
                        'kG.m/m2(h) 	 239.005736138
                        Outp = Inp * 239.005736138
                    Case 12
                        '1000 kg.m/m2(h) 	 0.239005736
                        Outp = Inp * 0.239005736
                    Case 13
                        'ft.lb/ft2(h) 	 0.239005736
                        Outp = Inp * 0.239005736
                    Case 14
                        ' atm/cm (h) 	 0.277777777777
                        Outp = Inp * 0.277777778

                End Select
            ' Every factor in this row is the row-3 factor in the same column times 0.001.
            ' Examples: 1000 becomes 1, and 239.005736138 becomes 0.239005736 (rounded to the
            ' digits written).
            Case 4
                Select Case j
                    Case 0
                        'kCal (cd)/cm2(h) 	 0.026839192
                        Outp = Inp * 0.026839192
                    Case 1
                        'kCal (th)/m2(h) 	 0.00358787809631136
                        Outp = Inp * 0.0035878781
                    Case 2
                        'kCal (th)/ft2(h) 	 0.00430885986997202
                        Outp = Inp * 0.00430885987
                    Case 3
                        ' kW/cm2 	 0.001
                        Outp = Inp * 0.001

                    Case 4
                        'W/cm2 	 1
                        Outp = Inp * 1

                    Case 5
                        'kN.m/cm2 	 0.001
                        Outp = Inp * 0.001
                    Case 6
                        'Vt/sm2 	 0.000001
                        Outp = Inp * 0.000001
                    Case 7
                        'Vt/mm2 	 1000
                        Outp = Inp * 1000
                    Case 8
                        'mVt/m2 	 1
                        Outp = Inp * 1
                    Case 9
                        'mN.m/cm2 	 0.001
                        Outp = Inp * 0.001
                    Case 10
                        'uW/sm2 	 10000
                        Outp = Inp * 10000



                    Case 11
                        'kG.m/m2(h) 	 0.239005736
                        Outp = Inp * 0.239005736
                    Case 12
                        '1000 kg.m/m2(h) 	 0.000239005736138
                        Outp = Inp * 0.000239005736
                    Case 13
                        'ft.lb/ft2(h) 	 0.000239005736138
                        Outp = Inp * 0.000239005736
                    Case 14
                        ' atm/cm (h) 	 0.000277777777777
                        Outp = Inp * 0.000277777778
                End Select
            ' This row repeats row 3 factor for factor, so inputs chosen at positions 3 and 5 give
            ' identical outputs for the same number and target. Row 9 repeats it as well.
            Case 5
                Select Case j
                    Case 0
                        'kCal (cd)/m2*sut 	 26.839191993177
                        Outp = Inp * 26.839191993
                    Case 1
                        'kCal (th)/m2*sut 	 3.58787809631136
                        Outp = Inp * 3.587878096
                    Case 2
                        'kCal (th)/ft2*sut 	 4.30885986997202
                        Outp = Inp * 4.30885987
                    Case 3
                        'kW/m2*mkm 	 1
                        Outp = Inp * 1

                    Case 4
                        'W/m2*mkm 	 1000
                        Outp = Inp * 1000
                    Case 5
                        'kN.m/m2 *mkm	 1
                        Outp = Inp * 1
                    Case 6
                        'Vt/s m2 *mkm	 0.001
                        Outp = Inp * 0.001
                    Case 7
                        ' Vt/mm2 * mkm 	 1000000
                        Outp = Inp * 1000000

                    Case 8
                        'mVt/m2 *mkm	 1000
                        Outp = Inp * 1000
                    Case 9
                        'mN.m/m2*mkm 	 1
                        Outp = Inp * 1
                    Case 10
                        'uVt/s m2 *mkm	 10000000
                        Outp = Inp * 10000000
                    Case 11
                        'kg.m/m2 *sut	 239.005736138
                        Outp = Inp * 239.005736138
                    Case 12
                        '1000 kg.m/m2*sut 	 0.239005736
                        Outp = Inp * 0.239005736
                    Case 13
                        'ft.lb/ft2*sut 	 0.239005736
                        Outp = Inp * 0.239005736
                    Case 14
                        'atm/cm*sut 	 0.277777778
                        Outp = Inp * 0.277777778
                End Select
            ' Every factor here is the row-3 factor times 1000, for example 10000000 becomes
            ' 10000000000 in column 10. An input of 3 to column 10 therefore gives 3E+10, which
            ' the Single can hold only to about seven significant digits.
            Case 6
                Select Case j
                    ' This factor carries more digits than the Single result can keep, so the
                    ' displayed value is rounded to about seven significant digits whatever the
                    ' input.
                    Case 0
                        'kCal (cd)/m2*Sut 	 26839.191993177
                        Outp = Inp * 26839.191993183
                    Case 1
                        'kCal (th)/m2*Sut 	 3587.87809631136
                        Outp = Inp * 3587.878096311
                    Case 2
                        'kCal (th)/ft2*Sut 	 4308.85986997202
                        Outp = Inp * 4308.859869974
                    Case 3
                        'kW/m2*Mkm 	 1000
                        Outp = Inp * 1000

                    Case 4
                        'W/m2*Mkm 	 1000000
                        Outp = Inp * 1000000
                    Case 5
                        'kN.m/m2 *Mkm	 1000
                        Outp = Inp * 1000
                    Case 6
                        'Vt/s m2 *Mkm	 1
                        Outp = Inp * 1
                    Case 7
                        ' Vt/mm2 * Mkm 	 1000000000
                        Outp = Inp * 1000000000
                    Case 8
                        'mVt/m2 *Mkm	1000000
                        Outp = Inp * 1000000
                    Case 9
                        'mN.m/m2*Mkm 	 1000
                        Outp = Inp * 1000
                    Case 10
                        'uVt/s m2 *Mkm	 10000000000
                        Outp = Inp * 10000000000
                    Case 11
                        'kg.m/m2 *Sut	 239005.736137667
                        Outp = Inp * 239005.736137667
                    Case 12
                        '1000 kg.m/m2*Sut 	 239.005736138
                        Outp = Inp * 239.005736138
                    Case 13
                        'ft.lb/ft2*Sut 	 239.005736138
                        Outp = Inp * 239.005736138
                    Case 14
                        'atm/cm*Sut 	 277.777777778
                        Outp = Inp * 277.777777778
                End Select
            ' Every factor in this row is the row-3 factor times 0.000001. Examples: column 7
            ' drops from 1000000 to 1, and column 6 from 0.001 to 0.000000001.
            Case 7
                Select Case j
                    Case 0
                        'kCal (cd)/ft2*(s·cm)  2.68352794306619E-5
                        Outp = Inp * 0.000026839192
                    Case 1
                        'kCal (th)/m2*(s·cm)  3.58787809631E-06
                        Outp = Inp * 0.00000358787809631
                    Case 2
                        'kCal (th)/ft2 * (s · cm)  4.30885986997E-06
                        Outp = Inp * 0.00000430885986997
                    Case 3
                        'kW/m2*mkm 	 0.000001
                        Outp = Inp * 0.000001
                    Case 4
                        'W/m2*mkm 	 0.001
                        Outp = Inp * 0.001
                    Case 5
                        'kN.m/m2*mkm 	 0.000001
                        Outp = Inp * 0.000001

                    Case 6
                        'W/m2*Mkm 	 0.000000001
                        Outp = Inp * 0.000000001

                    Case 7
                        '  W/mm2 * mkm  1
                        Outp = Inp * 1
                    Case 8
                        'mW/m2*mkm 	 0.001
                        Outp = Inp * 0.001
                    Case 9
                        'mN.m/m2 *mkm 	 0.000001
                        Outp = Inp * 0.000001
                    ' The column-10 factor follows the same scaling: 10000000 in row 3 times
                    ' 0.000001 gives 10.
                    Case 10
                        '  uW/m2 * sm  10
                        Outp = Inp * 10

                    Case 11
                        'kG.m/m2 * (s·cm) 	 0.0002390057
                        Outp = Inp * 0.000239005736
                    Case 12
                        '1000 kg.m/m2 	 2.39005736138E-07
                        Outp = Inp * 0.000000239005736138
                    Case 13
                        'ft.lb/ft2 	 2.39005736138E-07
                        Outp = Inp * 0.000000239005736138
                    Case 14
                        'atm/cm 	2.7777777777778E-07
                        Outp = Inp * 0.000000277777777778
                End Select
            ' This row repeats row 4 exactly in all fifteen columns, so positions 4 and 8 in the
            ' input list convert identically.
            Case 8
                Select Case j
                    Case 0
                        'kCal (cd)/cm2(s)  0.026839192
                        Outp = Inp * 0.026839192
                    Case 1
                        'kCal (th)/m2*s 	 0.0035878781
                        Outp = Inp * 0.0035878781
                    Case 2
                        'kCal (th)/ft2*s 	 0.00430885987
                        Outp = Inp * 0.00430885987
                    Case 3
                        ' kW/cm2 	 0.001
                        Outp = Inp * 0.001
                    Case 4
                        'W/cm2 	 1
                        Outp = Inp * 1
                    Case 5
                        'kN.m/cm2 	 0.001
                        Outp = Inp * 0.001
                    Case 6
                        'Vt/sm2 	 0.000001
                        Outp = Inp * 0.000001
                    Case 7
                        'Vt/mm2 	 1000
                        Outp = Inp * 1000
                    Case 8
                        'mVt/m2 	 1
                        Outp = Inp * 1
                    Case 9
                        'mN.m/cm2 	 0.001
                        Outp = Inp * 0.001
                    Case 10
                        'uW/sm2 	 10000
                        Outp = Inp * 10000
                    Case 11
                        'kG.m/m2 * s 	 0.239005736
                        Outp = Inp * 0.239005736
                    Case 12
                        '1000 kg.m/m2 * s 	 0.000239005736
                        Outp = Inp * 0.000239005736
                    Case 13
                        'ft.lb/ft2 * s 	 0.000239005736
                        Outp = Inp * 0.000239005736
                    Case 14
                        'atm/cm * s 	0.000277777778
                        Outp = Inp * 0.000277777778
                End Select
            ' This row repeats row 3 exactly in all fifteen columns, the third copy alongside row
            ' 5.
            Case 9
                Select Case j
                    Case 0
                        'kCal (cd)/m2(min) 	 26.839191993
                        Outp = Inp * 26.839191993
                    Case 1
                        'kCal (th)/m2(min) 	 3.587878096
                        Outp = Inp * 3.587878096
                    Case 2
                        'kCal (th)/ft2(min) 	 4.30885987
                        Outp = Inp * 4.30885987
                    Case 3
                        ' W/m2*mkm 	 1
                        Outp = Inp * 1
                    Case 4
                        'W/m2*mkm 	 1000
                        Outp = Inp * 1000
                    Case 5
                        'kN.m/m2(min) 	 1
                        Outp = Inp * 1
                    Case 6
                        'Vt/sm2 	 0.001
                        Outp = Inp * 0.001
                    Case 7
                        'Vt/mm2 	 1000000
                        Outp = Inp * 1000000
                    Case 8
                        'mVt/m2(min) 	 1000
                        Outp = Inp * 1000
                    Case 9
                        'mN.m/m2(min) 	 1
                        Outp = Inp * 1
                    Case 10
                        'uW/sm2 	 10000000
                        Outp = Inp * 10000000
                    Case 11
                        'kG.m/m2(min) 	 239.005736138
                        Outp = Inp * 239.005736138
                    Case 12
                        ' kg.m/m2(min) 	 0.239005736
                        Outp = Inp * 0.239005736
                    Case 13
                        'ft.lb/ft2(min) 	 0.239005736
                        Outp = Inp * 0.239005736
                    Case 14
                        ' atm/cm*s 	0.277777778
                        Outp = Inp * 0.277777778
                End Select
            ' Every factor in this row is the row-3 factor times 0.0000001. Examples: column 7
            ' becomes 0.1, column 10 becomes 1 (the diagonal), and column 4 becomes 0.0001.
            Case 10
                Select Case j
                    Case 0
                        'kCal (cd)/m2(s) 	 2.68391919932E-06
                        Outp = Inp * 0.00000268391919932
                    Case 1
                        'kCal (th)/m2(s) 	 3.58787809631E-07
                        Outp = Inp * 0.000000358787809631
                    Case 2
                        'kCal (th)/ft2(s) 	 4.30885986997E-07
                        Outp = Inp * 0.000000430885986997
                    Case 3
                        ' kW/m2*mkm 	0.0000001
                        Outp = Inp * 0.0000001
                    Case 4
                        'W/m2*mkm 	 0.0001
                        Outp = Inp * 0.0001
                    Case 5
                        'kN.m/m2(s) 	 0.0000001
                        Outp = Inp * 0.0000001
                    Case 6
                        'Vt/sm2 	 0.0000000001
                        Outp = Inp * 0.0000000001
                    Case 7
                        'Vt/mm2 	 0.1
                        Outp = Inp * 0.1
                    Case 8
                        'mVt/m2(s) 	 0.0001
                        Outp = Inp * 0.0001
                    Case 9
                        'mN.m/m2(s) 	 0.0000001
                        Outp = Inp * 0.0000001
                    Case 10
                        'uW/sm2 	 1
                        Outp = Inp * 1
                    Case 11
                        'kG.m/m2(min) 	 0.0000239005736138
                        Outp = Inp * 0.0000239005736
                    Case 12
                        'kg.m/m2(min) 	 2.39005736138E-08
                        Outp = Inp * 0.0000000239005736138
                    Case 13
                        'ft.lb/ft2(min) 	 2.39005736138E-08

                        Outp = Inp * 0.0000000239005736138
                    Case 14
                        ' atm/cm*s 	 2.77777777778E-08
                        Outp = Inp * 0.0000000277777777778
                End Select
            ' Rows 12, 13 and 14 are built from this row. Within it, column 11 is the diagonal 1,
            ' columns 12 and 13 are 0.001, columns 3, 5 and 9 share 0.004184, and columns 4 and 8
            ' are 1000 times that (4.184). Column 14 is 4.184 / 3600 ≈ 0.00116222222.
            Case 11
                Select Case j
                    Case 0
                        'kCal (cd)·m 	 0.112295179299224
                        Outp = Inp * 0.112295179
                    Case 1
                        'kCal (th)·m 	 0.015011681955456
                        Outp = Inp * 0.015011682
                    Case 2
                        'kCal (th)·ft 	 0.0180282696961472
                        Outp = Inp * 0.0180282697
                    Case 3
                        'kW·s 	 0.004184
                        Outp = Inp * 0.004184

                    Case 4
                        'W·s 	 4.184
                        Outp = Inp * 4.184

                    Case 5
                        ' J  0.004184
                        Outp = Inp * 0.004184
                    Case 6
                        'MW·s 	 0.000004184
                        Outp = Inp * 0.000004184

                    Case 7
                        'MW * Ч 	 4184
                        Outp = Inp * 4184
                    Case 8
                        'mW·s 	 4.184
                        Outp = Inp * 4.184
                    Case 9
                        'mJ 	 0.004184
                        Outp = Inp * 0.004184
                    Case 10
                        'uW·s 	 41840

                        Outp = Inp * 41840
                    Case 11
                        'kgm 	 1

                        Outp = Inp * 1
                    Case 12
                        'kg·m 	 0.001

                        Outp = Inp * 0.001
                    Case 13
                        'ft.lb 	 0.001

                        Outp = Inp * 0.001

                    Case 14
                        '  W/h (u) 0.00116222222
                        Outp = Inp * 0.00116222222
                End Select
            ' Every factor in this row is the row-11 factor times 1000. Examples: 0.004184 becomes
            ' 4.184, 1 becomes 1000 in column 11, and 0.00116222222 becomes 1.162222222 in column
            ' 14. Columns 12 and 13 therefore both land on the diagonal value 1.
            Case 12
                Select Case j
                    Case 0
                        'kCal (cd)·m 	 112.295179299
                        Outp = Inp * 112.295179299
                    Case 1
                        'kCal (th)·m 	 15.011681955
                        Outp = Inp * 15.011681955
                    Case 2
                        'kcal (th)*ft 	 18.028269696
                        Outp = Inp * 18.028269696
                    Case 3
                        'kW·s 	 4.184
                        Outp = Inp * 4.184
                    Case 4
                        'W·s 	 4184
                        Outp = Inp * 4184

                    Case 5
                        'J 	 4.184
                        Outp = Inp * 4.184

                    Case 6
                        'MW·s 	 0.004184
                        Outp = Inp * 0.004184
                    Case 7
                        'MW·ч 	 4184000
                        Outp = Inp * 4184000
                    Case 8
                        'mW·s 	 4184
                        Outp = Inp * 4184
                    Case 9
                        'mJ 	 4.184
                        Outp = Inp * 4.184
                    Case 10
                        'uW·s 	 41840000
                        Outp = Inp * 41840000
                    Case 11
                        'kg·m 	 1000
                        Outp = Inp * 1000
                    Case 12
                        '1000 kg.m 	 1
                        Outp = Inp * 1

                    Case 13
                        'ft.lb 	 1
                        Outp = Inp * 1

                    Case 14
                        ' Unlike its neighbours this case has no unit note. Its factor equals the
                        ' row-13 column-14 factor and is 1000 times the row-11 value, which keeps
                        ' the row a clean multiple of row 11.
                        Outp = Inp * 1.162222222
                End Select

            ' This row repeats row 12 exactly in all fifteen columns, so positions 12 and 13 in
            ' the input list convert identically.
            Case 13
                Select Case j
                    Case 0
                        'kCal (cd) 	 112.295179299
                        Outp = Inp * 112.295179299
                    Case 1
                        'kCal (th) 	 15.011681955
                        Outp = Inp * 15.011681955
                    Case 2
                        'kCal (th) 	 18.028269696
                        Outp = Inp * 18.028269696
                    Case 3
                        'KJ*s 	 4.184
                        Outp = Inp * 4.184
                    Case 4
                        'V*s 	 4184
                        Outp = Inp * 4184
                    Case 5
                        '* 4.184
                        Outp = Inp * 4.184
                    Case 6
                        'MJ*s 	 0.004184
                        Outp = Inp * 0.004184
                    Case 7
                        'MJ*u(t) 	 4184000
                        Outp = Inp * 4184000
                    Case 8
                        'mV*s 	 4184
                        Outp = Inp * 4184
                    Case 9
                        'mJ 	 4.184
                        Outp = Inp * 4.184
                    Case 10
                        'mkJ 	 41840000
                        Outp = Inp * 41840000
                    Case 11
                        'kg*m 	 1000
                        Outp = Inp * 1000
                    Case 12
                        '1000 kg*m 	 1
                        Outp = Inp * 1
                    Case 13
                        'ft*lb 	 1
                        Outp = Inp * 1
                    Case 14
                        'atm/cm 	 1.162222222
                        Outp = Inp * 1.162222222
                End Select
            ' Every factor in this row is the row-12 factor times 0.86042065, this row's own
            ' column-12 factor. Examples: 4.184 × 0.86042065 ≈ 3.6 and 1000 × 0.86042065 ≈ 860.42.
            ' Since 0.86042065 × 1.162222222 ≈ 1, going from row 12 to column 14 and back returns
            ' the input, within rounding.
            Case 14
                Select Case j
                    Case 0
                        'kCal (cd)/kWt*h 	 96.621091175
                        Outp = Inp * 96.621091175
                    Case 1
                        'kcal (th)/kWt*h 	 12.916361147
                        Outp = Inp * 12.916361147
                    Case 2
                        'kcal (th)/kWt*h 	 15.511895532
                        Outp = Inp * 15.511895532


                    Case 3
                        'kJ/kW * h 	 3.6
                        Outp = Inp * 3.6
                    Case 4
                        'kV/W  3600
                        Outp = Inp * 3600

                    Case 5
                        'kJ/W*s 	 3.6
                        Outp = Inp * 3.6

                    Case 6
                        'MJ/kW*H 	 0.0036
                        Outp = Inp * 0.0036
                    Case 7
                        'MJ/kW·H 	 3600000
                        Outp = Inp * 3600000
                    Case 8
                        'mJ/kWh 	 3600
                        Outp = Inp * 3600
                    Case 9
                        'mJ/W*s 	 3.6
                        Outp = Inp * 3.6

                    Case 10
                        'uJ/kW*H 	 36000000
                        Outp = Inp * 36000000
                    Case 11
                        'kG.m 	 860.420650095602
                        Outp = Inp * 860.420650096
                    Case 12
                        '1000 kg.m 	 0.86042065
                        Outp = Inp * 0.86042065
                    Case 13
                        'ft.lb 	 0.86042065
                        Outp = Inp * 0.86042065
                    Case 14
                        'atm/cm 	 1
                        Outp = Inp * 1

                End Select

        End Select

        ' The Single is turned into text with the current culture's formatting, so very large or
        ' very small results may appear in exponent form, such as 3E+10. Any change to the
        ' precision of the result has to change the type of Outp, because it is this Single that
        ' gets displayed.
        OutputentvTxt.Text = Outp

    End Sub

  
End Class
