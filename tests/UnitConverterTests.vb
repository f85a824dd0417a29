Imports WindowsApplication1

''' <summary>
''' Runs the unit converter's Form1 tab by tab: each test selects a unit in the tab's two list boxes
''' by index, types a value, clicks that tab's convert button, and reads the output box and any
''' message boxes the click opened.
''' </summary>
Public Class UnitConverterTests

    ''' <summary>Picks the tab, the two units and the value 2, clicks Convert, and reads the result.</summary>
    Private Shared Function Convert(form As Form1, tab As String, button As String, inputList As String, outputList As String, inputBox As String, value As String, fromUnit As Integer, toUnit As Integer) As List(Of String)
        ' ShowTabOf brings up the page that holds the button; checking its text against the row's
        ' tab name catches a row whose button belongs to another tab.
        Assert.Equal(tab, ShowTabOf(form, button).Text)
        Ctl(Of ListBox)(form, inputList).SelectedIndex = fromUnit
        ' Indices are positions in each list's Items, and the same positions are used to read the
        ' unit names back for the label check.
        Ctl(Of ListBox)(form, outputList).SelectedIndex = toUnit
        Enter(form, inputBox, value)
        ' An empty list means the click showed no message box.
        Return Click(form, button)
    End Function

    ''' <summary>One row per tab: the expected value is 2 times the factor (Temperature: the formula) that the tab's handler holds for that pair.</summary>
    <Theory>
    <InlineData("Acceleration", "ConvertBtn", "InputLis", "OutputLis", "InputTxt", "OutputTxt", 0, 9, 2 * 0.0000235185185)>
    <InlineData("Angle", "Button1", "InputAng", "OutputAng", "AnginTxt", "AngoutTxt", 0, 4, 2 * 63.6619772368)>
    <InlineData("Area", "Button2", "InputArealis", "OutputArealis", "AreainTxt", "AreaoutTxt", 0, 9, 2 * 0.00000083612736)>
    <InlineData("Density", "Button3", "InputdenLis", "OutputdenLis", "InputdenTxt", "OutputdenTxt", 0, 7, 2 * 0.0310809502)>
    <InlineData("Energy and work", "Button4", "InputenLis", "OutputenLis", "InputenTxt", "OutputenTxt", 7, 5, 2 * 860.420650096)>
    <InlineData("Velocity (Linear)", "Button5", "InputvlLis", "OutputvlLis", "InputvlTxt", "OutputvlTxt", 0, 14, 2 * 1.09728)>
    <InlineData("Velocity (Angular)", "Button6", "InputvaLis", "OutputvaLis", "InputvaTxt", "OutputvaTxt", 0, 5, 2 * 6)>
    <InlineData("Enthalpy (mass basis)", "Button7", "InputentmLis", "OutputentmLis", "InputentmTxt", "OutputentmTxt", 0, 8, 2 * 252.164400722)>
    <InlineData("Enthalpy (vol basis)", "Button8", "InputentvLis", "OutputentvLis", "InputentvTxt", "OutputentvTxt", 0, 14, 2 * 0.0103497072)>
    <InlineData("Entropy", "Button9", "InputentrLis", "OutputentrLis", "InputentrTxt", "OutputentrTxt", 0, 5, 2 * 1.000669216)>
    <InlineData("Flow", "Button10", "InputflLis", "OutputflLis", "InputflTxt", "OutputflTxt", 0, 14, 2 * 0.0017302329)>
    <InlineData("Mass Flow", "Button11", "InputmfLis", "OutputmfLis", "InputmfTxt", "OutputmfTxt", 0, 7, 2 * 0.000446428571)>
    <InlineData("Force", "Button12", "InputfoLis", "OutputfoLis", "InputfoTxt", "OutputfoTxt", 0, 6, 2 * 444822.16152605)>
    <InlineData("Frequency", "Button13", "InputfrLis", "OutputfrLis", "InputfrTxt", "OutputfrTxt", 0, 2, 2 * 0.0166666667)>
    <InlineData("Heat Capacity", "Button14", "InputhcLis", "OutputhcLis", "InputhcTxt", "OutputhcTxt", 0, 9, 2 * 4186.8)>
    <InlineData("Heat Flux", "Button15", "InputhfLis", "OutputhfLis", "InputhfTxt", "OutputhfTxt", 0, 8, 2 * 7.53965283E-05)>
    <InlineData("Heat Transfer Coefficient", "Button16", "InputhtLis", "OutputhtLis", "InputhtTxt", "OutputhtTxt", 0, 10, 2 * 0.000135713751)>
    <InlineData("Heat Rate", "Button17", "InputhrLis", "OutputhrLis", "InputhrTxt", "OutputhrTxt", 0, 12, 2 * 0.29307107)>
    <InlineData("Length", "Button18", "InputlLis", "OutputlLis", "InputlTxt", "OutputlTxt", 0, 8, 2 * 1.609344E+9)>
    <InlineData("Mass", "Button19", "InputmLis", "OutputmLis", "InputmTxt", "OutputmTxt", 0, 9, 2 * 2267.96185)>
    <InlineData("Moment of Inertia", "Button21", "InputmiLis", "OutputmiLis", "InputmiTxt", "OutputmiTxt", 0, 12, 2 * 4.21401101E-05)>
    <InlineData("Momentum", "Button20", "InputmoLis", "OutputmoLis", "InputmoTxt", "OutputmoTxt", 0, 5, 2 * 3.840415399)>
    <InlineData("Power", "Button22", "InputpoLis", "OutputpoLis", "InputpoTxt", "OutputpoTxt", 0, 12, 2 * 0.216158128)>
    <InlineData("Pressure", "Button23", "InputprLis", "OutputprLis", "InputprTxt", "OutputprTxt", 15, 16, 2 * 9.86923266716E-7)>
    <InlineData("Stress", "Button24", "InputstLis", "OutputstLis", "InputstTxt", "OutputstTxt", 0, 10, 2 * 478.802589803)>
    <InlineData("Surface Tension", "Button25", "InputsuLis", "OutputsuLis", "InputsuTxt", "OutputsuTxt", 0, 9, 2 * 14593.902937206)>
    <InlineData("Thermal Conductivity", "Button26", "InputthLis", "OutputthLis", "InputthTxt", "OutputthTxt", 0, 12, 2 * 0.00413655513)>
    <InlineData("Torque", "Button27", "InputtoLis", "OutputtoLis", "InputtoTxt", "OutputtoTxt", 0, 7, 2 * 13558179.4833)>
    <InlineData("Temperature", "Button28", "InputtmpLis", "OutputtmpLis", "InputtmpTxt", "OutputtmpTxt", 1, 0, 1.8 * 2 + 32)>
    <InlineData("Viscosity(dynamic)", "Button29", "InputvisaLis", "OutputvisaLis", "InputvisaTxt", "OutputvisaTxt", 0, 11, 2 * 0.15175049)>
    <InlineData("Viscosity (kinematic)", "Button30", "InputviskLis", "OutputviskLis", "InputviskTxt", "OutputviskTxt", 0, 6, 2 * 25.8064)>
    <InlineData("Volume", "Button31", "InputvolLis", "OutputvolLis", "InputvolTxt", "OutputvolTxt", 0, 9, 2 * 0.037037037)>
    Sub EveryTabConvertsAndNamesItsUnits(tab As String, button As String, inputList As String, outputList As String, inputBox As String, outputBox As String, fromUnit As Integer, toUnit As Integer, expected As Double)
        ' Rows are ordered by tab, not by button number, so Button21 is Moment of Inertia and
        ' Button20 is Momentum. Most rows convert from index 0; Energy, Pressure and Temperature
        ' use other pairs, and Temperature expects 1.8 * 2 + 32 = 35.6.
        WithForm(Of Form1)(
            Sub(form)
                Assert.Empty(Convert(form, tab, button, inputList, outputList, inputBox, "2", fromUnit, toUnit))
                Dim actual = Value(form, outputBox)
                ' The window is one millionth of the expected value on each side, so it scales
                ' across the rows. It runs from about 1.67E-6 for Area to 3.218688E9 for Length,
                ' where it is about ± 3219. Math.Abs keeps the bounds in order for a negative
                ' expected value.
                Assert.InRange(actual, expected - Math.Abs(expected) * 0.000001, expected + Math.Abs(expected) * 0.000001)
                ' Only the direct children of the button's parent are searched, so a unit label
                ' nested in another container would not be found.
                Dim unitLabels = Ctl(Of Control)(form, button).Parent.Controls.Cast(Of Control)().OfType(Of Label)().Select(Function(l) l.Text).ToList()
                ' List.Contains compares whole strings, so some label's text must equal the chosen
                ' unit's item text exactly.
                Assert.Contains(Ctl(Of ListBox)(form, inputList).Items(fromUnit).ToString(), unitLabels)
                Assert.Contains(Ctl(Of ListBox)(form, outputList).Items(toUnit).ToString(), unitLabels)
                ' With no unit chosen in a list nothing is converted, and the last result does not stay.
                Ctl(Of ListBox)(form, inputList).SelectedIndex = -1
                ' Deselecting the input unit must neither open a message box nor leave the
                ' previous result in the output box.
                Assert.Empty(Click(form, button))
                Assert.Equal("", Text(form, outputBox))
            End Sub)
    End Sub

    ''' <summary>Degrees, minutes, seconds and grads convert exactly: 90 deg is 100 grad, 100 grad is 90 deg or 5400 min.</summary>
    <Theory>
    <InlineData(1, 4, "90", "100")>
    <InlineData(4, 1, "100", "90")>
    <InlineData(4, 2, "100", "5400")>
    <InlineData(2, 4, "5400", "100")>
    <InlineData(3, 4, "324000", "100")>
    Sub AngleGradsConvertExactly(fromUnit As Integer, toUnit As Integer, value As String, expected As String)
        ' Comparing text, not numbers, means the output must be formatted with no leftover digits,
        ' so 99.9999999 would fail. By the rows, index 1 is degrees, 2 minutes, 3 seconds and 4
        ' grads; for example, 324000 / 3600 = 90 degrees = 100 grads.
        WithForm(Of Form1)(
            Sub(form)
                Assert.Empty(Convert(form, "Angle", "Button1", "InputAng", "OutputAng", "AnginTxt", value, fromUnit, toUnit))
                Assert.Equal(expected, Text(form, "AngoutTxt"))
            End Sub)
    End Sub

    <Fact>
    Sub InputThatIsNotANumberConvertsNothing()
        WithForm(Of Form1)(
            Sub(form)
                ' Index 0 to 1 turns 3 into 5280, a factor of 1760, which gives a known result to
                ' look for after the failed conversion.
                Assert.Empty(Convert(form, "Length", "Button18", "InputlLis", "OutputlLis", "InputlTxt", "3", 0, 1))
                Assert.Equal("5280", Text(form, "OutputlTxt"))
                ' Text input shows one message and leaves the earlier 5280 in place, unlike a
                ' deselected unit, which empties the output.
                Assert.Equal({"Input value is not a number"}, Convert(form, "Length", "Button18", "InputlLis", "OutputlLis", "InputlTxt", "three", 0, 2))
                Assert.Equal("5280", Text(form, "OutputlTxt"))
            End Sub)
    End Sub
End Class
