Imports System.Math
Imports System.Drawing.Color

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts the text in InputvlTxt from the unit picked in InputvlLis to the unit picked in
    ''' OutputvlLis and writes the result to OutputvlTxt. The factors imply this list order for both
    ''' lists: 0 ft/s, 1 ft/min, 2 ft/h, 3 in/s, 4 in/min, 5 in/h, 6 m/s, 7 m/min, 8 m/h, 9 cm/s, 10
    ''' cm/min, 11 cm/h, 12 mm/s, 13 mph, 14 km/h. Reordering or inserting list items without
    ''' changing every case below makes the results wrong without any error.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' SelectedItem is an Object assigned to a String, so this relies on implicit conversion.
        ' With nothing selected the label is cleared.
        InputvlLb.Text = InputvlLis.SelectedItem
        OutputvlLb.Text = OutputvlLis.SelectedItem
        i = InputvlLis.SelectedIndex
        j = OutputvlLis.SelectedIndex
        ' A value of -1 from either list blanks the output and returns before the input box is
        ' read, so no conversion runs on a half-made selection.
        If i = -1 Or j = -1 Then
            OutputvlTxt.Text = ""
            Exit Sub
        End If
        ' The labels and indices are updated before the number check, so the labels follow the
        ' lists even when the input is rejected.
        Inp = InputvlTxt.Text
        ' IsNumeric follows the current culture, so the accepted decimal and group separators
        ' depend on regional settings.
        If Not IsNumeric(Inp) Then
            ' The second argument is the caption, so the box is titled "0".
            MessageBox.Show("Input value is not a number", "0")
            ' After a rejected input, OutputvlTxt keeps its previous result; only the
            ' empty-selection path above clears it.
            Exit Sub
        End If
        ' Outer case picks the source unit and inner case the target unit. Each factor is how many
        ' target units equal one source unit, so Outp = Inp * factor. The diagonal entries are 1.
        Select Case i
            ' Each row combines a length factor with a time factor. For example, ft/s to m/min is
            ' 0.3048 * 60 = 18.288.
            Case 0
                Select Case j
                    Case 0
                        ' Unlike the other diagonal entries, this one copies Inp without
                        ' multiplying.
                        Outp = Inp
                    Case 1
                        ' There are 60 s in a minute and 3600 s in an hour, so the ft/min and ft/h
                        ' columns scale ft/s by those counts.
                        Outp = Inp * 60
                    Case 2
                        Outp = Inp * 3600
                    Case 3
                        Outp = Inp * 12
                    Case 4
                        Outp = Inp * 720
                    Case 5
                        ' 12 inches per foot × 3600 s = 43200 in/h per ft/s.
                        Outp = Inp * 43200
                    Case 6
                        Outp = Inp * 0.3048
                    Case 7
                        Outp = Inp * 18.288
                    Case 8
                        ' 0.3048 m × 3600 s = 1097.28 m/h per ft/s.
                        Outp = Inp * 1097.28
                    Case 9
                        Outp = Inp * 30.48
                    Case 10
                        Outp = Inp * 1828.8
                    Case 11
                        Outp = Inp * 109728
                    Case 12
                        Outp = Inp * 304.8
                    Case 13
                        ' 1 ft/s = 3600 / 5280 mph, which is 0.681818182 after rounding.
                        Outp = Inp * 0.681818182
                    Case 14
                        ' 0.3048 m/s × 3.6 = 1.09728 km/h.
                        Outp = Inp * 1.09728
                End Select
            ' The ft/min row is the ft/s row divided by 60, for example 0.3048 / 60 = 0.00508 m/s
            ' and 12 / 60 = 0.2 in/s.
            Case 1
                Select Case j
                    Case 0
                        ' Thirds, sixths and sixtieths are rounded to about ten significant
                        ' digits, so round trips are not exact. 1 ft/s to ft/min and back gives 60
                        ' * 0.0166666667 = 1.000000002.
                        Outp = Inp * 0.0166666667
                    Case 1
                        Outp = Inp * 1
                    Case 2
                        Outp = Inp * 60
                    Case 3
                        Outp = Inp * 0.2
                    Case 4
                        Outp = Inp * 12
                    Case 5
                        Outp = Inp * 720
                    Case 6
                        Outp = Inp * 0.00508
                    Case 7
                        Outp = Inp * 0.3048
                    Case 8
                        Outp = Inp * 18.288
                    Case 9
                        Outp = Inp * 0.508
                    Case 10
                        Outp = Inp * 30.48
                    Case 11
                        Outp = Inp * 1828.8
                    Case 12
                        Outp = Inp * 5.08
                    Case 13
                        ' 0.681818182 / 60 = 0.0113636364 mph per ft/min.
                        Outp = Inp * 0.0113636364
                    Case 14
                        Outp = Inp * 0.018288
                End Select
            ' The ft/h row is the ft/s row divided by 3600, for example 12 / 3600 = 0.00333333333
            ' in/s.
            Case 2
                Select Case j
                    Case 0
                        Outp = Inp * 0.000277777778
                    Case 1
                        Outp = Inp * 0.0166666667
                    Case 2
                        Outp = Inp * 1
                    Case 3
                        Outp = Inp * 0.00333333333
                    Case 4
                        Outp = Inp * 0.2
                    Case 5
                        Outp = Inp * 12
                    Case 6
                        ' 0.3048 / 3600 = 0.0000846666667 m/s per ft/h.
                        Outp = Inp * 0.0000846666667
                    Case 7
                        Outp = Inp * 0.00508
                    Case 8
                        Outp = Inp * 0.3048
                    Case 9
                        Outp = Inp * 0.00846666667
                    Case 10
                        Outp = Inp * 0.508
                    Case 11
                        Outp = Inp * 30.48
                    Case 12
                        Outp = Inp * 0.0846666667
                    Case 13
                        ' There are 5280 feet in a mile, so 1 ft/h is 1 / 5280 = 0.000189393939
                        ' mph.
                        Outp = Inp * 0.000189393939
                    Case 14
                        Outp = Inp * 0.0003048
                End Select
            ' One inch is 1/12 foot = 0.0833333333 ft and exactly 0.0254 m. The remaining entries
            ' scale those two values by the time ratios.
            Case 3
                Select Case j
                    Case 0
                        Outp = Inp * 0.0833333333
                    Case 1
                        Outp = Inp * 5
                    Case 2
                        Outp = Inp * 300
                    Case 3
                        Outp = Inp * 1
                    Case 4
                        Outp = Inp * 60
                    Case 5
                        Outp = Inp * 3600
                    Case 6
                        Outp = Inp * 0.0254
                    Case 7
                        ' 0.0254 m/s × 60 = 1.524 m/min.
                        Outp = Inp * 1.524
                    Case 8
                        Outp = Inp * 91.44
                    Case 9
                        Outp = Inp * 2.54
                    Case 10
                        Outp = Inp * 152.4
                    Case 11
                        Outp = Inp * 9144
                    Case 12
                        Outp = Inp * 25.4
                    Case 13
                        ' A mile has 63360 inches, so 1 in/s = 3600 / 63360 = 0.0568181818 mph.
                        Outp = Inp * 0.0568181818
                    Case 14
                        Outp = Inp * 0.09144
                End Select
            ' The in/min row is the in/s row divided by 60, for example 0.0254 / 60 =
            ' 0.000423333333 m/s.
            Case 4
                Select Case j
                    Case 0
                        Outp = Inp * 0.00138888889
                    Case 1
                        Outp = Inp * 0.0833333333
                    Case 2
                        Outp = Inp * 5
                    Case 3
                        Outp = Inp * 0.0166666667
                    Case 4
                        Outp = Inp * 1
                    Case 5
                        Outp = Inp * 60
                    Case 6
                        Outp = Inp * 0.000423333333
                    Case 7
                        Outp = Inp * 0.0254
                    Case 8
                        Outp = Inp * 1.524
                    Case 9
                        Outp = Inp * 0.0423333333
                    Case 10
                        Outp = Inp * 2.54
                    Case 11
                        Outp = Inp * 152.4
                    Case 12
                        Outp = Inp * 0.423333333
                    Case 13
                        ' 0.0568181818 / 60 = 0.000946969697 mph per in/min.
                        Outp = Inp * 0.000946969697
                    Case 14
                        Outp = Inp * 0.001524
                End Select
            ' The in/h row is the in/s row divided by 3600, for example 0.0833333333 / 3600 =
            ' 0.0000231481481 ft/s.
            Case 5
                Select Case j
                    Case 0
                        Outp = Inp * 0.0000231481481
                    Case 1
                        Outp = Inp * 0.00138888889
                    Case 2
                        Outp = Inp * 0.0833333333
                    Case 3
                        Outp = Inp * 0.000277777778
                    Case 4
                        Outp = Inp * 0.0166666667
                    Case 5
                        Outp = Inp * 1
                    Case 6
                        ' 0.0254 / 3600 = 0.00000705555555556 m/s per in/h. This is one of the few
                        ' factors carried to more digits.
                        Outp = Inp * 0.00000705555555556
                    Case 7
                        Outp = Inp * 0.000423333333
                    Case 8
                        Outp = Inp * 0.0254
                    Case 9
                        Outp = Inp * 0.000705555556
                    Case 10
                        Outp = Inp * 0.0423333333
                    Case 11
                        Outp = Inp * 2.54
                    Case 12
                        Outp = Inp * 0.00705555556
                    Case 13
                        ' 1 / 63360 = 0.0000157828283 mph per in/h.
                        Outp = Inp * 0.0000157828283
                    Case 14
                        Outp = Inp * 0.0000254
                End Select
            Case 6
                Select Case j
                    Case 0
                        ' Row 6 holds the reciprocals of the foot and inch factors. For example, 1
                        ' / 0.3048 = 3.280839895 ft/s per m/s.
                        Outp = Inp * 3.280839895
                    Case 1
                        Outp = Inp * 196.850393701
                    Case 2
                        ' 3.280839895 ft × 3600 s = 11811.023622 ft/h per m/s.
                        Outp = Inp * 11811.023622047
                    Case 3
                        Outp = Inp * 39.37007874
                    Case 4
                        Outp = Inp * 2362.204724409
                    Case 5
                        ' 39.37007874 in × 3600 s = 141732.283 in/h per m/s.
                        Outp = Inp * 141732.283464567
                    Case 6
                        Outp = Inp * 1
                    Case 7
                        Outp = Inp * 60
                    Case 8
                        Outp = Inp * 3600
                    Case 9
                        Outp = Inp * 100
                    Case 10
                        Outp = Inp * 6000
                    Case 11
                        Outp = Inp * 360000
                    Case 12
                        Outp = Inp * 1000
                    Case 13
                        ' 1 / 0.44704 = 2.236936292 mph per m/s.
                        Outp = Inp * 2.236936292
                    Case 14
                        ' 1 m/s = 3600 m/h = 3.6 km/h. Row 14 column 6 holds the inverse,
                        ' 0.277777778.
                        Outp = Inp * 3.6
                End Select
            ' The m/min row is the m/s row divided by 60, for example 3.280839895 / 60 =
            ' 0.0546806649 ft/s and 3.6 / 60 = 0.06 km/h.
            Case 7
                Select Case j
                    Case 0
                        Outp = Inp * 0.0546806649
                    Case 1
                        Outp = Inp * 3.280839895
                    Case 2
                        Outp = Inp * 196.850393701
                    Case 3
                        Outp = Inp * 0.656167979
                    Case 4
                        Outp = Inp * 39.37007874
                    Case 5
                        Outp = Inp * 2362.204724409
                    Case 6
                        Outp = Inp * 0.0166666667
                    Case 7
                        Outp = Inp * 1
                    Case 8
                        Outp = Inp * 60
                    Case 9
                        Outp = Inp * 1.666666667
                    Case 10
                        Outp = Inp * 100
                    Case 11
                        Outp = Inp * 6000
                    Case 12
                        Outp = Inp * 16.666666667
                    Case 13
                        ' 2.236936292 / 60 = 0.0372822715 mph per m/min.
                        Outp = Inp * 0.0372822715
                    Case 14
                        Outp = Inp * 0.06
                End Select
            ' The m/h row is the m/s row divided by 3600. 1 m/h is 0.001 km/h because both use
            ' hours.
            Case 8
                Select Case j
                    Case 0
                        Outp = Inp * 0.000911344415
                    Case 1
                        Outp = Inp * 0.0546806649
                    Case 2
                        Outp = Inp * 3.280839895
                    Case 3
                        Outp = Inp * 0.010936133
                    Case 4
                        Outp = Inp * 0.656167979
                    Case 5
                        Outp = Inp * 39.37007874
                    Case 6
                        Outp = Inp * 0.000277777778
                    Case 7
                        Outp = Inp * 0.0166666667
                    Case 8
                        Outp = Inp * 1
                    Case 9
                        Outp = Inp * 0.0277777778
                    Case 10
                        Outp = Inp * 1.666666667
                    Case 11
                        Outp = Inp * 100
                    Case 12
                        Outp = Inp * 0.277777778
                    Case 13
                        ' 2.236936292 / 3600 = 0.000621371192 mph per m/h, which is 1 / 1609.344.
                        Outp = Inp * 0.000621371192
                    Case 14
                        Outp = Inp * 0.001
                End Select
            ' The cm/s row is the m/s row times 0.01, for example 3.280839895 × 0.01 = 0.032808399
            ' ft/s and 3.6 × 0.01 = 0.036 km/h.
            Case 9
                Select Case j
                    Case 0
                        Outp = Inp * 0.032808399
                    Case 1
                        Outp = Inp * 1.968503937
                    Case 2
                        Outp = Inp * 118.11023622
                    Case 3
                        Outp = Inp * 0.393700787
                    Case 4
                        Outp = Inp * 23.622047244
                    Case 5
                        Outp = Inp * 1417.322834646
                    Case 6
                        Outp = Inp * 0.01
                    Case 7
                        Outp = Inp * 0.6
                    Case 8
                        Outp = Inp * 36
                    Case 9
                        Outp = Inp * 1
                    Case 10
                        Outp = Inp * 60
                    Case 11
                        Outp = Inp * 3600
                    Case 12
                        Outp = Inp * 10
                    Case 13
                        Outp = Inp * 0.0223693629
                    Case 14
                        Outp = Inp * 0.036
                End Select
            ' The cm/min row is the cm/s row divided by 60, for example 0.036 / 60 = 0.0006 km/h.
            Case 10
                Select Case j
                    Case 0
                        Outp = Inp * 0.000546806649
                    Case 1
                        Outp = Inp * 0.032808399
                    Case 2
                        Outp = Inp * 1.968503937
                    Case 3
                        Outp = Inp * 0.00656167979
                    Case 4
                        Outp = Inp * 0.393700787
                    Case 5
                        Outp = Inp * 23.622047244
                    Case 6
                        Outp = Inp * 0.000166666667
                    Case 7
                        Outp = Inp * 0.01
                    Case 8
                        Outp = Inp * 0.6
                    Case 9
                        Outp = Inp * 0.0166666667
                    Case 10
                        Outp = Inp * 1
                    Case 11
                        Outp = Inp * 60
                    Case 12
                        Outp = Inp * 0.166666667
                    Case 13
                        Outp = Inp * 0.000372822715
                    Case 14
                        Outp = Inp * 0.0006
                End Select
            Case 11
                Select Case j
                    Case 0
                        ' Longer decimals here keep precision at very small magnitudes. 1 cm/h =
                        ' 0.01 / 3600 m/s.
                        Outp = Inp * 0.00000911344415281
                    Case 1
                        Outp = Inp * 0.000546806649
                    Case 2
                        Outp = Inp * 0.032808399
                    Case 3
                        Outp = Inp * 0.00010936133
                    Case 4
                        Outp = Inp * 0.00656167979
                    Case 5
                        Outp = Inp * 0.393700787
                    Case 6
                        Outp = Inp * 0.00000277777777778
                    Case 7
                        Outp = Inp * 0.000166666667
                    Case 8
                        Outp = Inp * 0.01
                    Case 9
                        Outp = Inp * 0.000277777778
                    Case 10
                        Outp = Inp * 0.0166666667
                    Case 11
                        Outp = Inp * 1
                    Case 12
                        Outp = Inp * 0.00277777778
                    Case 13
                        ' 2.236936292 × 0.01 / 3600 = 0.00000621371192 mph per cm/h.
                        Outp = Inp * 0.00000621371192237
                    Case 14
                        Outp = Inp * 0.00001
                End Select
            ' The mm/s row is the m/s row times 0.001, for example 3.280839895 × 0.001 =
            ' 0.0032808399 ft/s. 1 mm/s is also 0.1 cm/s.
            Case 12
                Select Case j
                    Case 0
                        Outp = Inp * 0.0032808399
                    Case 1
                        Outp = Inp * 0.196850394
                    Case 2
                        Outp = Inp * 11.811023622
                    Case 3
                        Outp = Inp * 0.0393700787
                    Case 4
                        Outp = Inp * 2.362204724
                    Case 5
                        Outp = Inp * 141.732283465
                    Case 6
                        Outp = Inp * 0.001
                    Case 7
                        Outp = Inp * 0.06
                    Case 8
                        Outp = Inp * 3.6
                    Case 9
                        Outp = Inp * 0.1
                    Case 10
                        Outp = Inp * 6
                    Case 11
                        Outp = Inp * 360
                    Case 12
                        Outp = Inp * 1
                    Case 13
                        Outp = Inp * 0.00223693629
                    Case 14
                        Outp = Inp * 0.0036
                End Select
            ' The mph row rests on 5280 ft and 63360 in per mile, for example 5280 / 60 = 88
            ' ft/min.
            Case 13
                Select Case j
                    Case 0
                        ' 1 mph = 5280 ft / 3600 s = 1.466666667 ft/s.
                        Outp = Inp * 1.466666667
                    Case 1
                        Outp = Inp * 88
                    Case 2
                        Outp = Inp * 5280
                    Case 3
                        Outp = Inp * 17.6
                    Case 4
                        Outp = Inp * 1056
                    Case 5
                        ' 63360 in/h per mph, because mph is already per hour.
                        Outp = Inp * 63360
                    Case 6
                        ' The mile factors come from 1 mile = 1609.344 m. Per second that is
                        ' 1609.344 / 3600 = 0.44704 m/s.
                        Outp = Inp * 0.44704
                    Case 7
                        Outp = Inp * 26.8224
                    Case 8
                        Outp = Inp * 1609.344
                    Case 9
                        Outp = Inp * 44.704
                    Case 10
                        Outp = Inp * 2682.24
                    Case 11
                        ' 1609.344 m × 100 = 160934.4 cm/h per mph.
                        Outp = Inp * 160934.4
                    Case 12
                        Outp = Inp * 447.04
                    Case 13
                        Outp = Inp * 1
                    Case 14
                        ' One mile is 1.609344 km and both units are per hour, so the factor is
                        ' the plain length ratio.
                        Outp = Inp * 1.609344
                End Select
            ' The km/h row uses 1000 m per hour. The foot and inch columns divide 1000 by 0.3048
            ' and 0.0254, for example 1000 / 0.3048 = 3280.839895 ft/h.
            Case 14
                Select Case j
                    Case 0
                        ' 1 km/h = 1000 / 3600 m/s = 0.277777778 m/s. In feet that is 0.277777778
                        ' * 3.280839895 = 0.911344415 ft/s.
                        Outp = Inp * 0.911344415
                    Case 1
                        Outp = Inp * 54.680664917
                    Case 2
                        Outp = Inp * 3280.839895013
                    Case 3
                        Outp = Inp * 10.936132983
                    Case 4
                        Outp = Inp * 656.167979003
                    Case 5
                        Outp = Inp * 39370.078740157
                    Case 6
                        Outp = Inp * 0.277777778
                    Case 7
                        Outp = Inp * 16.666666667
                    Case 8
                        Outp = Inp * 1000
                    Case 9
                        Outp = Inp * 27.777777778
                    Case 10
                        Outp = Inp * 1666.666666667
                    Case 11
                        Outp = Inp * 100000
                    Case 12
                        Outp = Inp * 277.777777778
                    Case 13
                        ' 1 / 1.609344 = 0.621371192 mph per km/h.
                        Outp = Inp * 0.621371192
                    Case 14
                        Outp = Inp * 1
                End Select

        End Select
        ' The Double result is converted to text with the current culture, so the decimal
        ' separator and digit count come from that conversion, not from the factor precision.
        OutputvlTxt.Text = Outp
    End Sub

End Class
