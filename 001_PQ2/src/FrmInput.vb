''' <summary>
''' Validates 21 machine and part values typed into text boxes and copies them into shared var
''' fields. It then derives pressures, flows and sleeve-fill geometry from them and steps a
''' slow-shot simulation forward in time, all inside Button1_Click. Finally it hides itself and
''' opens FrmResult, which gets the results through those same shared fields. A unit radio button
''' must be picked first: its handler sets varUnit, the labels and the constants the formulas need,
''' such as varG and varConvert. On load, when varRR is 1, the form refills its boxes and unit
''' choice from the shared fields; Button3 clears the boxes and Button2 ends the program.
''' </summary>
Public Class FrmInput
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' STAThread is required for a Windows Forms UI thread. Application.Run keeps the message loop
    ''' alive while this form exists, including after it hides itself for the result form.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New FrmInput())
    End Sub

    ''' <summary>
    ''' Each field is checked in screen order and the handler exits at the first bad one, so the
    ''' user fixes one field per click. A stored value from an earlier field stays changed even if a
    ''' later field fails. varUnit 0 means no unit button has been picked, and then none of the unit
    ''' constants used below have been set.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        If varUnit = 0 Then
            MessageBox.Show("Select units", "0")
        Else
            ' IsNumeric runs first so the CType in the ElseIf can never see non-numeric text. Only
            ' an exact zero is rejected, so negative numbers pass both checks; an empty box fails
            ' IsNumeric.
            If IsNumeric(TxtLockForce.Text) = False Then
                MessageBox.Show("Locking Force value is not a number", "0")
                TxtLockForce.Text = ""
                TxtLockForce.Focus()
                Exit Sub
            ElseIf CType(TxtLockForce.Text, Double) = 0 Then
                MessageBox.Show("Locking Force value is 0", "0")
                TxtLockForce.Text = ""
                TxtLockForce.Focus()
                Exit Sub
            End If
            varLF = CType(TxtLockForce.Text, Double)
            If IsNumeric(TxtDsveloc.Text) = False Then
                MessageBox.Show("Dry Shot Velocity value is not a number", "0")
                TxtDsveloc.Text = ""
                TxtDsveloc.Focus()
                Exit Sub
            ElseIf CType(TxtDsveloc.Text, Double) = 0 Then
                MessageBox.Show("Dry Shot Velocity value is 0", "0")
                TxtDsveloc.Text = ""
                TxtDsveloc.Focus()
                Exit Sub
            End If
            varDSV = CType(TxtDsveloc.Text, Double)
            If IsNumeric(TxtMaxHP.Text) = False Then
                MessageBox.Show("Maximum Hydraulic Pressure value is not a number", "0")
                TxtMaxHP.Text = ""
                TxtMaxHP.Focus()
                Exit Sub
            ElseIf CType(TxtMaxHP.Text, Double) = 0 Then
                MessageBox.Show("Maximum Hydraulic Pressure value is 0", "0")
                TxtMaxHP.Text = ""
                TxtMaxHP.Focus()
                Exit Sub
            End If
            ' From here on the text is converted to Single, which keeps about seven significant
            ' digits, even though the zero test used Double.
            varMHP = CType(TxtMaxHP.Text, Single)
            If IsNumeric(TxtTotalSW.Text) = False Then
                MessageBox.Show("Total Shot Weight value is not a number", "0")
                TxtTotalSW.Text = ""
                TxtTotalSW.Focus()
                Exit Sub
            ElseIf CType(TxtTotalSW.Text, Double) = 0 Then
                MessageBox.Show("Total Shot Weight value is 0", "0")
                TxtTotalSW.Text = ""
                TxtTotalSW.Focus()
                Exit Sub
            End If
            varTSW = CType(TxtTotalSW.Text, Single)
            If IsNumeric(TxtDistStF.Text) = False Then
                MessageBox.Show("Distance to Accelerate from Slow to Fast Shot value is not a number", "0")
                TxtDistStF.Text = ""
                TxtDistStF.Focus()
                Exit Sub
            ElseIf CType(TxtDistStF.Text, Double) = 0 Then
                MessageBox.Show("Distance to Accelerate from Slow to Fast Shot value is 0", "0")
                TxtDistStF.Text = ""
                TxtDistStF.Focus()
                Exit Sub
            End If
            varDSF = CType(TxtDistStF.Text, Single)
            If IsNumeric(TxtBoreD.Text) = False Then
                MessageBox.Show("Shot Cylinder Bore Diameter value is not a number", "0")
                TxtBoreD.Text = ""
                TxtBoreD.Focus()
                Exit Sub
            ElseIf CType(TxtBoreD.Text, Double) = 0 Then
                MessageBox.Show("Shot Cylinder Bore Diameter value is 0", "0")
                TxtBoreD.Text = ""
                TxtBoreD.Focus()
                Exit Sub
            End If
            varBD = CType(TxtBoreD.Text, Single)
            If IsNumeric(TxtIR.Text) = False Then
                MessageBox.Show("Intensifier Ratio value is not a number", "0")
                TxtIR.Text = ""
                TxtIR.Focus()
                Exit Sub
            ElseIf CType(TxtIR.Text, Double) = 0 Then
                MessageBox.Show("Intensifier Ratio value is 0", "0")
                TxtIR.Text = ""
                TxtIR.Focus()
                Exit Sub
            End If
            varIR = CType(TxtIR.Text, Single)
            If IsNumeric(TxtSF.Text) = False Then
                MessageBox.Show("Safety Factor for Tonnage Calculations value is not a number", "0")
                TxtSF.Text = ""
                TxtSF.Focus()
                Exit Sub
            ElseIf CType(TxtSF.Text, Double) = 0 Then
                MessageBox.Show("Safety Factor for Tonnage Calculations value is 0", "0")
                TxtSF.Text = ""
                TxtSF.Focus()
                Exit Sub
            End If
            varSF = CType(TxtSF.Text, Single)
            If IsNumeric(TxtGA.Text) = False Then
                MessageBox.Show("Gate Area value is not a number", "0")
                TxtGA.Text = ""
                TxtGA.Focus()
                Exit Sub
            ElseIf CType(TxtGA.Text, Double) = 0 Then
                MessageBox.Show("Gate Area value is 0", "0")
                TxtGA.Text = ""
                TxtGA.Focus()
                Exit Sub
            End If
            varGA = CType(TxtGA.Text, Single)
            If IsNumeric(TxtWPandO.Text) = False Then
                MessageBox.Show("Weight of Part and Overflows value is not a number", "0")
                TxtWPandO.Text = ""
                TxtWPandO.Focus()
                Exit Sub
            ElseIf CType(TxtWPandO.Text, Double) = 0 Then
                MessageBox.Show("Weight of Part and Overflows value is 0", "0")
                TxtWPandO.Text = ""
                TxtWPandO.Focus()
                Exit Sub
            End If
            varWPO = CType(TxtWPandO.Text, Single)
            If IsNumeric(TxtWrandB.Text) = False Then
                MessageBox.Show("Weight of Runner and Biscuit value is not a number", "0")
                TxtWrandB.Text = ""
                TxtWrandB.Focus()
                Exit Sub
            ElseIf CType(TxtWrandB.Text, Double) = 0 Then
                MessageBox.Show("Weight of Runner and Biscuit value is 0", "0")
                TxtWrandB.Text = ""
                TxtWrandB.Focus()
                Exit Sub
            End If
            varWB = CType(TxtWrandB.Text, Single)
            If IsNumeric(TxtDofM.Text) = False Then
                MessageBox.Show("Density of Metal value is not a number", "0")
                TxtDofM.Text = ""
                TxtDofM.Focus()
                Exit Sub
            ElseIf CType(TxtDofM.Text, Double) = 0 Then
                MessageBox.Show("Density of Metal value is 0", "0")
                TxtDofM.Text = ""
                TxtDofM.Focus()
                Exit Sub
            End If
            varDM = CType(TxtDofM.Text, Single)
            If IsNumeric(TxtProjA.Text) = False Then
                MessageBox.Show("Projected Area value is not a number", "0")
                TxtProjA.Text = ""
                TxtProjA.Focus()
                Exit Sub
            ElseIf CType(TxtProjA.Text, Double) = 0 Then
                MessageBox.Show("Projected Area value is 0", "0")
                TxtProjA.Text = ""
                TxtProjA.Focus()
                Exit Sub
            End If
            varPA = CType(TxtProjA.Text, Single)
            If IsNumeric(TxtCoD.Text) = False Then
                MessageBox.Show("Coefficient of Discharge value is not a number", "0")
                TxtCoD.Text = ""
                TxtCoD.Focus()
                Exit Sub
            ElseIf CType(TxtCoD.Text, Double) = 0 Then
                MessageBox.Show("Coefficient of Discharge value is 0", "0")
                TxtCoD.Text = ""
                TxtCoD.Focus()
                Exit Sub
            End If
            varCD = CType(TxtCoD.Text, Single)
            If IsNumeric(TxtPofMax.Text) = False Then
                MessageBox.Show("Percent of Maximum Shot Speed value is not a number", "0")
                TxtPofMax.Text = ""
                TxtPofMax.Focus()
                Exit Sub
            ElseIf CType(TxtPofMax.Text, Double) = 0 Then
                MessageBox.Show("Percent of Maximum Shot Speed value is 0", "0")
                TxtPofMax.Text = ""
                TxtPofMax.Focus()
                Exit Sub
            End If
            varPM = CType(TxtPofMax.Text, Single)
            If IsNumeric(TxtPD.Text) = False Then
                MessageBox.Show("Plunger Diameter value is not a number", "0")
                TxtPD.Text = ""
                TxtPD.Focus()
                Exit Sub
            ElseIf CType(TxtPD.Text, Double) = 0 Then
                MessageBox.Show("Plunger Diameter value is 0", "0")
                TxtPD.Text = ""
                TxtPD.Focus()
                Exit Sub
            End If
            varPD = CType(TxtPD.Text, Single)
            If IsNumeric(TxtMOPPR.Text) = False Then
                MessageBox.Show("Machine Operating Pressure value is not a number", "0")
                TxtMOPPR.Text = ""
                TxtMOPPR.Focus()
                Exit Sub
            ElseIf CType(TxtMOPPR.Text, Double) = 0 Then
                MessageBox.Show("Machine Operating Pressure value is 0", "0")
                TxtMOPPR.Text = ""
                TxtMOPPR.Focus()
                Exit Sub
            End If
            varMOPPR = CType(TxtMOPPR.Text, Single)
            If IsNumeric(TxtMMP.Text) = False Then
                MessageBox.Show("Minimum Metal Pressure value is not a number", "0")
                TxtMMP.Text = ""
                TxtMMP.Focus()
                Exit Sub
            ElseIf CType(TxtMMP.Text, Double) = 0 Then
                MessageBox.Show("Minimum Metal Pressure value is 0", "0")
                TxtMMP.Text = ""
                TxtMMP.Focus()
                Exit Sub
            End If
            varMMP = CType(TxtMMP.Text, Single)
            If IsNumeric(TxtBL.Text) = False Then
                MessageBox.Show("Biscuit Length value is not a number", "0")
                TxtBL.Text = ""
                TxtBL.Focus()
                Exit Sub
            ElseIf CType(TxtBL.Text, Double) = 0 Then
                MessageBox.Show("Biscuit Length value is 0", "0")
                TxtBL.Text = ""
                TxtBL.Focus()
                Exit Sub
            End If
            varBL = CType(TxtBL.Text, Single)
            If IsNumeric(TxtTPS.Text) = False Then
                MessageBox.Show("Total Plunger Stroke value is not a number", "0")
                TxtTPS.Text = ""
                TxtTPS.Focus()
                Exit Sub
            ElseIf CType(TxtTPS.Text, Double) = 0 Then
                MessageBox.Show("Total Plunger Stroke value is 0", "0")
                TxtTPS.Text = ""
                TxtTPS.Focus()
                Exit Sub
            End If
            varTPS = CType(TxtTPS.Text, Single)
            ' Only this field allows zero, because zero prefill picks the first branch of the
            ' slow-shot simulation below.
            If IsNumeric(TxtPofP.Text) = False Then
                MessageBox.Show("Percent of prefill value is not a number", "0")
                TxtPofP.Text = ""
                TxtPofP.Focus()
                Exit Sub
            End If
            varPofP = CType(TxtPofP.Text, Single)

            ' The pi/4 of both areas cancels, leaving the hydraulic pressure times the ratio of
            ' squared diameters; e.g. 1000 with bore 4 and plunger 2 gives 1000 * 16 / 4 = 4000.
            varSP = varMHP * varBD ^ 2 / varPD ^ 2   'Steady State Pressure Used for tonnage
            ' Continuity across the gate: plunger area over gate area times the chosen share of
            ' dry shot speed. E.g. PD 2 gives area 3.14, gate 0.5 gives ratio 6.28, and 50 % of
            ' 100 gives 314.
            varVprel = (varPD ^ 2) * 3.14 / 4 / varGA * (varPM / 100) * varDSV  'Predicted Relieving Velocity
            varPrel = varDM / (2 * varG) * (varVprel / varCD * (varVprel / varCD))      'Predicted Relieving Pressure
            ' Volume flow at the chosen share of dry shot speed, using the same 3.14-based plunger
            ' area as the line above.
            varQsq = varDSV * (varPM / 100) * ((varPD ^ 2) * 3.14 / 4)
            ' This reduces to varSP * varQsq / (varSP + varPrel), the point where the machine's
            ' falling pressure line meets the gate's pressure at that flow.
            varQp = varSP / (varSP / varQsq + varPrel / varQsq)
            ' Simplifies to varSP * varPrel / (varSP + varPrel); e.g. 4000 and 1000 give 800,
            ' always below both inputs when both are positive.
            varPr = varQp * varPrel / varQsq          'Estimated Net Relieving Pressure
            ' Inverts the pressure-velocity relation of varPrel, using the net pressure instead of
            ' the predicted one.
            varGv = varCD * (2 * varG / varDM * varPr) ^ 0.5        '"Ideal Velocity", Total "velocity head" pressure assuming no losses.
            varQ = varGv * varGA                'Total flowrate of molten metal out of the biscuit
            varTime = varWPO / varDM / varQ         'Estimated time to expel molten metal from the biscuit
            ' The denominator is plunger area times the stroke left after the biscuit, so varTPS
            ' must differ from varBL. The result is divided by 1000 below before its only further
            ' use.
            varFT = 110 * ((varWPO / varDM) + varBD * ((varPD ^ 2) * 3.14 / 4)) / ((varPD ^ 2) * 3.14 / 4 * (varTPS - varBL))
            ' Tonnage: pressure times projected area raised by the safety factor percent, divided
            ' by the unit factor 2000 (English) or 1 (SI); e.g. 4000 * 50 * 1.2 / 2000 = 120.
            varOF = varSP * varPA * ((varSF + 100) / 100) / varConvert
            ' Dividing gate velocity by the plunger-to-gate area ratio converts it back to a
            ' plunger speed.
            varFSV = varGv / ((varPD ^ 2) * 3.14 / 4 / varGA)
            ' varCNV and varAD come from the unit handlers, so both of these values follow the
            ' selected unit system.
            varPW = varWPO / (varDM * varCNV)
            varWA = varPW * varAD

            varFT = varFT / 1000
            ' All named factors here come from the selected unit handler, so this value is only
            ' meaningful after a unit button has run.
            varMVA = varFOOT * (varWA / varFT * (varGasC * varTofA / 1.4) ^ 0.5) / (varPIC * 0.838 * 0.5838813724957069)

            ' Percent of the sleeve, stroke plus biscuit times plunger area, that the total metal
            ' volume fills. E.g. weights 2 + 1 at density 0.1 give 30; with PD 4 (area 12.56) and
            ' 18 + 2 of length that is 100 * 30 / 251.2, about 11.9 %.
            varPFSS = 100 * ((varWPO + varWB) / varDM) / ((varTPS + varBL) * (3.14 * (varPD ^ 2) / 4))
            ' Stroke at which the metal column fills the sleeve: full length less the length the
            ' metal occupies. With the numbers above this is 20 - 30 / 12.56, about 17.61. The
            ' next line does the same with part weight only, giving 20 - 20 / 12.56, about 18.41.
            varSFP = varTPS + varBL - ((varWPO + varWB) / varDM) / (3.14 * (varPD ^ 2) / 4)
            varRFP = varTPS + varBL - ((varWPO) / varDM / (3.14 * (varPD ^ 2) / 4))

            ' Fills above half are mirrored about 50, e.g. 70 becomes 30, so the segment search
            ' only handles the smaller segment. varB records the mirror for the height step below.
            ' The mirror, sleeve full and runner full flags start clear on every calculation.
            varB = 0
            a = 0
            b = 0
            If varPFSS > 50 Then
                varPFSS = 50 - (varPFSS - 50)
                varB = 1
                varpp = 1
            End If
            ' The search starts at 179 degrees; 3.1241393 is 179 / 57.29578, the same
            ' degree-to-radian conversion the loop uses.
            varA = 179
            varAr = 3.1241393
            ' Target cross-section area of the metal lying in the sleeve: plunger area times the
            ' fill fraction, e.g. 12.56 * 0.119, about 1.5.
            varSPM = 3.14 * (varPD ^ 2) / 4 * (varPFSS / 100)
            varSone = ((varPD / 2) ^ 2) * (Math.PI * varAr / 3.14 - Math.Sin(varAr)) / 2

            ' Circular segment area is r^2 (theta - sin theta) / 2. The angle drops 0.1 degree at
            ' a time until the segment is no larger than the target. Because fill was mirrored to
            ' at most 50 %, the search never has to pass the half circle. At exactly 50 % the loop
            ' does not run at all.
            While varSone > varSPM
                varA = varA - 0.1
                varAr = varA / 57.29578
                varSone = ((varPD / 2) ^ 2) * (Math.PI * varAr / Math.PI - Math.Sin(varAr)) / 2
            End While

            ' r cos(theta / 2) is the distance from the sleeve axis to the chord. The angle one
            ' step larger gives the segment just above the target, so the two bracket it.
            varLone = varPD / 2 * Math.Cos(varAr / 2)
            varAtwo = varA + 0.1
            varAr = varAtwo / 57.29578
            varStwo = ((varPD / 2) ^ 2) * (Math.PI * varAr / Math.PI - Math.Sin(varAr)) / 2
            varLtwo = varPD / 2 * Math.Cos(varAr / 2)

            varDeltOne = varSPM - varSone
            varDeltTwo = varStwo - varSPM

            ' The chord distance of whichever bracketing angle has the area nearer the target is
            ' kept.
            If varDeltOne < varDeltTwo Then
                varL = varLone
            Else : varL = varLtwo
            End If

            ' A mirrored fill lies above the axis, so height is radius plus chord distance;
            ' otherwise radius minus. E.g. PD 4 and distance 1.2 give 3.2 or 0.8.
            If varB >= 1 Then
                varH = varPD / 2 + varL
            Else
                varH = varPD / 2 - varL
            End If

            varY = Math.Atan((varPD - varH) / varRFP) * (Math.PI / 180)
            ' At exactly half fill the chord passes through the axis, so height is set straight to
            ' the radius.
            If varPFSS = 50 Then
                varH = varPD / 2
            End If
            ' varC takes the smaller of 2(sqrt(gD) - sqrt(gH)) and sqrt(gH). E.g. g 384, D 4, H 1
            ' gives about 2 * (39.19 - 19.60) = 39.19 against 19.60, so varC is 19.60.
            varCone = (2 * ((varG * varPD) ^ 0.5 - (varG * varH) ^ 0.5))
            varCtwo = (varG * varH) ^ 0.5
            If varCone >= varCtwo Then
                varC = varCtwo
            Else
                varC = varCone
            End If

            varY = 6 * Math.PI / 180   'Slow Shot Acceleration Out of SP, "a slow"
            ' tan of 6 degrees is about 0.105, the slope used by the acceleration formula in both
            ' loops.
            varZ = Math.Tan(varY)
            varPacc = 0.667 * (varC ^ 2) / (varTPS + varBL)
            varStroke = 0
            varSlowVel = 0
            ' Explicit stepping at 0.01: velocity is advanced with the new acceleration first,
            ' then stroke with the new velocity.
            vardt = 0.01
            varTimeStr = 0
            ' With no prefill the slow shot is stepped until the stroke reaches varRFP. Otherwise
            ' it runs further by the prefill percentage of the part volume, over plunger area.
            If varPofP = 0 Then
                ' Acceleration is recomputed every step from the current velocity and the sleeve
                ' length still ahead of the plunger, varTPS + varBL - varStroke.
                While varStroke < varRFP
                    varPacc = (varZ * (varC + 0.5 * varSlowVel) * (varC + 1.5 * varSlowVel)) / ((1 / varG * (varC + 0.5 * varSlowVel) * (varC + 1.5 * varSlowVel)) + (varTPS + varBL - varStroke) * varZ)
                    varTimeStr = varTimeStr + vardt
                    varSlowVel = varSlowVel + varPacc * vardt
                    varStroke = varStroke + varSlowVel * vardt
                    ' Flag b makes varVSF hold the velocity of the first step past the sleeve-full
                    ' stroke only; later steps leave it alone.
                    If varStroke > varSFP Then
                        If b = 0 Then
                            b = 1
                            varVSF = varSlowVel
                        End If
                    End If
                    ' With no prefill both values end as the velocity of the step that reaches
                    ' varRFP.
                    varVRV = varSlowVel
                    varSlowatpr = varSlowVel
                End While
            Else
                ' E.g. weight 10 and density 0.1 give volume 100, 20 % prefill gives 20, and over
                ' area 12.56 this adds about 1.59 to varRFP.
                varStrWprf = varRFP + varWPO / varDM * (varPofP / 100) / (3.14 * (varPD ^ 2) / 4)
                ' Here the loop runs past varRFP, so flag a captures varVRV at the first step
                ' beyond varRFP. varSlowatpr ends at the velocity where the prefill stroke is
                ' reached.
                While varStroke < varStrWprf
                    varPacc = (varZ * (varC + 0.5 * varSlowVel) * (varC + 1.5 * varSlowVel)) / ((1 / varG * (varC + 0.5 * varSlowVel) * (varC + 1.5 * varSlowVel)) + (varTPS + varBL - varStroke) * varZ)
                    varTimeStr = varTimeStr + vardt
                    varSlowVel = varSlowVel + varPacc * vardt
                    varStroke = varStroke + varSlowVel * vardt
                    If varStroke > varSFP Then
                        If b = 0 Then
                            b = 1
                            varVSF = varSlowVel
                        End If
                    End If
                    If varStroke > varRFP Then
                        If a = 0 Then
                            a = 1
                            varVRV = varSlowVel
                        End If
                    End If
                    varSlowatpr = varSlowVel
                End While
            End If

            ' Form.ActiveForm is this form when its own button was clicked. Hiding it keeps it
            ' alive, so Application.Run keeps running while FrmResult is shown.
            Form.ActiveForm.Hide()
            Dim FrmR As New FrmResult
            FrmR.Show()
        End If
    End Sub

    ''' <summary>
    ''' Numbers are assigned to Text through implicit conversion to string. Checking a radio button
    ''' raises its CheckedChanged handler, which restores varUnit, labels and unit constants as
    ''' well.
    ''' </summary>
    Private Sub FrmInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If varRR = 1 Then
            TxtLockForce.Text = varLF
            TxtDsveloc.Text = varDSV
            TxtMaxHP.Text = varMHP
            TxtTotalSW.Text = varTSW
            TxtDistStF.Text = varDSF
            TxtBoreD.Text = varBD
            TxtIR.Text = varIR
            TxtSF.Text = varSF
            TxtGA.Text = varGA
            TxtWPandO.Text = varWPO
            TxtWrandB.Text = varWB
            TxtDofM.Text = varDM
            TxtProjA.Text = varPA
            TxtCoD.Text = varCD
            TxtPofMax.Text = varPM
            TxtPD.Text = varPD
            TxtMOPPR.Text = varMOPPR
            TxtMMP.Text = varMMP
            TxtBL.Text = varBL
            TxtTPS.Text = varTPS
            TxtPofP.Text = varPofP
            If varUnit = 1 Then
                RbEn.Checked = True
                RbEn.Focus()
            ElseIf varUnit = 2 Then
                RbSI.Checked = True
                RbSI.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The handler does not test RbEn.Checked, so it also runs when the button is cleared. The
    ''' values left in place are those of whichever of the two unit handlers ran last. Both handlers
    ''' set the same constants, so each formula in Button1_Click sees one consistent set.
    ''' </summary>
    Private Sub RbEn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RbEn.CheckedChanged
        varUnit = 1
        LbLF.Text = "Locking Force (T)"
        LbDsveloc.Text = "Dry Shot Velocity (in/sec)"
        LbMaxHP.Text = "Maximum Hydraulic Pressure (PSI)"
        LbTotalSW.Text = "Total Shot Weight (lb)"
        LbDistStF.Text = "Distance to Accelerate from Slow to Fast Shot (in)"
        LbBoreD.Text = "Shot Cylinder Bore Diameter (in)"
        LbIR.Text = "Intensifier Ratio (to 1)"
        LbSF.Text = "Safety Factor for Tonnage Calculations"
        LbGA.Text = "Gate Area (in^2)"
        LbWPandO.Text = "Weight of Part and Overflows (lb)"
        LbWrandB.Text = "Weight of Runner and Biscuit (lb)"
        LbDofM.Text = "Density of Metal (lb/in^3)"
        LbProjA.Text = "Projected Area (in^2)"
        LbCoD.Text = "Coefficient of Discharge"
        LbPofMax.Text = "Percent of Maximum Shot Speed (%)"
        LbPD.Text = "Plunger Diameter (in)"
        LbMOPPR.Text = "Machine Operating Pressure (PSI)"
        LbMMP.Text = "Minimum Metal Pressure (PSI)"
        LbTPS.Text = "Total Plunger Stroke (in)"
        LbBL.Text = "Biscuit Length (in)"
        LbPofP.Text = "Percent of prefill (%)"
        ' These constants pair with the SI values in RbSI_CheckedChanged and feed the gate,
        ' tonnage and slow-shot formulas in Button1_Click.
        varG = 384
        varConvert = 2000
        varAD = 2.36024844720497 * 0.001
        varPIC = 2709.6
        varWAE = 1728
        varTofA = 694.8
        varCNV = 1728
        varGasC = 1716
        varFOOT = 12 * 12
    End Sub

    Private Sub RbSI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RbSI.CheckedChanged
        varUnit = 2
        LbLF.Text = "Locking Force (T)"
        LbDsveloc.Text = "Dry Shot Velocity (mm/sec)"
        LbMaxHP.Text = "Maximum Hydraulic Pressure (mPa)"
        LbTotalSW.Text = "Total Shot Weight (kG)"
        LbDistStF.Text = "Distance to Accelerate from Slow to Fast Shot (mm)"
        LbBoreD.Text = "Shot Cylinder Bore Diameter (mm)"
        LbIR.Text = "Intensifier Ratio (to 1)"
        LbSF.Text = "Safety Factor for Tonnage Calculations"
        LbGA.Text = "Gate Area (mm^2)"
        LbWPandO.Text = "Weight of Part and Overflows (kG)"
        LbWrandB.Text = "Weight of Runner and Biscuit (kG)"
        LbDofM.Text = "Density of Metal (kG/mm^3)"
        LbProjA.Text = "Projected Area (mm^2)"
        LbCoD.Text = "Coefficient of Discharge"
        LbPofMax.Text = "Percent of Maximum Shot Speed (%)"
        LbPD.Text = "Plunger Diameter (mm)"
        LbMOPPR.Text = "Machine Operating Pressure (mPa)"
        LbMMP.Text = "Minimum Metal Pressure (mPa)"
        LbTPS.Text = "Total Plunger Stroke (mm)"
        LbBL.Text = "Biscuit Length (mm)"
        LbPofP.Text = "Percent of prefill (%)"
        varG = 9810
        varConvert = 1
        varAD = 1.22
        varPIC = 129321.4
        varWAE = 1
        varTofA = 386
        varCNV = 1000000000
        varGasC = 287
        varFOOT = 1
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, including the hidden input form if the call comes while
    ''' it is hidden.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    ''' <summary>
    ''' Only the text boxes are cleared; the shared var fields and the unit choice keep their
    ''' values. An empty box then fails IsNumeric on the next calculation.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        TxtLockForce.Text = ""
        TxtDsveloc.Text = ""
        TxtMaxHP.Text = ""
        TxtTotalSW.Text = ""
        TxtDistStF.Text = ""
        TxtBoreD.Text = ""
        TxtIR.Text = ""
        TxtSF.Text = ""
        TxtGA.Text = ""
        TxtWPandO.Text = ""
        TxtWrandB.Text = ""
        TxtDofM.Text = ""
        TxtProjA.Text = ""
        TxtCoD.Text = ""
        TxtPofMax.Text = ""
        TxtPD.Text = ""
        TxtMOPPR.Text = ""
        TxtMMP.Text = ""
        TxtBL.Text = ""
        TxtTPS.Text = ""
        TxtPofP.Text = ""
        TxtLockForce.Focus()
    End Sub

End Class
