Imports WindowsApplication14

''' <summary>
''' Each test drives Form1 through its named controls as a user would. It then checks the shown
''' results against the hand-worked figures in the comment above each assertion.
''' </summary>
Public Class DesignCalculatorTests

    ''' <summary>Brings up the list's tab and picks the case, as a user clicks it.</summary>
    Private Shared Sub PickCase(form As Form1, list As String, index As Integer)
        ' The list's tab is brought up first because in WinForms a control on a hidden tab page
        ' reports Visible as False, and later tests assert on Visible.
        ShowTabOf(form, list)
        ' Setting SelectedIndex raises SelectedIndexChanged just as a click does, and the tests
        ' rely on the form answering it by changing which inputs show.
        Ctl(Of ListBox)(form, list).SelectedIndex = index
    End Sub

    <Fact>
    Sub EveryCaseShowsItsOwnInputsEachBesideItsLabel()
        ' Each string gives, for that index of the list, the name suffixes of the inputs the case
        ' should show: box "Txt" plus suffix, label "Lb" plus suffix. For example, ListBox1 index
        ' 9 expects only Txtd and TxtDc.
        Dim cases As New Dictionary(Of String, String()) From {
            {"ListBox1", {"h", "h t", "h a", "h t a", "h a d", "h a t Hc", "h a b", "h a b c t", "d", "d Dc"}},
            {"ListBox2", {"P ba L E I", "q L E I", "q ba L E I", "q L E I", "M L E I", "P L E I", "q L E I", "q ba L E I", "q L E I"}},
            {"ListBox3", {"bL bE bI", "bL bE bI", "bL bE bI", "bL bE bI", "bL bE bI by", "bL bE bI by"}}}
        WithForm(Of Form1)(
            Sub(form)
                For Each list In cases.Keys
                    For index As Integer = 0 To cases(list).Length - 1
                        PickCase(form, list, index)
                        ' The container is taken as the parent of case 0's first box (Txth, TxtP
                        ' or TxtbL). Every box in it, hidden or not, is then checked for each case
                        ' of that list.
                        Dim inputs = Ctl(Of TextBox)(form, "Txt" & cases(list)(0).Split(" "c)(0)).Parent
                        ' Visible already accounts for the tab shown by PickCase, so a box on
                        ' another page would never count here.
                        Dim shown = inputs.Controls.OfType(Of TextBox)().Where(Function(box) box.Visible).ToList()
                        ' Both sides are sorted, so only the set of shown boxes matters, not their
                        ' order in Controls. Substring(3) strips "Txt" to compare suffixes.
                        Assert.Equal(cases(list)(index).Split(" "c).OrderBy(Function(n) n), shown.Select(Function(box) box.Name.Substring(3)).OrderBy(Function(n) n))
                        ' Distinct locations catch a case that stacks two visible boxes on the
                        ' same spot.
                        Assert.Equal(shown.Count, shown.Select(Function(box) box.Location).Distinct().Count())
                        For Each box In shown
                            ' Each label is found by swapping the "Txt" prefix for "Lb". It must
                            ' be level with its box and end at or before the box's left edge.
                            Dim label = Ctl(Of Label)(form, "Lb" & box.Name.Substring(3))
                            Assert.True(label.Visible)
                            Assert.Equal(box.Top, label.Top)
                            Assert.True(label.Right <= box.Left)
                        Next
                    Next
                Next
            End Sub)
    End Sub

    <Fact>
    Sub SectionCase3GivesIxAndIy()
        WithForm(Of Form1)(
            Sub(form)
                ' ListBox1 index 2 shows only h and a, the two sides the expected Ix and Iy need.
                PickCase(form, "ListBox1", 2)
                Enter(form, "Txth", "3", "Txta", "2")
                ' Click returns the message texts the click raised, so an empty result means the
                ' calculation went through without complaint.
                Assert.Empty(Click(form, "Button1"))
                ' Ix = a h^3 / 12 = 2 * 27 / 12, Iy = h a^3 / 12 = 3 * 8 / 12
                Assert.Equal(4.5, Value(form, "TxtIx"), 5)
                Assert.Equal(2, Value(form, "TxtIy"), 5)
                ' Hollow circle: PI * (D^4 - d^4) / 64 = PI * (16 - 1) / 64
                PickCase(form, "ListBox1", 9)
                ' Here d is the inner diameter 1 and Dc the outer diameter 2, giving D^4 - d^4 =
                ' 16 - 1.
                Enter(form, "Txtd", "1", "TxtDc", "2")
                Assert.Empty(Click(form, "Button1"))
                Assert.Equal(Math.PI * 15 / 64, Value(form, "TxtIx"), 5)
            End Sub)
    End Sub

    <Fact>
    Sub SectionInputThatIsNotANumberIsClearedAndFocused()
        WithForm(Of Form1)(
            Sub(form)
                PickCase(form, "ListBox1", 2)
                Enter(form, "Txth", "three", "Txta", "2")
                ' A non-number yields one message naming its field. After it, the box is emptied
                ' and focus is put back on it for re-entry.
                Assert.Equal({"h value is not a number"}, Click(form, "Button1"))
                Assert.Equal("", Text(form, "Txth"))
                Assert.Same(Ctl(Of TextBox)(form, "Txth"), form.ActiveControl)
            End Sub)
    End Sub

    <Fact>
    Sub BeamPointLoadGivesDisplacementAndItsPosition()
        WithForm(Of Form1)(
            Sub(form)
                PickCase(form, "ListBox2", 0)
                ' A load P = 10 acts at ba = 1 on a span L = 3, with E = I = 1, so the expected
                ' values are pure geometry.
                Enter(form, "TxtP", "10", "Txtba", "1", "TxtL", "3", "TxtE", "1", "TxtI", "1")
                Assert.Empty(Click(form, "Button2"))
                ' b = 3 - 1; -(10 * 2 * 27 / 27) * ((1 - 4 / 9)^3)^0.5 at x = ((9 - 4) / 3)^0.5
                Assert.Equal(-8.2817, Value(form, "TxtDispl"), 3)
                Assert.Equal(1.291, Value(form, "TxtXdispl"), 3)
            End Sub)
    End Sub

    <Fact>
    Sub BucklingCase1GivesPcr()
        WithForm(Of Form1)(
            Sub(form)
                ' Index 0 shows only bL, bE and bI, as the case table in the first test requires.
                PickCase(form, "ListBox3", 0)
                Enter(form, "TxtbL", "1", "TxtbE", "200", "TxtbI", "1")
                Assert.Empty(Click(form, "Button4"))
                ' PI^2 * 200 * 1 / (2 * 1)^2
                Assert.Equal(493.480, Value(form, "TxtPcr"), 3)
            End Sub)
    End Sub

    ''' <summary>Cases 85 and 86 take k from the band that y/L falls in: Pcr = PI^2 E I / (k L)^2, here PI^2 / k^2.</summary>
    <Theory>
    <InlineData(4, "1.5", 1.9)>
    <InlineData(4, "2.5", 1.7)>
    <InlineData(4, "9", 1.0)>
    <InlineData(5, "1.5", 1.8)>
    <InlineData(5, "8.5", 0.76)>
    <InlineData(5, "9.5", 0.69)>
    Sub BucklingFactorFollowsTheBandOfYOverL(index As Integer, y As String, k As Double)
        WithForm(Of Form1)(
            Sub(form)
                PickCase(form, "ListBox3", index)
                ' Only y varies between rows, so each row pins the k for the band holding y/10.
                ' For instance, y = 2.5 gives y/L = 0.25 and, at index 4, k = 1.7.
                Enter(form, "TxtbL", "10", "TxtbE", "100", "TxtbI", "1", "Txtby", y)
                Assert.Empty(Click(form, "Button4"))
                Assert.Equal(Math.PI ^ 2 / k ^ 2, Value(form, "TxtPcr"), 4)
            End Sub)
    End Sub

    <Fact>
    Sub ThermalStressGivesStressAndForce()
        WithForm(Of Form1)(
            Sub(form)
                ' This tab has no case list, so its button's name is used to reach it.
                ShowTabOf(form, "Button5")
                ' TxtTi and TxtTf span 20 to 70, a change of 50 that appears in both the stress
                ' and the grown area.
                Enter(form, "TxtAth", "100", "TxtEth", "200", "TxtSigma", "0.000012", "TxtTi", "20", "TxtTf", "70", "TxtLth", "1")
                Assert.Empty(Click(form, "Button5"))
                ' 0.000012 * 50 * 200 * 1000 on the grown area 100 * (1 + 50 * 0.000012)
                Assert.Equal(120, Value(form, "TxtStrth"), 3)
                ' The force is the stress times the grown area: 120 * 100.06 = 12007.2.
                Assert.Equal(12007.2, Value(form, "TxtFth"), 1)
            End Sub)
    End Sub

    <Fact>
    Sub TorsionGivesTorqueFromAngleOrAngleFromTorque()
        WithForm(Of Form1)(
            Sub(form)
                ShowTabOf(form, "Button6")
                Check(form, "BtnRoundb")
                Enter(form, "TxtDtr", "20", "TxtLtr", "500", "TxtAlpha", "10", "TxtItr", "1000", "TxtGtr", "80000")
                ' A non-zero angle makes the form report that torque will be calculated; that
                ' message is the click's only output.
                Assert.Equal({"When Twist Angle Alpha Specify Torque will be Calculated"}, Click(form, "Button6"))
                ' 10 degrees is 0.174533 rad; T = 0.174533 * 80000 * 1000 / 500
                Assert.True(Ctl(Of TextBox)(form, "TxtTtrc").Visible)
                Assert.Equal(27925.3, Value(form, "TxtTtrc"), 1)
                ' The torque input is left showing "0" while the angle drives the result.
                Assert.Equal("0", Text(form, "TxtTtr"))
                ' Zeroing the angle and giving the torque reverses the direction: 27925.28 * 500 /
                ' (80000 * 1000) = 0.174533 rad, which is 10 degrees.
                Enter(form, "TxtAlpha", "0", "TxtTtr", "27925.28")
                Assert.Empty(Click(form, "Button6"))
                Assert.True(Ctl(Of TextBox)(form, "TxtAlphac").Visible)
                ' Only one computed box shows at a time, the one matching the quantity solved for.
                Assert.False(Ctl(Of TextBox)(form, "TxtTtrc").Visible)
                Assert.Equal(10, Value(form, "TxtAlphac"), 4)
            End Sub)
    End Sub

    <Fact>
    Sub TorsionOfThinWalledSectionGivesShearStress()
        WithForm(Of Form1)(
            Sub(form)
                ShowTabOf(form, "Button6")
                ' Choosing the thin-walled section swaps the diameter input for an enclosed area
                ' input.
                Check(form, "RadioButton2")
                Assert.True(Ctl(Of TextBox)(form, "TxtAtr").Visible)
                Assert.False(Ctl(Of TextBox)(form, "TxtDtr").Visible)
                ' In this case TxtLtr supplies the wall thickness t = 2 in T / (2 A t), not a
                ' length.
                Enter(form, "TxtAtr", "50", "TxtLtr", "2", "TxtTtr", "1000")
                Assert.Empty(Click(form, "Button6"))
                ' T / (2 A t) = 1000 / (2 * 50 * 2)
                Assert.Equal(5, Value(form, "TxtStress"), 5)
            End Sub)
    End Sub

    <Fact>
    Sub PressFitGivesPressureAndForce()
        WithForm(Of Form1)(
            Sub(form)
                ShowTabOf(form, "Button7")
                ' TxtDone = 0 makes the inner member solid. The 40 diameter is the shared contact
                ' surface, and Txtf = 0.1 is the factor applied to pressure times contact area.
                Enter(form, "TxtDone", "0", "TxtDtwo", "40", "TxtDthree", "80", "TxtEouter", "200000", "TxtEinner", "200000",
                      "TxtMuouter", "0.3", "TxtMuinner", "0.3", "TxtDelta", "0.04", "TxtLpress", "30", "Txtf", "0.1")
                Assert.Empty(Click(form, "Button7"))
                ' 0.04 / (40 * (5e-6 + 8.333e-6)) and PI * 75 * 40 * 30 * 0.1
                Assert.Equal(75, Value(form, "TxtCp"), 3)
                Assert.Equal(28274.3, Value(form, "TxtPf"), 1)
            End Sub)
    End Sub
End Class
