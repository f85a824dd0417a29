' Runs two unit converters on the form, one for acceleration and one for angle. Each is driven by
' a button click that reads the chosen input and output list indices, checks the typed value with
' IsNumeric and multiplies it by a factor picked from a nested Select Case table. On load, every
' input list is set to the index in i and every output list to the index in j, covering many more
' list pairs than the two converters here use. The fields i, j, Inp and Outp are shared by both
' converters. Each click reassigns them before use, so a result does not depend on which converter
' ran earlier.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives every Input/Output list pair its starting selection from i and j. Windows Forms list
    ''' controls reject an index outside -1 to count-1 with an exception, so i and j must fit every
    ''' list here. Changing a selection raises SelectedIndexChanged, but the handlers for InputLis,
    ''' OutputLis, InputAng and OutputAng have empty bodies, so nothing is converted during load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InputLis.SelectedIndex = i
        OutputLis.SelectedIndex = j
        InputAng.SelectedIndex = i 'Units for Angular measurement
        OutputAng.SelectedIndex = j
        InputArealis.SelectedIndex = i 'Units for Area measurement
        OutputArealis.SelectedIndex = j
        InputdenLis.SelectedIndex = i
        OutputdenLis.SelectedIndex = j
        InputenLis.SelectedIndex = i 'Units for Energy measurement
        OutputenLis.SelectedIndex = j
        InputvlLis.SelectedIndex = i
        OutputvlLis.SelectedIndex = j
        InputvaLis.SelectedIndex = i
        OutputvaLis.SelectedIndex = j
        InputentmLis.SelectedIndex = i
        OutputentmLis.SelectedIndex = j
        InputentvLis.SelectedIndex = i
        OutputentvLis.SelectedIndex = j
        InputentrLis.SelectedIndex = i
        OutputentrLis.SelectedIndex = j
        InputflLis.SelectedIndex = i
        OutputflLis.SelectedIndex = j
        InputmfLis.SelectedIndex = i
        OutputmfLis.SelectedIndex = j
        InputfoLis.SelectedIndex = i
        OutputfoLis.SelectedIndex = j
        InputfrLis.SelectedIndex = i
        OutputfrLis.SelectedIndex = j
        InputhcLis.SelectedIndex = i
        OutputhcLis.SelectedIndex = j
        InputhfLis.SelectedIndex = i
        OutputhfLis.SelectedIndex = j
        InputhtLis.SelectedIndex = i
        OutputhtLis.SelectedIndex = j
        InputhrLis.SelectedIndex = i
        OutputhrLis.SelectedIndex = j
        InputlLis.SelectedIndex = i
        OutputlLis.SelectedIndex = j
        InputmLis.SelectedIndex = i
        OutputmLis.SelectedIndex = j
        InputmiLis.SelectedIndex = i
        OutputmiLis.SelectedIndex = j
        InputmoLis.SelectedIndex = i
        OutputmoLis.SelectedIndex = j
        InputpoLis.SelectedIndex = i
        OutputpoLis.SelectedIndex = j
        InputprLis.SelectedIndex = i
        OutputprLis.SelectedIndex = j
        InputstLis.SelectedIndex = i
        OutputstLis.SelectedIndex = j
        InputsuLis.SelectedIndex = i
        OutputsuLis.SelectedIndex = j
        InputthLis.SelectedIndex = i
        OutputthLis.SelectedIndex = j
        InputtoLis.SelectedIndex = i
        OutputtoLis.SelectedIndex = j
        InputtmpLis.SelectedIndex = i
        OutputtmpLis.SelectedIndex = j
        InputvisaLis.SelectedIndex = i
        OutputvisaLis.SelectedIndex = j
        InputviskLis.SelectedIndex = i
        OutputviskLis.SelectedIndex = j
        InputvolLis.SelectedIndex = i
        OutputvolLis.SelectedIndex = j
    End Sub

    ''' <summary>
    ''' Empty body, so choosing another unit does not re-run the conversion. OutputTxt keeps its old
    ''' value until ConvertBtn is clicked again.
    ''' </summary>
    Private Sub InputLis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputLis.SelectedIndexChanged

    End Sub

    Private Sub OutputLis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputLis.SelectedIndexChanged

    End Sub

    Private Sub InputAng_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputAng.SelectedIndexChanged

    End Sub

    Private Sub OutputAng_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputAng.SelectedIndexChanged

    End Sub

    Private Sub AccelerationTb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccelerationTb.Click

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Empty body, so typing does not update OutputTxt; conversion happens only in
    ''' ConvertBtn_Click.
    ''' </summary>
    Private Sub InputTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputTxt.TextChanged

    End Sub

#Region "Acceleration Conversion [Calculation]"
    ''' <summary>
    ''' Converts the number in InputTxt from the unit at InputLis's index to the one at OutputLis's
    ''' index by multiplying by the table entry at row i, column j. Each row holds the factors from
    ''' one source unit to target units 0 to 9. Opposite entries are reciprocals: row 1, column 0 is
    ''' 3600 and row 0, column 1 is 0.000277777778 ≈ 1/3600.
    ''' </summary>
    Private Sub ConvertBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertBtn.Click
        ' The labels are filled before the selection check, so they change even when the
        ' conversion is then skipped; with nothing selected they become blank.
        Accinlb.Text = InputLis.SelectedItem
        Accoutlb.Text = OutputLis.SelectedItem
        ' SelectedIndex is -1 when nothing is selected; the result box is then emptied and
        ' nothing is converted.
        i = InputLis.SelectedIndex
        ' i and j are also written by the angle converter and by OutputTxt_TextChanged, so both
        ' are read again from the lists on every click rather than reused from an earlier event.
        j = OutputLis.SelectedIndex
        If i = -1 Or j = -1 Then
            OutputTxt.Text = ""
            Exit Sub
        End If
        ' The text is kept as typed and only checked with IsNumeric. A non-numeric entry shows the
        ' message and leaves OutputTxt unchanged from its previous value.
        Inp = InputTxt.Text

        If IsNumeric(Inp) = False Then

            ' Style 0 shows the message box with only an OK button.
            MsgBox("Input value is not a number", 0)

        Else

            ' The outer Select picks the row by source index i and the inner one picks the column
            ' by target index j. For example, input 2 with i = 3 and j = 8 takes row 3, column 8
            ' and gives 2 × 2.54 = 5.08.
            Select Case i
                Case 0
                    Select Case j
                        Case 0
                            ' The identity case copies the input through directly, while every
                            ' other diagonal entry multiplies by 1.
                            Outp = Inp
                        Case 1
                            Outp = Inp * 0.000277777778
                        Case 2
                            Outp = Inp * 7.71604938272E-08
                        Case 3
                            Outp = Inp * 9.25925925926E-07
                        Case 4
                            Outp = Inp * 0.0003048
                        Case 5
                            Outp = Inp * 0.3048
                        Case 6
                            Outp = Inp * 0.0000846666667
                        Case 7
                            Outp = Inp * 2.35185185185E-08
                        Case 8
                            Outp = Inp * 2.35185185185E-06
                        Case 9
                            Outp = Inp * 0.0000235185185
                    End Select

                Case 1
                    Select Case j
                        Case 0
                            Outp = Inp * 3600
                        Case 1
                            Outp = Inp * 1
                        Case 2
                            Outp = Inp * 0.000277777778
                        Case 3
                            Outp = Inp * 0.00333333333
                        Case 4
                            Outp = Inp * 1.09728
                        Case 5
                            Outp = Inp * 1097.28
                        Case 6
                            Outp = Inp * 0.3048
                        Case 7
                            Outp = Inp * 0.0000846666667
                        Case 8
                            Outp = Inp * 0.00846666667
                        Case 9
                            Outp = Inp * 0.0846666667
                    End Select
                Case 2
                    Select Case j
                        Case 0
                            ' Rows chain consistently: row 2, column 1 (3600) times row 1, column
                            ' 0 (3600) gives 12960000, the factor used here.
                            Outp = Inp * 12960000
                        Case 1
                            Outp = Inp * 3600
                        Case 2
                            Outp = Inp * 1
                        Case 3
                            Outp = Inp * 12
                        Case 4
                            Outp = Inp * 3950.208
                        Case 5
                            Outp = Inp * 3950208
                        Case 6
                            Outp = Inp * 1097.28
                        Case 7
                            Outp = Inp * 0.3048
                        Case 8
                            Outp = Inp * 30.48
                        Case 9
                            Outp = Inp * 304.8
                    End Select
                Case 3
                    Select Case j
                        Case 0
                            Outp = Inp * 1080000
                        Case 1
                            Outp = Inp * 300
                        Case 2
                            Outp = Inp * 0.0833333333
                        Case 3
                            Outp = Inp * 1
                        Case 4
                            Outp = Inp * 329.184
                        Case 5
                            Outp = Inp * 329184
                        Case 6
                            Outp = Inp * 91.44
                        Case 7
                            Outp = Inp * 0.0254
                        Case 8
                            Outp = Inp * 2.54
                        Case 9
                            Outp = Inp * 25.4
                    End Select
                Case 4
                    Select Case j
                        Case 0
                            Outp = Inp * 3280.839895013
                        Case 1
                            Outp = Inp * 0.911344415
                        Case 2
                            Outp = Inp * 0.000253151226
                        Case 3
                            Outp = Inp * 0.00303781472
                        Case 4
                            Outp = Inp * 1
                        Case 5
                            ' Rows 4 and 5 differ by a factor of 1000: row 4, column 5 is 1000 and
                            ' row 5, column 4 is 0.001. Each other entry of row 5 is row 4's entry
                            ' divided by 1000, e.g. 0.911344415 / 1000 = 0.000911344415.
                            Outp = Inp * 1000
                        Case 6
                            Outp = Inp * 0.277777778
                        Case 7
                            Outp = Inp * 0.0000771604938
                        Case 8
                            Outp = Inp * 0.00771604938
                        Case 9
                            Outp = Inp * 0.0771604938
                    End Select
                Case 5
                    Select Case j
                        Case 0
                            Outp = Inp * 3.280839895
                        Case 1
                            Outp = Inp * 0.000911344415
                        Case 2
                            Outp = Inp * 2.53151226467E-07
                        Case 3
                            Outp = Inp * 3.0378147176E-06
                        Case 4
                            Outp = Inp * 0.001
                        Case 5
                            Outp = Inp * 1
                        Case 6
                            Outp = Inp * 0.000277777778
                        Case 7
                            Outp = Inp * 7.71604938272E-08
                        Case 8
                            Outp = Inp * 7.71604938272E-06
                        Case 9
                            Outp = Inp * 0.0000771604938
                    End Select
                Case 6
                    Select Case j
                        Case 0
                            Outp = Inp * 11811.023622047
                        Case 1
                            Outp = Inp * 3.280839895
                        Case 2
                            Outp = Inp * 0.000911344415
                        Case 3
                            Outp = Inp * 0.010936133
                        Case 4
                            Outp = Inp * 3.6
                        Case 5
                            Outp = Inp * 3600
                        Case 6
                            Outp = Inp * 1
                        Case 7
                            Outp = Inp * 0.000277777778
                        Case 8
                            Outp = Inp * 0.0277777778
                        Case 9
                            Outp = Inp * 0.277777778
                    End Select
                Case 7
                    Select Case j
                        Case 0
                            Outp = Inp * 42519685.0394
                        Case 1
                            Outp = Inp * 11811.023622047
                        Case 2
                            Outp = Inp * 3.280839895
                        Case 3
                            Outp = Inp * 39.37007874
                        Case 4
                            Outp = Inp * 12960
                        Case 5
                            Outp = Inp * 12960000
                        Case 6
                            Outp = Inp * 3600
                        Case 7
                            Outp = Inp * 1
                        Case 8
                            Outp = Inp * 100
                        Case 9
                            Outp = Inp * 1000
                    End Select
                ' Rows 8 and 9 are row 7 scaled down by the factors in row 7, columns 8 and 9. Row
                ' 8 is row 7 divided by 100 (12960 becomes 129.6) and row 9 is row 7 divided by
                ' 1000 (12960 becomes 12.96).
                Case 8
                    Select Case j
                        Case 0
                            Outp = Inp * 425196.850393701
                        Case 1
                            Outp = Inp * 118.11023622
                        Case 2
                            Outp = Inp * 0.032808399
                        Case 3
                            Outp = Inp * 0.393700787
                        Case 4
                            Outp = Inp * 129.6
                        Case 5
                            Outp = Inp * 129600
                        Case 6
                            Outp = Inp * 36
                        Case 7
                            Outp = Inp * 0.01
                        Case 8
                            Outp = Inp * 1
                        Case 9
                            Outp = Inp * 10
                    End Select
                Case 9
                    Select Case j
                        Case 0
                            Outp = Inp * 42519.68503937
                        Case 1
                            Outp = Inp * 11.811023622
                        Case 2
                            Outp = Inp * 0.0032808399
                        Case 3
                            Outp = Inp * 0.0393700787
                        Case 4
                            Outp = Inp * 12.96
                        Case 5
                            Outp = Inp * 12960
                        Case 6
                            Outp = Inp * 3.6
                        Case 7
                            Outp = Inp * 0.001
                        Case 8
                            Outp = Inp * 0.1
                        Case 9
                            Outp = Inp * 1
                    End Select
            End Select
            ' The numeric result is turned into its string form for the text box. When the text
            ' actually changes, this also raises OutputTxt_TextChanged, which overwrites j.
            OutputTxt.Text = Outp
        End If
    End Sub
#End Region
#Region "Angle"

    ''' <summary>
    ''' Runs whenever the acceleration result box changes and copies the angle input list's index
    ''' into j. Button1_Click reads j again from OutputAng before converting, so the angle result
    ''' does not depend on this value.
    ''' </summary>
    Private Sub OutputTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputTxt.TextChanged
        j = InputAng.SelectedIndex

    End Sub

    ''' <summary>
    ''' Angle converter with the same steps as ConvertBtn_Click: it fills AnginLb and AngoutLb,
    ''' clears AngoutTxt when either list has no selection, rejects non-numeric AnginTxt text with a
    ''' message, and otherwise multiplies by the table entry at row i, column j.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AnginLb.Text = InputAng.SelectedItem
        AngoutLb.Text = OutputAng.SelectedItem
        i = InputAng.SelectedIndex
        j = OutputAng.SelectedIndex
        If i = -1 Or j = -1 Then
            AngoutTxt.Text = ""
            Exit Sub
        End If
        ' As in the acceleration converter, IsNumeric gates the multiplication, and on failure
        ' AngoutTxt keeps its previous value.
        Inp = AnginTxt.Text

        If IsNumeric(Inp) = False Then

            MsgBox("Input value is not a number", 0)

        Else

            ' The angle table uses the same layout as the acceleration table, with 5 rows and 5
            ' columns indexed 0 to 4.
            Select Case i
                Case 0
                    Select Case j
                        Case 0
                            Outp = Inp
                        Case 1
                            ' Row 0's factors grow by 60 from column 1 to 2 and again from column
                            ' 2 to 3: 57.295779513 × 60 ≈ 3437.746770785, and that × 60 ≈
                            ' 206264.806247096.
                            Outp = Inp * 57.295779513
                        Case 2
                            Outp = Inp * 3437.746770785
                        Case 3
                            Outp = Inp * 206264.806247096
                        Case 4
                            Outp = Inp * 63.6619772368
                    End Select

                Case 1
                    Select Case j
                        Case 0
                            ' This is the reciprocal of row 0, column 1: 0.0174532925 ×
                            ' 57.295779513 ≈ 1. Rows 2 and 3 continue by dividing by 60 each step,
                            ' e.g. 0.0174532925 / 60 ≈ 0.000290888209.
                            Outp = Inp * 0.0174532925
                        Case 1
                            Outp = Inp * 1
                        Case 2
                            Outp = Inp * 60
                        Case 3
                            Outp = Inp * 3600
                        Case 4
                            Outp = Inp * 1.1111111111
                    End Select
                Case 2
                    Select Case j
                        Case 0
                            Outp = Inp * 0.000290888209
                        Case 1
                            Outp = Inp * 0.0166666667
                        Case 2
                            Outp = Inp * 1
                        Case 3
                            Outp = Inp * 60
                        Case 4
                            ' 0.0185185185 ≈ 1/54, the reciprocal of row 4, column 2; it also
                            ' equals row 1, column 4 divided by 60 (1.1111111111 / 60).
                            Outp = Inp * 0.0185185185
                    End Select
                Case 3
                    Select Case j
                        Case 0
                            Outp = Inp * 4.8481368111E-06
                        Case 1
                            Outp = Inp * 0.000277777778
                        Case 2
                            Outp = Inp * 0.0166666667
                        Case 3
                            Outp = Inp * 1
                        Case 4
                            ' 0.000308641975 ≈ 1/3240, the reciprocal of row 4, column 3, and row
                            ' 2, column 4 divided by 60.
                            Outp = Inp * 0.000308641975
                    End Select
                Case 4
                    Select Case j
                        Case 0
                            ' This pairs with 63.6619772368 in row 0, column 4: 0.0157079633 ×
                            ' 63.6619772368 ≈ 1.
                            Outp = Inp * 0.0157079633
                        Case 1
                            ' This pairs with 1.1111111111 in row 1, column 4: 0.9 ×
                            ' 1.1111111111 ≈ 1.
                            Outp = Inp * 0.9
                        Case 2
                            ' Row 4 follows from its column 1 factor: 54 = 0.9 × 60 and 3240 = 0.9
                            ' × 3600, matching row 1's columns 2 and 3.
                            Outp = Inp * 54
                        Case 3
                            Outp = Inp * 3240
                        Case 4
                            Outp = Inp * 1
                    End Select
            End Select
            ' Only reached after IsNumeric accepted the input; the product is written to AngoutTxt
            ' as text.
            AngoutTxt.Text = Outp
        End If
    End Sub
#End Region
End Class
