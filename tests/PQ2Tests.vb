Imports PQ2

''' <summary>
''' Each test runs the input and results windows together: values go into FrmInput, Calculate hides
''' it and shows FrmResult, and the result's own buttons recompute or reopen the input.
''' </summary>
Public Class PQ2Tests

    ' Machine data, then input parameters, top to bottom, in English units.
    Private Shared ReadOnly English As String() = {
        "TxtLockForce", "800", "TxtDsveloc", "200", "TxtMaxHP", "2000", "TxtTotalSW", "10", "TxtDistStF", "2", "TxtBoreD", "6", "TxtIR", "2", "TxtSF", "20",
        "TxtGA", "0.5", "TxtWPandO", "8", "TxtWrandB", "2", "TxtDofM", "0.1", "TxtProjA", "100", "TxtCoD", "0.6", "TxtPofMax", "80", "TxtPD", "3",
        "TxtMOPPR", "1500", "TxtMMP", "8000", "TxtTPS", "20", "TxtBL", "1", "TxtPofP", "0"}

    ''' <summary>
    ''' Both sets are name/value pairs in the form Enter takes. The SI set ends with a prefill of
    ''' 20, while the English set's 0 runs without prefill.
    ''' </summary>
    Private Shared ReadOnly SI As String() = {
        "TxtLockForce", "500", "TxtDsveloc", "5000", "TxtMaxHP", "14", "TxtTotalSW", "4.5", "TxtDistStF", "50", "TxtBoreD", "150", "TxtIR", "2", "TxtSF", "20",
        "TxtGA", "200", "TxtWPandO", "3.6", "TxtWrandB", "0.9", "TxtDofM", "0.0000027", "TxtProjA", "20000", "TxtCoD", "0.6", "TxtPofMax", "80", "TxtPD", "70",
        "TxtMOPPR", "14", "TxtMMP", "60", "TxtTPS", "500", "TxtBL", "25", "TxtPofP", "20"}

    ''' <summary>Opens the input window as Sub Main does, with the shared values as at start, runs the test, and closes every window.</summary>
    Private Shared Sub FromInput(test As Action(Of FrmInput))
        ' Module1's fields outlive each test, so without this reset a flag or value from an
        ' earlier calculation would carry into the next one.
        ResetModule(GetType(FrmInput), "Module1")
        Try
            Dim input As New FrmInput()
            ShowActive(input)
            test(input)
        Finally
            ' Renewing opens a second FrmInput, so every open window of either type is disposed,
            ' not just the one created here. ToList copies the list first because disposing a form
            ' removes it from OpenForms during enumeration.
            For Each form In Application.OpenForms.OfType(Of Form)().Where(Function(f) TypeOf f Is FrmInput OrElse TypeOf f Is FrmResult).ToList()
                form.Dispose()
            Next
        End Try
    End Sub

    Private Shared Sub ShowActive(form As Form)
        form.Show()
        ' Activate gives the window focus so ActiveControl checks mean something. DoEvents then
        ' runs the queued messages so layout and events settle before the test reads anything.
        form.Activate()
        Application.DoEvents()
    End Sub

    ''' <summary>Enters the values, clicks Calculate, and returns the results window it opened.</summary>
    Private Shared Function Calculate(input As FrmInput, units As String, values As String()) As FrmResult
        ' Units must be chosen before Calculate, or the click stops with "Select units".
        Check(input, units)
        Enter(input, values)
        Assert.Empty(Click(input, "Button1"))
        ' A successful Calculate hides the input window. Single then demands exactly one visible
        ' result window, so it fails if none opened or if an old one is still showing.
        Assert.False(input.Visible)
        Dim result = Application.OpenForms.OfType(Of FrmResult)().Single(Function(f) f.Visible)
        ShowActive(result)
        Return result
    End Function

    ''' <summary>Each box lies inside the window and its group, and no other control covers its middle.</summary>
    Private Shared Sub AssertEveryBoxInSight(form As Form, parent As Control)
        ' Recursing first means boxes inside group boxes are checked against their own container's
        ' client area.
        For Each box As Control In parent.Controls
            AssertEveryBoxInSight(form, box)
            If TypeOf box Is TextBox Then
                ' ClientRectangle and Bounds are both in the parent's client coordinates, so
                ' Contains means the box lies wholly inside it.
                Assert.True(parent.ClientRectangle.Contains(box.Bounds), box.Name)
                Dim hit As Control = form
                Dim child As Control = form
                ' Starting at the form, the box's centre is converted from screen coordinates into
                ' each level's client coordinates, and GetChildAtPoint descends until no child
                ' lies there. The last control reached is the one a click at that point would hit.
                While child IsNot Nothing
                    hit = child
                    child = hit.GetChildAtPoint(hit.PointToClient(box.PointToScreen(New Drawing.Point(box.Width \ 2, box.Height \ 2))))
                End While
                ' If a label or another box overlapped the centre, the walk would end on that
                ' control instead.
                Assert.Same(box, hit)
            End If
        Next
    End Sub

    <Fact>
    Sub EnglishCalculateShowsEveryResultWithoutPrefill()
        FromInput(
            Sub(input)
                Dim result = Calculate(input, "RbEn", English)
                ' Static pressure 2000 * 6^2 / 3^2; plunger area 3^2 * 3.14 / 4 = 7.065.
                ' Relieving velocity 7.065 / 0.5 * 0.8 * 200 = 2260.8, pressure 0.1 / 768 * (2260.8 / 0.6)^2 = 1848.7;
                ' process pressure 8000 * 1848.7 / (8000 + 1848.7) -> 1502; gate velocity 0.6 * Sqrt(768 / 0.1 * 1502) -> 2038.
                ' Sleeve full 20 + 1 - (8 + 2) / 0.1 / 7.065, runner full 21 - 8 / 0.1 / 7.065.
                Assert.Equal("Static Pressure (PSI)", Text(result, "LbSP"))
                ' Pressures show as whole numbers, while the fill positions below show two
                ' decimals: 6.846 appears as 6.85 and 9.677 as 9.68.
                Assert.Equal("8000", Text(result, "TxtSP"))
                Assert.Equal("1502", Text(result, "TxtPP"))
                Assert.Equal("2038", Text(result, "TxtGV"))
                Assert.Equal("144", Text(result, "TxtFSV"))
                Assert.Equal("1019", Text(result, "TxtMF"))
                Assert.Equal("480", Text(result, "TxtOF"))
                Assert.Equal("0.1", Text(result, "TxtFT"))
                Assert.Equal("6.85", Text(result, "TxtSFP"))
                Assert.Equal("9.68", Text(result, "TxtRFP"))
                ' 100 / (21 * 7.065) = 67.4 % is mirrored to 32.6 and the liquid height lies above the centre.
                Assert.Equal("32.6", Text(result, "TxtPFSS"))
                Assert.Equal(1.92, Value(result, "TxtH"), 2)
                Assert.Equal(0.11, Value(result, "TxtMVA"), 2)
                ' Without prefill the slow shot stops at runner full, so both velocities are its last one.
                Assert.Equal(15.06, Value(result, "TxtSSVSF"), 1)
                Assert.Equal(19.09, Value(result, "TxtSSVRFP"), 1)
                ' With a prefill of 0 the run ends where the slow shot ends, so the prefill
                ' velocity repeats the runner-full velocity exactly.
                Assert.Equal(Text(result, "TxtSSVRFP"), Text(result, "TxtPPR"))
                ' The layout check runs on the results of a full English run, when every result
                ' box holds a value.
                AssertEveryBoxInSight(result, result)
            End Sub)
    End Sub

    <Fact>
    Sub SICalculateWithPrefillRunsPastRunnerFull()
        FromInput(
            Sub(input)
                Dim result = Calculate(input, "RbSI", SI)
                Assert.Equal("Static Pressure (mPa)", Text(result, "LbSP"))
                ' 14 * 150^2 / 70^2 -> 64; gate velocity 0.6 * Sqrt(2 * 9810 / 0.0000027 * 2) -> 72333.
                Assert.Equal("64", Text(result, "TxtSP"))
                Assert.Equal("72333", Text(result, "TxtGV"))
                Assert.Equal("20", Text(result, "TxtPP"))
                Assert.Equal(91.71, Value(result, "TxtSFP"), 1)
                Assert.Equal(178.36, Value(result, "TxtRFP"), 1)
                ' Zero places are used here because the SI velocities are large and only their
                ' integer part is checked.
                Assert.Equal(291.23, Value(result, "TxtSSVRFP"), 0)
                ' Prefill runs on to 178.36 + 20 % of 1333333 mm^3 / 3846.5 mm^2 = 247.7, inside the 525 mm sleeve.
                Assert.Equal(383.04, Value(result, "TxtPPR"), 0)
                ' The results window echoes the prefill percentage entered in TxtPofP.
                Assert.Equal("20", Text(result, "TxtPofPRm"))
            End Sub)
    End Sub

    <Fact>
    Sub UpdateRecomputesFromNewPlungerDiameterAndPrefill()
        FromInput(
            Sub(input)
                Dim result = Calculate(input, "RbEn", English)
                ' TxtPDm and TxtPofPRm are the results window's own copies of plunger diameter and
                ' prefill. Button2 recomputes from them without going back to the input window.
                Enter(result, "TxtPDm", "4", "TxtPofPRm", "20")
                Assert.Empty(Click(result, "Button2"))
                ' 2000 * 6^2 / 4^2 = 4500; the fill 100 / (21 * 12.56) = 37.9 % is not mirrored, so the
                ' liquid height lies below the centre, and the slow shot runs on past runner full.
                Assert.Equal("4500", Text(result, "TxtSP"))
                Assert.Equal("2651", Text(result, "TxtGV"))
                Assert.Equal("13.04", Text(result, "TxtSFP"))
                Assert.Equal("14.63", Text(result, "TxtRFP"))
                ' Fill percentages show two decimals, so 37.91 here versus 32.6 when mirrored.
                Assert.Equal("37.91", Text(result, "TxtPFSS"))
                Assert.Equal(1.62, Value(result, "TxtH"), 2)
                Assert.Equal(27.67, Value(result, "TxtSSVSF"), 1)
                Assert.Equal(29.86, Value(result, "TxtSSVRFP"), 1)
                Assert.Equal(31.35, Value(result, "TxtPPR"), 1)
                ' The prefill label takes the new percentage entered on the results window.
                Assert.Equal("20", Text(result, "LbPPfN"))
            End Sub)
    End Sub

    <Fact>
    Sub UpdateChecksItsInputsAndTheSleeveFill()
        FromInput(
            Sub(input)
                Dim result = Calculate(input, "RbEn", English)
                Enter(result, "TxtPDm", "x", "TxtPofPRm", "y")
                ' Each bad value gets its own message, in the order diameter then prefill.
                Assert.Equal({"Plunger Diameter value is not a number", "Percent of fill value is not a number"}, Click(result, "Button2"))
                ' A non-number puts back the diameter of the last run, 3, unlike the sleeve-fill
                ' rejection that follows.
                Assert.Equal("3", Text(result, "TxtPDm"))
                ' 100 in^3 of metal in a sleeve of diameter 1 and length 21 is more than full.
                Enter(result, "TxtPDm", "1", "TxtPofPRm", "0")
                ' A diameter of 1 gives an area of 0.785, and 100 / (21 * 0.785) is about 607 %,
                ' far past the 99 % limit.
                Assert.Equal({"Percent of fill of shot sleeve exceeds 99%"}, Click(result, "Button2"))
                ' The rejected diameter is neither used nor put back.
                Assert.Equal("", Text(result, "TxtPDm"))
                ' The static pressure still shows the first run's 8000, confirming the rejected
                ' input changed no results.
                Assert.Equal("8000", Text(result, "TxtSP"))
            End Sub)
    End Sub

    <Fact>
    Sub RenewInputValuesReopensTheInputWindowRefilled()
        FromInput(
            Sub(input)
                Dim result = Calculate(input, "RbSI", SI)
                ' On the results window Button3 renews the inputs and hides this window.
                Click(result, "Button3")
                Assert.False(result.Visible)
                ' Renewing creates a fresh FrmInput rather than reshowing the hidden original, so
                ' the new one is found as any FrmInput other than input.
                Dim renewed = Application.OpenForms.OfType(Of FrmInput)().Single(Function(f) f IsNot input)
                Assert.True(renewed.Visible)
                ' The SI choice and its mm labels carry over into the refilled window.
                Assert.True(Ctl(Of RadioButton)(renewed, "RbSI").Checked)
                Assert.Equal("Plunger Diameter (mm)", Text(renewed, "LbPD"))
                For i As Integer = 0 To SI.Length - 1 Step 2
                    ' Values are compared as numbers to six places, so a refill written in another
                    ' format, such as 0.0000027, still matches.
                    Assert.Equal(CDbl(SI(i + 1)), Value(renewed, SI(i)), 6)
                Next
                ' The SI run filled 82 % of the sleeve (mirrored) with prefill; a run at 37.9 % starts from clear flags.
                Dim again = Calculate(renewed, "RbEn", English.Concat({"TxtPD", "4", "TxtPofP", "20"}).ToArray())
                ' These match the Update test's figures exactly, so nothing set by the mirrored SI
                ' run with prefill leaks into this calculation.
                Assert.Equal(1.62, Value(again, "TxtH"), 2)
                Assert.Equal(27.67, Value(again, "TxtSSVSF"), 1)
                Assert.Equal(29.86, Value(again, "TxtSSVRFP"), 1)
            End Sub)
    End Sub

    <Fact>
    Sub ClearEmptiesTheBoxes()
        FromInput(
            Sub(input)
                Enter(input, English)
                ' On the input window Button3 clears the boxes, unlike the results window's
                ' Button3.
                Click(input, "Button3")
                For i As Integer = 0 To English.Length - 1 Step 2
                    Assert.Equal("", Text(input, English(i)))
                Next
            End Sub)
    End Sub

    <Fact>
    Sub CalculateAsksForUnitsThenChecksEachValue()
        FromInput(
            Sub(input)
                Enter(input, English)
                ' Units are checked before any value, so complete values still give only "Select
                ' units".
                Assert.Equal({"Select units"}, Click(input, "Button1"))
                Check(input, "RbEn")
                Enter(input, "TxtCoD", "abc")
                Assert.Equal({"Coefficient of Discharge value is not a number"}, Click(input, "Button1"))
                Assert.Equal("", Text(input, "TxtCoD"))
                ' Focus returns to the rejected box so the user can retype it at once.
                Assert.Same(Ctl(Of TextBox)(input, "TxtCoD"), input.ActiveControl)
                Enter(input, "TxtCoD", "0")
                ' A zero is refused with its own message. The input window stays up and no results
                ' window opens.
                Assert.Equal({"Coefficient of Discharge value is 0"}, Click(input, "Button1"))
                Assert.True(input.Visible)
                Assert.Empty(Application.OpenForms.OfType(Of FrmResult)())
            End Sub)
    End Sub
End Class
