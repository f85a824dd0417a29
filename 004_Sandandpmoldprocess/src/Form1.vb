Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initializing the Form
        TxtCW.Focus() ' Setting the focus on variable Casting weight
    End Sub
    ''' <summary>
    ''' End stops the process at once, so FormClosing and FormClosed handlers do not run.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'This procedure terminates the program
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'This is the calculate procedure.
        '===============================================================================  
        ' Form validations
        If varT = 0 Then
            MessageBox.Show("Select Type of Mould")
        ElseIf varTT = 0 Then
            MessageBox.Show("Select Type of Gating System")
        ElseIf varUnit = 0 Then
            MessageBox.Show("Select Units")
        ElseIf IsNumeric(TxtCW.Text) = False Then
            MessageBox.Show("Casting, Runner, Risers and Chills Weight value is not a number")
            TxtCW.Text = ""
            TxtCW.Focus()
            Exit Sub
        ElseIf CDbl(TxtCW.Text) = 0 Then
            MessageBox.Show("Casting, Runner, Risers and Chills Weight value is 0")
            TxtCW.Text = ""
            TxtCW.Focus()
            Exit Sub
        Else
            varCW = CSng(TxtCW.Text) ' Assigning Casting Weight to varCW

            If IsNumeric(TxtWT.Text) = False Then
                MessageBox.Show("Casting Average Wall Thickness value is not a number")
                TxtWT.Text = ""
                TxtWT.Focus()
                Exit Sub

            ElseIf CDbl(TxtWT.Text) = 0 Then
                MessageBox.Show("Casting Average Wall Thickness value is 0")
                TxtWT.Text = ""
                TxtWT.Focus()
                Exit Sub
            Else

                varWT = CSng(TxtWT.Text) ' Assigning Wall Thickness to varWT

                If IsNumeric(TxtCH.Text) = False Then
                    MessageBox.Show("Casting Height value is not a number")
                    TxtCH.Text = ""
                    TxtCH.Focus()
                    Exit Sub
                ElseIf CDbl(TxtCH.Text) = 0 Then
                    MessageBox.Show("Casting Height value is 0")
                    TxtCH.Text = ""
                    TxtCH.Focus()
                    Exit Sub
                Else

                    varCH = CSng(TxtCH.Text) ' Assigning Casting Height to varCH

                    If IsNumeric(TxtGA.Text) = False Then
                        MessageBox.Show("Gate Area value is not a number")
                        TxtGA.Text = ""
                        TxtGA.Focus()
                        Exit Sub
                    ElseIf CDbl(TxtGA.Text) = 0 Then
                        MessageBox.Show("Gate Area value is 0")
                        TxtGA.Text = ""
                        TxtGA.Focus()
                        Exit Sub
                    Else
                        varGA = CSng(TxtGA.Text) ' Assigning Gateing Area to varGA


                        If IsNumeric(TxtDM.Text) = False Then
                            MessageBox.Show("Density of Metal value is not a number")
                            TxtDM.Text = ""
                            TxtDM.Focus()
                            Exit Sub
                        ElseIf CDbl(TxtDM.Text) = 0 Then
                            MessageBox.Show("Density of Metal value is 0")
                            TxtDM.Text = ""
                            TxtDM.Focus()
                            Exit Sub
                        Else
                            varDM = CSng(TxtDM.Text) ' Assigning Density of Metal to varDM

                            If IsNumeric(TxtHRPB.Text) = False Then
                                MessageBox.Show("Height from the runner to the poring basin value is not a number")
                                TxtHRPB.Text = ""
                                TxtHRPB.Focus()
                                Exit Sub
                            ElseIf CDbl(TxtHRPB.Text) = 0 Then
                                MessageBox.Show("Height from the runner to the poring basin value is 0")
                                TxtHRPB.Text = ""
                                TxtHRPB.Focus()
                                Exit Sub
                            Else
                                varHRPB = CSng(TxtHRPB.Text) ' Assigning Height from the runner to the poring basin to varHRPB

                                If IsNumeric(TxtDRC.Text) = False Then
                                    MessageBox.Show("Distance from Runner to Casting value is not a number")
                                    TxtDRC.Text = ""
                                    TxtDRC.Focus()
                                ElseIf RadioButton5.Checked And CDbl(TxtDRC.Text) = 0 Then
                                    ' Only Bottom gating takes h1 from the user; Top and Combination write 0 in the hidden box.
                                    MessageBox.Show("Distance from Runner to Casting value is 0")
                                    TxtDRC.Text = ""
                                    TxtDRC.Focus()
                                Else
                                    varDRC = CSng(TxtDRC.Text) ' Assigning Distance from Runner to Casting to varDRC

                                    ' The formula for the maximum fill time
                                    varMFT = varCTofm * varTofM * (varWT * varCW) ^ (1 / 3)
                                    ' Keeps two decimals. Math.Round rounds exact halves to the
                                    ' even value.
                                    TxtMFT.Text = Math.Round(varMFT * 100) / 100

                                    ' Fill time, metal flow and gate velocity
                                    varPV = varCW / varDM
                                    ' With top or combination gating varDRC is 0, so this is 0 and
                                    ' varB reduces to 2 * varPA / varDM.
                                    varPRO = varDM * varG * varDRC
                                    varB = 2 * (varPA - varPRO) / varDM ' Parabola vertex
                                    ' Volume divided by height gives the mean horizontal
                                    ' cross-section of the casting, which the fill time sets
                                    ' against the gate area.
                                    varA = varPV / varCH
                                    ' The second root uses the head less the casting height. If
                                    ' its argument goes negative, Math.Sqrt returns NaN, which
                                    ' then carries into metal flow and gate velocity.
                                    varAFT = (1 / varG) * (varA / varGA) * (Math.Sqrt((varB + 2 * varG * (varHRPB + varDRC))) - Math.Sqrt((varB + 2 * varG * (varHRPB + varDRC - varCH))))

                                    TxtAFT.Text = Math.Round(varAFT * 100) / 100

                                    ' Volume divided by the actual fill time, in in^3/sec or
                                    ' mm^3/sec according to the chosen units.
                                    varMF = varPV / varAFT
                                    TxtMF.Text = Math.Round(varMF * 100) / 100

                                    varGV = varMF / varGA
                                    TxtGV.Text = Math.Round(varGV * 100) / 100
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on unchecking as well as checking, and these handlers do not test
    ''' Checked. So each one also runs when another button in its group is chosen.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Procedure for Sand Type of Mould (True or 1)
        varTofM = 2.3
        varT = 1
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' Procedure for Permanent Type of Mould (True or 1)
        varTofM = 2.5
        varT = 1
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' Procedure for Bottom Type of Gateing System (True or 1)
        LbDRC.Visible = True ' If it was Visible = False
        TxtDRC.Visible = True ' IF it was Visible = False
        varTT = 1
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Procedure for English Units (True of 1)
        LbCW.Text = "Casting, Runner, Risers and Chills Weight (lb)"
        LbWT.Text = "Casting Average Wall Thickness (in)"
        LbCH.Text = "Casting Height (in)"
        LbGA.Text = "Gate Area (in^2)"
        LbDM.Text = "Density of Metal (lb/in^3)"
        LbHRPB.Text = "Height from the runner to the poring basin (in)"
        LbDRC.Text = "Distance from Runner to Casting (h1)(in)"
        LbMF.Text = "Metal Flow (in^3/sec)"
        LbGV.Text = "Gate Velocity (in/sec)"
        ' 14.69595 psi and 386 in/s^2 are standard atmospheric pressure and gravity in inch units.
        ' varCTofm only scales the maximum fill time.
        varPA = 14.69595
        varG = 386
        varCTofm = 2.259
        varUnit = 1
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Procedure for SI Units (True or 1)
        LbCW.Text = "Casting, Runner, Risers and Chills Weight (kG)"
        LbWT.Text = "Casting Average Wall Thickness (mm)"
        LbCH.Text = "Casting Height (mm)"
        LbGA.Text = "Gate Area (mm^2)"
        LbDM.Text = "Density of Metal (kG/mm^3)"
        LbHRPB.Text = "Height from the runner to the poring basin (mm)"
        LbDRC.Text = "Distance from Runner to Casting (h1)(mm)"
        LbMF.Text = "Metal Flow (mm^3/sec)"
        LbGV.Text = "Gate Velocity (mm/sec)"
        ' 0.101325 MPa and 9810 mm/s^2 are the same two constants in millimetre units.
        varPA = 0.101325
        varG = 9810
        varCTofm = 1
        varUnit = 1
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        'procedure for Top Type of Gating System (True or 1)
        LbDRC.Visible = False
        TxtDRC.Visible = False
        varDRC = 0
        ' Writing 0 into the hidden box keeps the numeric check on TxtDRC in Calculate passing,
        ' because that box is read for every gating type.
        TxtDRC.Text = varDRC
        varTT = 1
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        'Procedure for Combination of Top and Bottom (True or 1)
        LbDRC.Visible = False
        TxtDRC.Visible = False
        varDRC = 0
        TxtDRC.Text = varDRC
        varTT = 1
    End Sub

    ''' <summary>
    ''' Radio choices and their flags are left as they are, so Calculate can run again as soon as
    ''' new values are entered.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'This procedure clears all values from the form
        'Clear the textual variables on the form
        TxtCW.Text = ""
        TxtWT.Text = ""
        TxtCH.Text = ""
        TxtGA.Text = ""
        TxtDM.Text = ""
        TxtHRPB.Text = ""
        If RadioButton5.Checked Then TxtDRC.Text = "" ' Top and Combination keep the 0 that their button wrote in the hidden box

        ' Clear Calculated Parameters
        TxtMFT.Text = ""
        TxtAFT.Text = ""
        TxtMF.Text = ""
        TxtGV.Text = ""

        ' Reset focus
        TxtCW.Focus()

        ' To make the program easier to use: the radiobuttons needs to be changed manually
    End Sub

End Class
