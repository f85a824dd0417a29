Imports Sand_and_p_mold_process

''' <summary>
''' Drives the mould program's Form1 through the Ui helpers: each test checks radio buttons, types
''' inputs, and clicks Button1 (Calculate) or Button2 (Clear), then checks the message boxes the
''' click opened and the four result boxes.
''' </summary>
Public Class SandMouldTests

    ''' <summary>
    ''' Six of the seven inputs; TxtDRC is left out because only some gating choices show it, so the
    ''' tests that need it type it separately.
    ''' </summary>
    Private Shared Sub EnterInputs(form As Form1)
        Enter(form, "TxtCW", "10", "TxtWT", "0.5", "TxtCH", "4", "TxtGA", "0.5", "TxtDM", "0.1", "TxtHRPB", "6")
    End Sub

    ''' <summary>
    ''' Precision 2 makes xUnit round both numbers to two decimals before comparing, so 8.88 matches
    ''' any shown value that rounds to it.
    ''' </summary>
    Private Shared Sub AssertResults(form As Form1, maxFill As Double, actualFill As Double, metalFlow As Double, gateVelocity As Double)
        Assert.Equal(maxFill, Value(form, "TxtMFT"), 2)
        Assert.Equal(actualFill, Value(form, "TxtAFT"), 2)
        Assert.Equal(metalFlow, Value(form, "TxtMF"), 2)
        Assert.Equal(gateVelocity, Value(form, "TxtGV"), 2)
    End Sub

    <Fact>
    Sub SandBottomEnglishCalculates()
        WithForm(Of Form1)(
            Sub(form)
                ' By the test name, RadioButton3, 5 and 1 choose sand mould, bottom gating and
                ' English units, and bottom gating makes the runner distance box visible.
                Check(form, "RadioButton3")
                Check(form, "RadioButton5")
                Check(form, "RadioButton1")
                Assert.True(Ctl(Of TextBox)(form, "TxtDRC").Visible)
                EnterInputs(form)
                Enter(form, "TxtDRC", "2")
                ' No message box may open. Tracing the formulas below gives MFT = 5.1957 * 1.70998
                ' ≈ 8.885 and AFT = 50 * (70.185 - 42.871) / 386 ≈ 3.538. That makes MF ≈ 28.264,
                ' and GV is 56.53 because the unrounded MF is divided by 0.5.
                Assert.Empty(Click(form, "Button1"))
                ' MFT = 2.259 * 2.3 * (0.5 * 10)^(1/3); B = 2 * (14.69595 - 0.1 * 386 * 2) / 0.1 = -1250.081
                ' AFT = (1/386) * (25 / 0.5) * (Sqrt(B + 772 * 8) - Sqrt(B + 772 * 4)); MF = 100 / AFT; GV = MF / 0.5
                AssertResults(form, 8.88, 3.54, 28.26, 56.53)
            End Sub)
    End Sub

    <Fact>
    Sub PermanentTopSICalculates()
        WithForm(Of Form1)(
            Sub(form)
                Check(form, "RadioButton4")
                Check(form, "RadioButton6")
                Check(form, "RadioButton2")
                ' Top gating keeps the runner distance box hidden, and SI units label the gate
                ' area in mm^2.
                Assert.False(Ctl(Of TextBox)(form, "TxtDRC").Visible)
                Assert.Equal("Gate Area (mm^2)", Text(form, "LbGA"))
                ' Width 2 and thickness 4 give a cube root of 8, which is 2, so MFT is exactly 5.
                ' The GV below is MF 24549 divided by the gate area 20.
                Enter(form, "TxtCW", "2", "TxtWT", "4", "TxtCH", "50", "TxtGA", "20", "TxtDM", "0.0000027", "TxtHRPB", "100")
                Assert.Empty(Click(form, "Button1"))
                ' MFT = 1 * 2.5 * (4 * 2)^(1/3) = 5; B = 2 * 0.101325 / 0.0000027; A = (2 / 0.0000027) / 50
                ' AFT = (1/9810) * (A / 20) * (Sqrt(B + 19620 * 100) - Sqrt(B + 19620 * 50))
                AssertResults(form, 5, 30.17, 24549.0, 1227.45)
            End Sub)
    End Sub

    <Fact>
    Sub ClearEmptiesInputsAndResultsAndCalculateRunsAgainOnNewValues()
        WithForm(Of Form1)(
            Sub(form)
                Check(form, "RadioButton3")
                ' RadioButton7 picks Combination gating, whose runner distance box stays hidden.
                Check(form, "RadioButton7")
                Check(form, "RadioButton1")
                EnterInputs(form)
                Click(form, "Button1")
                Assert.NotEqual("", Text(form, "TxtGV"))
                Click(form, "Button2")
                For Each name In {"TxtCW", "TxtWT", "TxtCH", "TxtGA", "TxtDM", "TxtHRPB", "TxtMFT", "TxtAFT", "TxtMF", "TxtGV"}
                    Assert.Equal("", Text(form, name))
                Next
                ' The hidden h1 box of Combination gating needs no typing after Clear.
                EnterInputs(form)
                Assert.Empty(Click(form, "Button1"))
                ' Combination gating yields the same results as the bottom-gating test with
                ' distance 2.
                AssertResults(form, 8.88, 3.54, 28.26, 56.53)
                ' Bottom shows h1, so Clear empties it and Calculate asks for it.
                Check(form, "RadioButton5")
                Enter(form, "TxtDRC", "2")
                Click(form, "Button2")
                Assert.Equal("", Text(form, "TxtDRC"))
                EnterInputs(form)
                ' After Clear the now visible distance box is empty, so Calculate rejects it and
                ' computes nothing.
                Assert.Contains("Distance from Runner to Casting value is not a number", Click(form, "Button1"))
                Assert.Equal("", Text(form, "TxtMFT"))
            End Sub)
    End Sub

    <Fact>
    Sub CalculateAsksForEachMissingChoiceInTurn()
        ' Module1's public shared fields outlive each form, so they are set back to zero or
        ' Nothing first, which leaves every choice unmade.
        ResetModule(GetType(Form1), "Module1")
        WithForm(Of Form1)(
            Sub(form)
                EnterInputs(form)
                ' Each click reports just one message, for the first choice still missing, in the
                ' order mould, gating, units.
                Assert.Equal({"Select Type of Mould"}, Click(form, "Button1"))
                Check(form, "RadioButton3")
                Assert.Equal({"Select Type of Gating System"}, Click(form, "Button1"))
                Check(form, "RadioButton6")
                Assert.Equal({"Select Units"}, Click(form, "Button1"))
                Assert.Equal("", Text(form, "TxtMFT"))
            End Sub)
    End Sub

    <Fact>
    Sub InputThatIsNotANumberOrZeroIsClearedAndNothingIsCalculated()
        WithForm(Of Form1)(
            Sub(form)
                Check(form, "RadioButton3")
                Check(form, "RadioButton6")
                Check(form, "RadioButton1")
                EnterInputs(form)
                Enter(form, "TxtGA", "abc")
                ' A rejected entry is cleared from its box, so the next Enter types into an empty
                ' box; a zero is refused just as text is.
                Assert.Equal({"Gate Area value is not a number"}, Click(form, "Button1"))
                Assert.Equal("", Text(form, "TxtGA"))
                Enter(form, "TxtGA", "0")
                Assert.Equal({"Gate Area value is 0"}, Click(form, "Button1"))
                Assert.Equal("", Text(form, "TxtGA"))
                Assert.Equal("", Text(form, "TxtMFT"))
            End Sub)
    End Sub
End Class
