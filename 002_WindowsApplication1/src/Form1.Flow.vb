' Converts a flow rate typed by the user from one of the fifteen units this handler knows to
' another when Button10 is clicked. The handler reads the chosen positions in two list boxes and
' copies the chosen item text into two labels. It then checks that the typed value is numeric.
' Next it finds one multiplication factor in a nested Select keyed by the source and target
' positions, multiplies, and writes the result to the output box as a Single. The handler keeps no
' state of its own, so each click works from the current selections and input text.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole conversion from the current selections and text on every call, with no result
    ''' kept from an earlier click.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' The labels are set before the selection check below, so they change even when the click
        ' then stops without converting; SelectedItem is turned into text implicitly.
        InputflLb.Text = InputflLis.SelectedItem
        OutputflLb.Text = OutputflLis.SelectedItem
        ' Inp stays a String so that IsNumeric can test the raw text, and it becomes a Double only
        ' inside each multiplication. Outp is a Single, so every Double product is narrowed to
        ' about seven significant digits when stored.
        Dim Inp As String, Outp As Single, i As Integer, j As Integer
        ' SelectedIndex is -1 when a list has nothing selected; the result box is then emptied
        ' and nothing is converted.
        i = InputflLis.SelectedIndex
        j = OutputflLis.SelectedIndex
        ' One missing selection is enough to stop, because a factor needs both a source and a
        ' target position.
        If i = -1 Or j = -1 Then
            OutputflTxt.Text = ""
            Exit Sub
        End If
        ' The text is read only after both selections are known to be valid, so an empty selection
        ' never brings up the numeric warning.
        Inp = InputflTxt.Text
        ' IsNumeric rejects empty text and letters, so the implicit string-to-number conversions
        ' in the Select below have numeric text to work on. Unlike the empty-selection path, this
        ' path leaves OutputflTxt holding whatever it showed before.
        If IsNumeric(Inp) = False Then
            ' Style 0 shows the message with only an OK button.
            MsgBox("Input value is not a number", 0)
            Exit Sub
        Else
            ' The outer Select picks the source unit by its list position and the inner Select
            ' picks the target unit. Outp is the typed value times the factor stored for that
            ' pair. Positions are 0 cfh, 1 cfm, 2 cfs, 3 m3/h, 4 m3/m, 5 m3/s, 6 l/h, 7 l/m, 8
            ' l/s, 9 gph, 10 gpm, 11 gps, 12 imp gph, 13 imp gpm and 14 imp gps. Adding a unit
            ' means a new Case here, a new Case in every inner Select, and a new item at the same
            ' position in both lists.
            Select Case i
                Case 0 'cfh
                    ' Cubic feet per hour is the base row. Each factor is the amount of the target
                    ' unit in one cubic foot, scaled to the target time unit.
                    Select Case j
                        Case 0 'cfh
                            ' With the same unit on both sides, the text is converted straight to
                            ' Single with no multiplication, while the other rows write this case
                            ' as a multiply by 1.
                            Outp = Inp
                        Case 1 ' cfm
                            ' 0.0166666667 is 1/60 rounded, so an hourly rate divided by 60 gives
                            ' the per-minute rate; 120 cfh gives 2 cfm.
                            Outp = Inp * 0.0166666667
                        Case 2 'cfs
                            ' 0.000277777778 is 1/3600, the seconds in an hour, so 3600 cfh gives
                            ' 1 cfs.
                            Outp = Inp * 0.000277777778
                        Case 3 ' m3/h
                            ' Example: 10 cfh times 0.0283168466 gives 0.283168466 m3/h. After
                            ' rounding to Single it shows as about 0.2831685.
                            Outp = Inp * 0.0283168466
                        Case 4 ' m3/m
                            Outp = Inp * 0.000471947443
                        Case 5 ' m3/s
                            ' The two steps chained give this value: 0.0283168466 m3 per cubic
                            ' foot divided by 3600 seconds is about 0.00000786579.
                            Outp = Inp * 0.00000786579072
                        Case 6 ' l/h
                            ' Liters per hour is the m3/h factor times 1000: 0.0283168466 × 1000 =
                            ' 28.3168466, written here with more digits.
                            Outp = Inp * 28.316846592
                        Case 7 ' l/m
                            Outp = Inp * 0.471947443
                        Case 8 ' l/s
                            Outp = Inp * 0.00786579072
                        Case 9 ' gph
                            ' 7.480519481 gallons per cubic foot returns for cfm to gpm and for
                            ' cfs to gps, because there the time unit does not change.
                            Outp = Inp * 7.480519481
                        Case 10 ' gpm
                            Outp = Inp * 0.124675325
                        Case 11 ' gps
                            Outp = Inp * 0.00207792208
                        Case 12 ' imp gph
                            ' 6.228838441 is 7.480519481 times 0.832674583, the US-to-imperial
                            ' factor used in the gallon rows further down.
                            Outp = Inp * 6.228838441
                        Case 13 ' imp gpm
                            Outp = Inp * 0.103813974
                        Case 14 ' imp gps
                            Outp = Inp * 0.0017302329
                    End Select
                ' Up to rounding, each factor in this row is the matching cfh factor times 60; for
                ' example, 0.0283168466 × 60 gives the 1.699010796 used for m3/h.
                Case 1 'cfm
                    Select Case j
                        Case 0 'cfh
                            ' A per-minute rate becomes a per-hour rate of the same volume when
                            ' multiplied by 60. For example, 2 cfm gives 120 cfh.
                            Outp = Inp * 60
                        Case 1 ' cfm
                            Outp = Inp * 1
                        Case 2 'cfs
                            Outp = Inp * 0.0166666667
                        Case 3 ' m3/h
                            Outp = Inp * 1.699010796
                        Case 4 ' m3/m
                            Outp = Inp * 0.0283168466
                        Case 5 ' m3/s
                            Outp = Inp * 0.000471947443
                        Case 6 ' l/h
                            Outp = Inp * 1699.01079552
                        Case 7 ' l/m
                            Outp = Inp * 28.316846592
                        Case 8 ' l/s
                            Outp = Inp * 0.471947443
                        Case 9 ' gph
                            Outp = Inp * 448.831168831
                        Case 10 ' gpm
                            Outp = Inp * 7.480519481
                        Case 11 ' gps
                            Outp = Inp * 0.124675325
                        Case 12 ' imp gph
                            Outp = Inp * 373.730306435
                        Case 13 ' imp gpm
                            Outp = Inp * 6.228838441
                        Case 14 ' imp gps
                            Outp = Inp * 0.103813974
                    End Select
                ' The cfs row is the cfm row times 60 again, so 1 cfs gives 3600 cfh and 60 cfm.
                Case 2 'cfs
                    Select Case j
                        Case 0 'cfh
                            Outp = Inp * 3600
                        Case 1 ' cfm
                            Outp = Inp * 60
                        Case 2 'cfs
                            Outp = Inp * 1
                        Case 3 ' m3/h
                            ' 101.940647731 is 0.0283168466 × 3600, the cubic meters that one
                            ' cubic foot each second fills in an hour.
                            Outp = Inp * 101.940647731
                        Case 4 ' m3/m
                            Outp = Inp * 1.699010796
                        Case 5 ' m3/s
                            Outp = Inp * 0.0283168466
                        Case 6 ' l/h
                            Outp = Inp * 101940.6477312
                        Case 7 ' l/m
                            Outp = Inp * 1699.01079552
                        Case 8 ' l/s
                            Outp = Inp * 28.316846592
                        Case 9 ' gph
                            Outp = Inp * 26929.87012987
                        Case 10 ' gpm
                            Outp = Inp * 448.831168831
                        Case 11 ' gps
                            Outp = Inp * 7.480519481
                        Case 12 ' imp gph
                            Outp = Inp * 22423.818386104
                        Case 13 ' imp gpm
                            Outp = Inp * 373.730306435
                        Case 14 ' imp gps
                            Outp = Inp * 6.228838441
                    End Select
                Case 3 'm3/h
                    Select Case j
                        Case 0 'cfh
                            ' Factors for opposite directions are inverses: 35.314666721 here
                            ' times 0.0283168466 from the cfh row to m3/h is about 1.
                            Outp = Inp * 35.314666721
                        Case 1 ' cfm
                            Outp = Inp * 0.588577779
                        Case 2 'cfs
                            Outp = Inp * 0.00980962964
                        Case 3 ' m3/h
                            Outp = Inp * 1
                        Case 4 ' m3/m
                            Outp = Inp * 0.0166666667
                        Case 5 ' m3/s
                            Outp = Inp * 0.000277777778
                        Case 6 ' l/h
                            ' There are 1000 liters in a cubic meter, and the time unit is the
                            ' same, so 2.5 m3/h gives 2500 l/h.
                            Outp = Inp * 1000
                        Case 7 ' l/m
                            Outp = Inp * 16.666666667
                        Case 8 ' l/s
                            Outp = Inp * 0.277777778
                        Case 9 ' gph
                            ' 264.172052358 US gallons per cubic meter; dividing it by 60 gives
                            ' the 4.402867539 below for gpm.
                            Outp = Inp * 264.172052358
                        Case 10 ' gpm
                            Outp = Inp * 4.402867539
                        Case 11 ' gps
                            Outp = Inp * 0.0733811257
                        Case 12 ' imp gph
                            Outp = Inp * 219.969353591
                        Case 13 ' imp gpm
                            Outp = Inp * 3.666155893
                        Case 14 ' imp gps
                            Outp = Inp * 0.0611025982
                    End Select
                Case 4 'm3/m
                    Select Case j
                        Case 0 'cfh
                            ' Per-minute cubic meters use the m3/h factors times 60, so
                            ' 35.314666721 × 60 gives about 2118.88 for cfh.
                            Outp = Inp * 2118.880003289
                        Case 1 ' cfm
                            Outp = Inp * 35.314666721
                        Case 2 'cfs
                            Outp = Inp * 0.588577779
                        Case 3 ' m3/h
                            Outp = Inp * 60
                        Case 4 ' m3/m
                            Outp = Inp * 1
                        Case 5 ' m3/s
                            Outp = Inp * 0.0166666667
                        Case 6 ' l/h
                            Outp = Inp * 60000
                        Case 7 ' l/m
                            Outp = Inp * 1000
                        Case 8 ' l/s
                            Outp = Inp * 16.666666667
                        Case 9 ' gph
                            ' 15850.323141489 is 264.172052358 × 60, the gallons that one cubic
                            ' meter per minute gives in an hour.
                            Outp = Inp * 15850.323141489
                        Case 10 ' gpm
                            Outp = Inp * 264.172052358
                        Case 11 ' gps
                            Outp = Inp * 4.402867539
                        Case 12 ' imp gph
                            Outp = Inp * 13198.161215474
                        Case 13 ' imp gpm
                            Outp = Inp * 219.969353591
                        Case 14 ' imp gps
                            Outp = Inp * 3.666155893
                    End Select
                ' Here the source counts per second, so the factors are the m3/m ones times 60
                ' again, which gives 3600000 liters per hour for 1 m3/s.
                Case 5 'm3/s
                    Select Case j
                        Case 0 'cfh
                            Outp = Inp * 127132.800197359
                        Case 1 ' cfm
                            Outp = Inp * 2118.880003289
                        Case 2 'cfs
                            Outp = Inp * 35.314666721
                        Case 3 ' m3/h
                            Outp = Inp * 3600
                        Case 4 ' m3/m
                            Outp = Inp * 60
                        Case 5 ' m3/s
                            Outp = Inp * 1
                        Case 6 ' l/h
                            Outp = Inp * 3600000
                        Case 7 ' l/m
                            Outp = Inp * 60000
                        Case 8 ' l/s
                            Outp = Inp * 1000
                        Case 9 ' gph
                            ' 951019.388489334 is 264.172052358 × 3600. The Single result keeps
                            ' only about seven significant digits, so large results lose the
                            ' trailing digits of the product.
                            Outp = Inp * 951019.388489334
                        Case 10 ' gpm
                            Outp = Inp * 15850.323141489
                        Case 11 ' gps
                            Outp = Inp * 264.172052358
                        Case 12 ' imp gph
                            Outp = Inp * 791889.672928438
                        Case 13 ' imp gpm
                            Outp = Inp * 13198.161215474
                        Case 14 ' imp gps
                            Outp = Inp * 219.969353591
                    End Select
                ' The liter rows are the matching cubic-meter rows divided by 1000, so 1000 l/h
                ' gives the same 35.3146667 cfh as 1 m3/h.
                Case 6 'l/h
                    Select Case j
                        Case 0 'cfh
                            Outp = Inp * 0.0353146667
                        Case 1 ' cfm
                            Outp = Inp * 0.000588577779
                        Case 2 'cfs
                            Outp = Inp * 0.00000980962964486
                        Case 3 ' m3/h
                            Outp = Inp * 0.001
                        Case 4 ' m3/m
                            Outp = Inp * 0.0000166666667
                        Case 5 ' m3/s
                            ' 0.000000277777777778 is 0.001 / 3600: first liters to cubic meters,
                            ' then hours to seconds.
                            Outp = Inp * 0.000000277777777778
                        Case 6 ' l/h
                            Outp = Inp * 1
                        Case 7 ' l/m
                            Outp = Inp * 0.0166666667
                        Case 8 ' l/s
                            Outp = Inp * 0.000277777778
                        Case 9 ' gph
                            ' 0.264172052 is the m3/h-to-gph factor 264.172052358 divided by 1000
                            ' and cut to nine decimal places; the Single result cannot show the
                            ' dropped digits.
                            Outp = Inp * 0.264172052
                        Case 10 ' gpm
                            Outp = Inp * 0.00440286754
                        Case 11 ' gps
                            Outp = Inp * 0.0000733811257
                        Case 12 ' imp gph
                            Outp = Inp * 0.219969354
                        Case 13 ' imp gpm
                            Outp = Inp * 0.00366615589
                        Case 14 ' imp gps
                            Outp = Inp * 0.0000611025982
                    End Select
                ' Liters per minute uses 60 times the l/h row, so 1 l/m gives 60 l/h and 0.06
                ' m3/h.
                Case 7 'l/m
                    Select Case j
                        Case 0 'cfh
                            Outp = Inp * 2.118880003
                        Case 1 ' cfm
                            Outp = Inp * 0.0353146667
                        Case 2 'cfs
                            Outp = Inp * 0.000588577779
                        Case 3 ' m3/h
                            Outp = Inp * 0.06
                        Case 4 ' m3/m
                            Outp = Inp * 0.001
                        Case 5 ' m3/s
                            Outp = Inp * 0.0000166666667
                        Case 6 ' l/h
                            Outp = Inp * 60
                        Case 7 ' l/m
                            Outp = Inp * 1
                        Case 8 ' l/s
                            Outp = Inp * 0.0166666667
                        Case 9 ' gph
                            Outp = Inp * 15.850323141
                        Case 10 ' gpm
                            Outp = Inp * 0.264172052
                        Case 11 ' gps
                            Outp = Inp * 0.00440286754
                        Case 12 ' imp gph
                            Outp = Inp * 13.198161215
                        Case 13 ' imp gpm
                            Outp = Inp * 0.219969354
                        Case 14 ' imp gps
                            Outp = Inp * 0.00366615589
                    End Select
                Case 8 'l/s
                    ' Liters per second uses 3600 times the l/h row; 3.6 for m3/h comes from 1 l/s
                    ' × 3600 s ÷ 1000 liters per m3.
                    Select Case j
                        Case 0 'cfh
                            Outp = Inp * 127.132800197
                        Case 1 ' cfm
                            Outp = Inp * 2.118880003
                        Case 2 'cfs
                            Outp = Inp * 0.0353146667
                        Case 3 ' m3/h
                            Outp = Inp * 3.6
                        Case 4 ' m3/m
                            Outp = Inp * 0.06
                        Case 5 ' m3/s
                            Outp = Inp * 0.001
                        Case 6 ' l/h
                            Outp = Inp * 3600
                        Case 7 ' l/m
                            Outp = Inp * 60
                        Case 8 ' l/s
                            Outp = Inp * 1
                        Case 9 ' gph
                            ' 951.019388489 is the m3/s-to-gph factor divided by 1000.
                            Outp = Inp * 951.019388489
                        Case 10 ' gpm
                            Outp = Inp * 15.850323141
                        Case 11 ' gps
                            Outp = Inp * 0.264172052
                        Case 12 ' imp gph
                            Outp = Inp * 791.889672928
                        Case 13 ' imp gpm
                            Outp = Inp * 13.198161215
                        Case 14 ' imp gps
                            Outp = Inp * 0.219969354
                    End Select
                ' Rows 9 to 14 carry no unit comments. Their positions follow the same order as
                ' the commented rows above, 9 gph through 14 imp gps, and their inner Case numbers
                ' use that order as well.
                Case 9
                    ' US gallons per hour. Column 6, 3.785411784 liters per gallon, is the base of
                    ' this row: dividing by 1000 gives the m3 columns, and dividing by 60 or 3600
                    ' changes the time unit.
                    Select Case j
                        Case 0
                            ' 0.133680556 cubic feet per gallon is the inverse of the 7.480519481
                            ' gallons per cubic foot in the cfh row.
                            Outp = Inp * 0.133680556
                        Case 1
                            Outp = Inp * 0.00222800926
                        Case 2
                            Outp = Inp * 0.0000371334877
                        Case 3
                            Outp = Inp * 0.00378541178
                        Case 4
                            Outp = Inp * 0.0000630901964
                        Case 5
                            Outp = Inp * 0.00000105150327333
                        Case 6
                            Outp = Inp * 3.785411784
                        Case 7
                            Outp = Inp * 0.0630901964
                        Case 8
                            Outp = Inp * 0.00105150327
                        Case 9
                            Outp = Inp * 1
                        Case 10
                            Outp = Inp * 0.0166666667
                        Case 11
                            Outp = Inp * 0.000277777778
                        Case 12
                            ' 0.832674583 turns US gallons into imperial gallons at the same time
                            ' unit. The same value appears for gpm to imp gpm and for gps to imp
                            ' gps.
                            Outp = Inp * 0.832674583
                        Case 13
                            Outp = Inp * 0.0138779097
                        Case 14
                            Outp = Inp * 0.000231298495
                    End Select
                Case 10
                    ' For US gallons per minute, each factor is 60 times the gph row; for example,
                    ' 0.133680556 × 60 gives about 8.0208 for cfh.
                    Select Case j
                        Case 0
                            Outp = Inp * 8.020833333
                        Case 1
                            Outp = Inp * 0.133680556
                        Case 2
                            Outp = Inp * 0.00222800926
                        Case 3
                            Outp = Inp * 0.227124707
                        Case 4
                            Outp = Inp * 0.00378541178
                        Case 5
                            Outp = Inp * 0.0000630901964
                        Case 6
                            ' 227.12470704 is 3.785411784 × 60, the liters that one gallon per
                            ' minute gives in an hour.
                            Outp = Inp * 227.12470704
                        Case 7
                            Outp = Inp * 3.785411784
                        Case 8
                            Outp = Inp * 0.0630901964
                        Case 9
                            Outp = Inp * 60
                        Case 10
                            Outp = Inp * 1
                        Case 11
                            Outp = Inp * 0.0166666667
                        Case 12
                            ' 49.960474992 is 0.832674583 × 60, the imperial gallons per hour from
                            ' one US gallon per minute.
                            Outp = Inp * 49.960474992
                        Case 13
                            Outp = Inp * 0.832674583
                        Case 14
                            Outp = Inp * 0.0138779097
                    End Select
                Case 11
                    Select Case j
                        Case 0
                            ' 481.25 is 0.133680556 × 3600 rounded, the cubic feet that one gallon
                            ' per second fills in an hour.
                            Outp = Inp * 481.25
                        Case 1
                            Outp = Inp * 8.020833333
                        Case 2
                            Outp = Inp * 0.133680556
                        Case 3
                            Outp = Inp * 13.627482422
                        Case 4
                            Outp = Inp * 0.227124707
                        Case 5
                            Outp = Inp * 0.00378541178
                        Case 6
                            Outp = Inp * 13627.4824224
                        Case 7
                            Outp = Inp * 227.12470704
                        Case 8
                            Outp = Inp * 3.785411784
                        Case 9
                            Outp = Inp * 3600
                        Case 10
                            Outp = Inp * 60
                        Case 11
                            Outp = Inp * 1
                        Case 12
                            ' 2997.628499531 is 0.832674583 × 3600.
                            Outp = Inp * 2997.628499531
                        Case 13
                            Outp = Inp * 49.960474992
                        Case 14
                            Outp = Inp * 0.832674583
                    End Select
                Case 12
                    ' Imperial gallons per hour. Column 6, 4.546087824 liters per imperial gallon,
                    ' does the job that 3.785411784 does for US gallons: divide by 1000 for m3,
                    ' and by 60 or 3600 for time.
                    Select Case j
                        Case 0
                            Outp = Inp * 0.160543576
                        Case 1
                            Outp = Inp * 0.00267572627
                        Case 2
                            Outp = Inp * 0.0000445954379
                        Case 3
                            Outp = Inp * 0.00454608782
                        Case 4
                            Outp = Inp * 0.0000757681304
                        Case 5
                            Outp = Inp * 0.00000126280217332
                        Case 6
                            Outp = Inp * 4.546087824
                        Case 7
                            Outp = Inp * 0.0757681304
                        Case 8
                            Outp = Inp * 0.00126280217
                        Case 9
                            ' 1.200949351 is the inverse of 0.832674583, so 100 gph converted to
                            ' imp gph and back returns about 100.
                            Outp = Inp * 1.200949351
                        Case 10
                            Outp = Inp * 0.0200158225
                        Case 11
                            Outp = Inp * 0.000333597042
                        Case 12
                            Outp = Inp * 1
                        Case 13
                            Outp = Inp * 0.0166666667
                        Case 14
                            Outp = Inp * 0.000277777778
                    End Select
                Case 13
                    ' Imperial gallons per minute uses the imp gph row times 60, so 1.200949351 ×
                    ' 60 gives about 72.057 for gph.
                    Select Case j
                        Case 0
                            Outp = Inp * 9.632614583
                        Case 1
                            Outp = Inp * 0.160543576
                        Case 2
                            Outp = Inp * 0.00267572627
                        Case 3
                            Outp = Inp * 0.272765269
                        Case 4
                            Outp = Inp * 0.00454608782
                        Case 5
                            Outp = Inp * 0.0000757681304
                        Case 6
                            Outp = Inp * 272.765269436
                        Case 7
                            Outp = Inp * 4.546087824
                        Case 8
                            Outp = Inp * 0.0757681304
                        Case 9
                            Outp = Inp * 72.056961039
                        Case 10
                            Outp = Inp * 1.200949351
                        Case 11
                            Outp = Inp * 0.0200158225
                        Case 12
                            Outp = Inp * 60
                        Case 13
                            Outp = Inp * 1
                        Case 14
                            Outp = Inp * 0.0166666667
                    End Select
                Case 14
                    Select Case j
                        Case 0
                            ' Imperial gallons per second uses the imp gph row times 3600;
                            ' 0.160543576 × 3600 is about 577.95687, written here as 577.956875.
                            Outp = Inp * 577.956875
                        Case 1
                            Outp = Inp * 9.632614583
                        Case 2
                            Outp = Inp * 0.160543576
                        Case 3
                            Outp = Inp * 16.365916166
                        Case 4
                            Outp = Inp * 0.272765269
                        Case 5
                            Outp = Inp * 0.00454608782
                        Case 6
                            Outp = Inp * 16365.916166167
                        Case 7
                            Outp = Inp * 272.765269436
                        Case 8
                            Outp = Inp * 4.546087824
                        Case 9
                            ' 4323.417662338 is 1.200949351 × 3600, the US gallons per hour from
                            ' one imperial gallon per second.
                            Outp = Inp * 4323.417662338
                        Case 10
                            Outp = Inp * 72.056961039
                        Case 11
                            Outp = Inp * 1.200949351
                        Case 12
                            Outp = Inp * 3600
                        Case 13
                            Outp = Inp * 60
                        Case 14
                            Outp = Inp * 1
                    End Select
            End Select
            ' The box is written only after both checks pass, with the Single turned into text. If
            ' either position had no matching Case, Outp would keep its starting value of 0 and 0
            ' would be shown.
            OutputflTxt.Text = Outp
        End If
    End Sub
End Class
