' Shows the results of a shot-sleeve and die-fill calculation, and lets the user recompute them
' from a new plunger diameter and percent of fill. All inputs and results are module-level
' variables shared with other forms. The Load handler only formats values already computed
' elsewhere. Button2 reruns the whole chain: pressures, flow, gate and fast-shot velocities,
' sleeve and runner full positions, metal height in the sleeve, and a time-stepped slow-shot
' profile. It then writes everything back to the text boxes. Button3 returns to FrmInput, and
' Button1 ends the program.
Option Strict Off
Option Explicit On

Public Class FrmResult
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub TxtSP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSP.TextChanged

    End Sub

    Public Sub FrmResult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' varUnit 1 selects inch labels and leaves values as they are; any other value gives
        ' metric labels and rescales flow, vent area and force.
        If varUnit = 1 Then
            LbSP.Text = "Static Pressure (PSI)"
            LbGV.Text = "Gate Velocity (in/sec)"
            LbFSV.Text = "Fast Shot Velocity (in/sec)"
            LbPP.Text = "Process Pressure (PSI)"
            LbMF.Text = "Metal Flow (in^3/sec)"
            LbSFP.Text = "Sleeve Full Position (in)"
            LbRFP.Text = "Runner Full Position (in)"
            LbMVA.Text = "Minimum Ventilation Area (in^2)"
            LbSSVSF.Text = "Slow Shot Velocity at Sleeve Full Position (in/sec)"
            LbSSVRF.Text = "Slow Shot Velocity at Runner Full Position (in/sec)"
            LbSlowatpr.Text = "Slow shot velocity (in/sec) at"
            LbH.Text = "Hight of liquid in the shot sleeve (in)"
            LbPDR.Text = "Plunger Diameter (in)"

            ' Number in inch cubed
            varQc = 1.0#
            ' Multiplying by 100, rounding and dividing keeps two decimals, so 3.14159 shows as
            ' 3.14.
            TxtMVA.Text = System.Math.Round(varMVA * 100) / 100
            TxtOF.Text = varOF
            TxtPP.Text = System.Math.Round(varPr * 100) / 100

        Else
            LbSP.Text = "Static Pressure (mPa)"
            LbGV.Text = "Gate Velocity (mm/sec)"
            LbFSV.Text = "Fast Shot Velocity (mm/sec)"
            LbPP.Text = "Process Pressure (mPa)"
            LbMF.Text = "Metal Flow (m^3/sec)"
            LbSFP.Text = "Sleeve Full Position (mm)"
            LbRFP.Text = "Runner Full Position (mm)"
            LbMVA.Text = "Minimum Ventilation Area (mm^2)"
            LbSSVSF.Text = "Slow Shot Velocity at Sleeve Full Position (mm/sec)"
            LbSSVRF.Text = "Slow Shot Velocity at Runner Full Position (mm/sec)"
            LbSlowatpr.Text = "Slow shot velocity (mm/sec) at"
            LbH.Text = "Hight of liquid in the shot sleeve (mm)"
            LbPDR.Text = "Plunger Diameter (mm)"

            ' Number in meter cubed
            varQc = 1.0E-09
            TxtMVA.Text = System.Math.Round(varMVA * 10 ^ 6 * 100) / 100
            TxtOF.Text = System.Math.Round(varOF * varQc * 100) / 100 * 10 ^ 5
            TxtPP.Text = System.Math.Round(varPr * 100) / 10
        End If

        TxtSP.Text = System.Math.Round(varSP * 100) / 100
        ' varQc is 1 for inch units and 1.0E-09 for metric, so metric flow is shown in cubic
        ' metres per second.
        TxtMF.Text = System.Math.Round(varQ * varQc * 100) / 100
        TxtGV.Text = System.Math.Round(varGv * 100) / 100
        TxtFT.Text = System.Math.Round(varFT * 100) / 100
        TxtFSV.Text = System.Math.Round(varFSV * 100) / 100
        TxtPFSS.Text = System.Math.Round(varPFSS * 100) / 100
        TxtSFP.Text = System.Math.Round(varSFP * 100) / 100
        TxtRFP.Text = System.Math.Round(varRFP * 100) / 100
        TxtSSVRFP.Text = System.Math.Round(varVRV * 100) / 100
        TxtSSVSF.Text = System.Math.Round(varVSF * 100) / 100
        LbPPfN.Text = System.Math.Round(varPofP * 100) / 100
        TxtPPR.Text = System.Math.Round(varSlowatpr * 100) / 100
        TxtH.Text = System.Math.Round(varH * 100) / 100
        TxtPDm.Text = System.Math.Round(varPD * 100) / 100
        TxtPofPRm.Text = System.Math.Round(varPofP * 100) / 100
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If Not IsNumeric(TxtPDm.Text) Then
            MessageBox.Show("Plunger Diameter value is not a number")
            TxtPDm.Text = ""
            TxtPDm.Focus()
        Else
            varPD = TxtPDm.Text
        End If

        ' Metal volume is the two weights divided by density, compared with 99% of the sleeve
        ' volume πD²/4 × (varTPS + varBL); a fuller sleeve rejects the diameter before anything is
        ' recomputed.
        If ((varWPO) + (varWB)) / varDM > 0.99 * varPD ^ 2 * Math.PI * (varTPS + varBL) / 4 Then
            MessageBox.Show("Percent of fill of shot sleeve exceeds 99%")
            TxtPDm.Text = ""
            TxtPDm.Focus()
            Exit Sub
        End If

        If Not IsNumeric(TxtPofPRm.Text) Then
            MessageBox.Show("Percent of fill value is not a number")
            TxtPofPRm.Text = ""
            TxtPofPRm.Focus()
        Else
            varPofP = TxtPofPRm.Text
        End If

        ' Static pressure scales by the ratio of the two bore areas; with varBD 4 and varPD 2 it
        ' is four times varMHP.
        varSP = varMHP * (varBD ^ 2) / varPD ^ 2


        varVprel = varPD ^ 2 * 3.14 / 4 / varGA * (varPM / 100) * varDSV
        varPrel = varDM / (2 * varG) * ((varVprel / varCD) * (varVprel / varCD))

        varQsq = varDSV * (varPM / 100) * (varPD ^ 2 * 3.14 / 4)
        ' This reduces to varSP·varQsq/(varSP + varPrel).
        varQp = varSP / (varSP / varQsq + varPrel / varQsq)

        ' Pr is varSP·varPrel/(varSP + varPrel); with both at 1000 it gives 500, half the static
        ' pressure.
        varPr = varQp * varPrel / varQsq
        ' Gate velocity follows a Bernoulli form, varCD·√(2·varG·Pr/varDM), and flow is that
        ' velocity times gate area.
        varGv = varCD * (2 * varG / varDM * varPr) ^ 0.5
        varQ = varGv * varGA

        varTime = varWPO / varDM / varQ
        ' varFT is divided by 1000 further down, just before it is used for the vent area.
        varFT = 110 * (varWPO / varDM + varBD * (varPD ^ 2 * 3.14 / 4)) / (varPD ^ 2 * 3.14 / 4 * (varTPS - varBL))
        varOF = varSP * varPA * ((varSF + 100) / 100) / varConvert

        ' By continuity, plunger speed equals gate flow divided by plunger area, since
        ' varGA/plunger area is inverted here.
        varFSV = varGv / (varPD ^ 2 * 3.14 / 4 / varGA)

        varPW = varWPO / (varDM * varCNV)
        varWA = varPW * varAD
        varFT = varFT / 1000

        varMVA = varFOOT * (varWA / varFT * (varGasC * varTofA / 1.4) ^ 0.5) / (varPIC * 0.838 * 0.5838813724957069)
        ' Percent fill is total metal volume over the full sleeve volume, times 100.
        varPFSS = 100 * ((varWPO + varWB) / varDM) / ((varTPS + varBL) * (3.14 * (varPD ^ 2) / 4))

        ' Sleeve full position is the sleeve length less the length of metal column, using both
        ' weights; runner full below uses varWPO alone and therefore lies further along.
        varSFP = varTPS + varBL - (varWPO + varWB) / varDM / (3.14 * (varPD ^ 2) / 4)

        varRFP = varTPS + varBL - varWPO / varDM / (3.14 * (varPD ^ 2) / 4)




        ' Fills above half are mirrored, so 70 becomes 30, and varB makes the height be measured
        ' from the other side.
        ' The mirror, sleeve full and runner full flags start clear on every calculation.
        varB = 0
        a = 0
        b = 0
        If varPFSS > 50.0# Then
            varPFSS = 50.0# - (varPFSS - 50.0#)
            varB = 1
            varpp = 1
        End If


        varA = 179.0#
        varAr = 3.1241393

        ' Target cross-section of metal is the plunger area times the (possibly mirrored) fill
        ' fraction.
        varSPM = 3.14 * (varPD ^ 2) / 4.0# * (varPFSS / 100.0#)

        ' r²(θ − sin θ)/2 is the area of a circular segment with central angle θ in radians,
        ' starting near a half circle at 179 degrees.
        varSone = (varPD / 2.0#) ^ 2 * ((Math.PI * varAr / 3.14) - System.Math.Sin(varAr)) / 2.0#

        ' The angle shrinks in 0.1 degree steps until the segment area drops to or below the
        ' target. This leaves varSone just under it and the previous angle just over it.
        While varSone > varSPM
            varA = varA - 0.1
            varAr = varA / 57.29578
            varSone = (varPD / 2.0#) ^ 2 * ((Math.PI * varAr / Math.PI) - System.Math.Sin(varAr)) / 2.0#
        End While

        ' r·cos(θ/2) is the distance from the sleeve centre to the chord that bounds the metal.
        varLone = varPD / 2.0# * System.Math.Cos(varAr / 2.0#)


        varAtwo = varA + 0.1
        varAr = varAtwo / 57.29578
        varStwo = (varPD / 2.0#) ^ 2 * ((Math.PI * varAr / Math.PI) - System.Math.Sin(varAr)) / 2.0#
        varLtwo = varPD / 2.0# * System.Math.Cos(varAr / 2.0#)

        varDeltOne = varSPM - varSone
        varDeltTwo = varStwo - varSPM

        ' Whichever of the two bracketing angles gives an area nearer the target supplies the
        ' chord distance.
        If varDeltOne < varDeltTwo Then varL = varLone Else varL = varLtwo

        ' For mirrored fills the metal lies beyond the centre, so the chord distance is added to
        ' the radius instead of subtracted.
        If varB >= 1 Then
            varH = varPD / 2.0# + varL
        Else
            varH = varPD / 2.0# - varL
        End If
        varY = Math.Atan((varPD - varH) / varRFP) * (Math.PI / 180)

        ' At exactly 50 percent the height is forced to the radius rather than taken from the
        ' search.
        If varPFSS = 50.0# Then varH = varPD / 2.0#

        varCone = 2 * ((varG * varPD) ^ 0.5 - (varG * varH) ^ 0.5)
        varCtwo = (varG * varH) ^ 0.5

        ' varC takes the smaller of 2(√(g·D) − √(g·H)) and √(g·H).
        If varCone >= varCtwo Then
            varC = varCtwo
        Else
            varC = varCone
        End If

        varY = 0.1047198
        varZ = Math.Tan(varY)
        varPacc = 0.667 * (varC ^ 2) / (varTPS + varBL)

        varStroke = 0.0#
        varSlowVel = 0.0#
        ' Each step adds acceleration to velocity first and then uses the new velocity to advance
        ' the stroke, with 0.01 time units per step.
        vardt = 0.01
        varTimeStr = 0.0#

        ' With zero percent of fill the profile runs to runner full position; otherwise it runs
        ' past it by the stroke that the given percent of the metal occupies.
        If varPofP = 0.0# Then
            While varStroke < varRFP
                varPacc = varZ * (varC + (0.5 * varSlowVel)) * (varC + (1.5 * varSlowVel)) / (1 / varG * (varC + (0.5 * varSlowVel)) * (varC + (1.5 * varSlowVel)) + (varTPS + varBL - varStroke) * varZ)
                varTimeStr = varTimeStr + vardt
                varSlowVel = varSlowVel + varPacc * vardt
                varStroke = varStroke + varSlowVel * vardt

                ' The flag b records velocity only the first time the stroke passes sleeve full.
                ' It is cleared before every calculation, so each run captures it afresh.
                If varStroke > varSFP Then
                    If b = 0 Then
                        b = 1
                        varVSF = varSlowVel
                    End If
                End If

                ' In this branch runner-full velocity and the reported slow velocity are both
                ' simply the last step's velocity.
                varVRV = varSlowVel
                varSlowatpr = varSlowVel
            End While
        Else
            ' With 10 in^3 of metal, 50 percent and varPD 2, the end lies about 1.59 beyond
            ' varRFP.
            varStrWprf = varRFP + varWPO / varDM * (varPofP / 100) / (3.14 * (varPD ^ 2) / 4)
            While varStroke < varStrWprf
                varPacc = varZ * (varC + (0.5 * varSlowVel)) * (varC + (1.5 * varSlowVel)) / (1 / varG * (varC + (0.5 * varSlowVel)) * (varC + (1.5 * varSlowVel)) + (varTPS + varBL - varStroke) * varZ)
                varTimeStr = varTimeStr + vardt
                varSlowVel = varSlowVel + varPacc * vardt
                varStroke = varStroke + varSlowVel * vardt

                If varStroke > varSFP Then
                    If b = 0 Then
                        b = 1
                        varVSF = varSlowVel
                    End If
                End If

                ' The flag a captures velocity at the first step past runner full; the loop then
                ' continues to the extended end point.
                If varStroke > varRFP Then
                    If a = 0 Then
                        a = 1
                        varVRV = varSlowVel
                    End If
                End If

                varSlowatpr = varSlowVel

            End While
        End If

        ' Results are rewritten here because the Load handler runs only once when the form opens.
        TxtSP.Text = System.Math.Round(varSP * 100) / 100
        TxtMF.Text = System.Math.Round(varQ * varQc * 100) / 100
        TxtGV.Text = System.Math.Round(varGv * 100) / 100
        TxtFT.Text = System.Math.Round(varFT * 100) / 100
        TxtFSV.Text = System.Math.Round(varFSV * 100) / 100
        TxtPFSS.Text = System.Math.Round(varPFSS * 100) / 100
        TxtSFP.Text = System.Math.Round(varSFP * 100) / 100
        TxtRFP.Text = System.Math.Round(varRFP * 100) / 100
        TxtSSVRFP.Text = System.Math.Round(varVRV * 100) / 100
        TxtSSVSF.Text = System.Math.Round(varVSF * 100) / 100
        LbPPfN.Text = System.Math.Round(varPofP * 100) / 100
        TxtPPR.Text = System.Math.Round(varSlowatpr * 100) / 100
        TxtH.Text = System.Math.Round(varH * 100) / 100
        TxtPDm.Text = System.Math.Round(varPD * 100) / 100

        If varUnit = 1 Then
            TxtMVA.Text = System.Math.Round(varMVA * 100) / 100
            TxtOF.Text = varOF
            TxtPP.Text = System.Math.Round(varPr * 100) / 100
        Else
            TxtPP.Text = System.Math.Round(varPr * 100) / 10
            TxtMVA.Text = System.Math.Round(varMVA * 10 ^ 6 * 100) / 100
            TxtOF.Text = System.Math.Round(varOF * varQc * 100) / 100 * 10 ^ 5
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' varRR is set to 1 before the input form is shown again.
        varRR = 1
        ActiveForm.Hide()
        Dim inputForm As New FrmInput
        inputForm.Show()
    End Sub
End Class
