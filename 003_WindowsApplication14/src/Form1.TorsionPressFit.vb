' Performs torsion and press-fit calculations for the form. Each of the three twisting
' radio-button handlers calls Clear, shows the inputs and picture its case needs, and stores a
' case code in the shared field Number. Button6_Click uses that code to pick which inputs to
' validate and which formula to apply, so a case must be selected before the button is pressed;
' any other Number value falls through the Select Case and nothing happens. Button7_Click works on
' its own, computing press-fit contact pressure and force. Inputs and results are kept in
' form-level fields shared across the class.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '--------------------------------------------------------------------------- Twisting -------------------------------------------------------------------------------------
    '----------------------------------------------------------------------- Different Types of Twists -----------------------------------------------------------------------

    Private Sub BtnRoundb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRoundb.CheckedChanged 'Selecting Button 31
        ' Clear is called before the controls are made visible, so the visibility set below is
        ' applied after whatever state Clear leaves.
        Clear()
        PcTr1.Visible = True
        LbDtr.Visible = True
        TxtDtr.Visible = True
        LbLtr.Visible = True
        TxtLtr.Visible = True
        LbAlpha.Visible = True
        TxtAlpha.Visible = True
        LbItr.Visible = True
        TxtItr.Visible = True
        LbGtr.Visible = True
        TxtGtr.Visible = True
        LbTtr.Visible = True
        TxtTtr.Visible = True
        ' Code 31 selects the branch in Button6_Click that also reads the D box; it stays in
        ' effect until another selection overwrites it.
        Number = 31
    End Sub

    ''' <summary>
    ''' Code 32 shows the same inputs as code 31 except the D label and box, and the matching branch
    ''' in Button6_Click never reads D.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged 'Selecting Button 32
        Clear()
        PcTr3.Visible = True
        Number = 32
        LbLtr.Visible = True
        TxtLtr.Visible = True
        LbAlpha.Visible = True
        TxtAlpha.Visible = True
        LbItr.Visible = True
        TxtItr.Visible = True
        LbGtr.Visible = True
        TxtGtr.Visible = True
        LbTtr.Visible = True
        TxtTtr.Visible = True
    End Sub

    ''' <summary>
    ''' Code 33 reuses TxtLtr as the wall-thickness input under the Lbtstr label, and moves the
    ''' torque and area fields onto the top row at y = 16.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged ' Selecting Button 33
        Clear()
        PcTr2.Visible = True
        Number = 33
        Lbtstr.Visible = True
        TxtLtr.Visible = True
        LbTtr.Visible = True
        TxtTtr.Visible = True
        LbTtr.Location = New System.Drawing.Point(96, 16)
        TxtTtr.Location = New System.Drawing.Point(128, 16)
        LbAtr.Visible = True
        TxtAtr.Visible = True
        LbAtr.Location = New System.Drawing.Point(8, 16)
        TxtAtr.Location = New System.Drawing.Point(50, 16)
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Inputs are checked one at a time in a fixed order. The first non-numeric box shows a
    ''' message, is emptied and gets focus, and no result is computed. Each value that passes is
    ''' converted implicitly from text into its field before the next box is checked.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Select Case Number

            Case 31
                If Not IsNumeric(TxtDtr.Text) Then
                    MessageBox.Show("D value is not a number", "0")
                    TxtDtr.Text = ""
                    TxtDtr.Focus()
                Else
                    Dc = TxtDtr.Text
                    If Not IsNumeric(TxtLtr.Text) Then
                        MessageBox.Show("L value is not a number", "0")
                        TxtLtr.Text = ""
                        TxtLtr.Focus()
                    Else
                        L = TxtLtr.Text
                        If Not IsNumeric(TxtAlpha.Text) Then
                            MessageBox.Show("Alpha value is not a number", "0")
                            TxtAlpha.Text = ""
                            TxtAlpha.Focus()
                        Else
                            Alpha = TxtAlpha.Text
                            If Not IsNumeric(TxtItr.Text) Then
                                MessageBox.Show("I value is not a number", "0")
                                TxtItr.Text = ""
                                TxtItr.Focus()
                            Else
                                I = TxtItr.Text
                                If Not IsNumeric(TxtGtr.Text) Then
                                    MessageBox.Show("G value is not a number", "0")
                                    TxtGtr.Text = ""
                                    TxtGtr.Focus()
                                Else
                                    G = TxtGtr.Text

                                    ' A nonzero angle means torque is the unknown, and the torque
                                    ' box is reset to 0. After conversion to radians the angle
                                    ' stays nonzero, so the Alpha = 0 test below cannot also run
                                    ' on the same click.
                                    If Alpha <> 0 Then
                                        MessageBox.Show("When Twist Angle Alpha Specify Torque will be Calculated", "0")
                                        TxtTtr.Text = 0
                                        ' 0.0174533 is approximately pi/180. Example: 1 degree
                                        ' becomes 0.0174533 rad; with G = 80000, I = 1000 and L =
                                        ' 500, Ttr = 0.0174533 * 80000 * 1000 / 500 = 2792.528.
                                        Alpha = Alpha * 0.0174533 'Converting to Radians
                                        Ttr = Alpha * G * I / L
                                        ' The torque result is moved to the shared result position
                                        ' (32, 24) and the angle result is hidden, so only one
                                        ' computed value shows at a time.
                                        LbTtrc.Location = New System.Drawing.Point(32, 24)
                                        TxtTtrc.Location = New System.Drawing.Point(75, 24)
                                        LbTtrc.Visible = True
                                        TxtTtrc.Visible = True
                                        LbAlphac.Visible = False
                                        TxtAlphac.Visible = False
                                        TxtTtrc.Text = Ttr
                                    End If
                                    ' This branch is reached only when the entered angle is
                                    ' exactly 0. The torque box must then hold a number, and the
                                    ' twist angle is solved for and shown in degrees.
                                    If Alpha = 0 Then
                                        If Not IsNumeric(TxtTtr.Text) Then
                                            MessageBox.Show("T value is not a number", "0")
                                            TxtTtr.Text = ""
                                            TxtTtr.Focus()
                                        Else
                                            Ttr = TxtTtr.Text
                                            ' The product is evaluated as (Ttr * L / (I * G)) and
                                            ' then scaled by 180/pi. Example: Ttr = 2792.528, L =
                                            ' 500, I = 1000 and G = 80000 give 0.0174533 rad *
                                            ' 57.295778, which is about 1.0 degree, reversing the
                                            ' worked example above.
                                            Alpha = Ttr * L / (I * G) * 57.295778 '(180/PI)
                                            LbAlphac.Visible = True
                                            TxtAlphac.Visible = True
                                            LbTtrc.Visible = False
                                            TxtTtrc.Visible = False
                                            LbAlphac.Location = New System.Drawing.Point(32, 24)
                                            TxtAlphac.Location = New System.Drawing.Point(88, 24)
                                            TxtAlphac.Text = Alpha
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If


            ' Code 32 follows the same validation order and the same torque-or-angle logic as code
            ' 31, but without the D input.
            Case 32
                If Not IsNumeric(TxtLtr.Text) Then
                    MessageBox.Show("L value is not a number", "0")
                    TxtLtr.Text = ""
                    TxtLtr.Focus()
                Else
                    L = TxtLtr.Text
                    If Not IsNumeric(TxtAlpha.Text) Then
                        MessageBox.Show("Alpha value is not a number", "0")
                        TxtAlpha.Text = ""
                        TxtAlpha.Focus()
                    Else
                        Alpha = TxtAlpha.Text
                        If Not IsNumeric(TxtItr.Text) Then
                            MessageBox.Show("I value is not a number", "0")
                            TxtItr.Text = ""
                            TxtItr.Focus()
                        Else
                            I = TxtItr.Text
                            If Not IsNumeric(TxtGtr.Text) Then
                                MessageBox.Show("G value is not a number", "0")
                                TxtGtr.Text = ""
                                TxtGtr.Focus()
                            Else
                                G = TxtGtr.Text

                                If Alpha <> 0 Then
                                    MessageBox.Show("When Twist Angle Alpha Specify Torque will be Calculated", "0")
                                    TxtTtr.Text = 0
                                    Alpha = Alpha * 0.0174533 'Converting to Radians
                                    Ttr = Alpha * G * I / L
                                    LbTtrc.Location = New System.Drawing.Point(32, 24)
                                    TxtTtrc.Location = New System.Drawing.Point(75, 24)
                                    LbTtrc.Visible = True
                                    TxtTtrc.Visible = True
                                    LbAlphac.Visible = False
                                    TxtAlphac.Visible = False
                                    TxtTtrc.Text = Ttr
                                End If
                                If Alpha = 0 Then
                                    If Not IsNumeric(TxtTtr.Text) Then
                                        MessageBox.Show("T value is not a number", "0")
                                        TxtTtr.Text = ""
                                        TxtTtr.Focus()
                                    Else
                                        Ttr = TxtTtr.Text
                                        Alpha = Ttr * L / (I * G) * 57.295778 '(180/PI)
                                        LbAlphac.Visible = True
                                        TxtAlphac.Visible = True
                                        LbTtrc.Visible = False
                                        TxtTtrc.Visible = False
                                        LbAlphac.Location = New System.Drawing.Point(32, 24)
                                        TxtAlphac.Location = New System.Drawing.Point(88, 24)
                                        TxtAlphac.Text = Alpha
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If


            ' Code 33 computes the shear stress in a thin-walled closed section as T / (2 * A *
            ' t), with inputs checked in the order A, t, T.
            Case 33
                If Not IsNumeric(TxtAtr.Text) Then
                    MessageBox.Show("A value is not a number", "0")
                    TxtAtr.Text = ""
                    TxtAtr.Focus()
                Else
                    Atr = TxtAtr.Text
                    If Not IsNumeric(TxtLtr.Text) Then
                        MessageBox.Show("t value is not a number", "0")
                        TxtLtr.Text = ""
                        TxtLtr.Focus()
                    Else
                        ' For this case the value in TxtLtr is the wall thickness t, not a length,
                        ' which matches the label shown by RadioButton2_CheckedChanged.
                        t = TxtLtr.Text
                        If Not IsNumeric(TxtTtr.Text) Then
                            MessageBox.Show("T value is not a number", "0")
                            TxtTtr.Text = ""
                            TxtTtr.Focus()
                        Else
                            Ttr = TxtTtr.Text

                            ' Example: T = 1000, A = 50 and t = 2 give Tstr = 1000 / (2 * 50 * 2)
                            ' = 5.
                            Tstr = Ttr / (2 * Atr * t)

                            LbStress.Location = New System.Drawing.Point(32, 24)
                            TxtStress.Location = New System.Drawing.Point(80, 24)
                            LbStress.Visible = True
                            TxtStress.Visible = True
                            TxtStress.Text = Tstr
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Computes the press-fit contact pressure and the transmissible force, without depending on
    ''' Number. Ten inputs are validated in order, and the first non-numeric one is cleared, focused
    ''' and stops the calculation.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Not IsNumeric(TxtDone.Text) Then
            MessageBox.Show("Done value is not a number", "0")
            TxtDone.Text = ""
            TxtDone.Focus()
        Else
            Done = TxtDone.Text
            If Not IsNumeric(TxtDtwo.Text) Then
                MessageBox.Show("Dtwo value is not a number", "0")
                TxtDtwo.Text = ""
                TxtDtwo.Focus()
            Else
                Dtwo = TxtDtwo.Text
                If Not IsNumeric(TxtDthree.Text) Then
                    MessageBox.Show("Dthree value is not a number", "0")
                    TxtDthree.Text = ""
                    TxtDthree.Focus()
                Else
                    Dthree = TxtDthree.Text
                    If Not IsNumeric(TxtEouter.Text) Then
                        MessageBox.Show("Eouter value is not a number", "0")
                        TxtEouter.Text = ""
                        TxtEouter.Focus()
                    Else
                        Eouter = TxtEouter.Text
                        If Not IsNumeric(TxtEinner.Text) Then
                            MessageBox.Show("Einner value is not a number", "0")
                            TxtEinner.Text = ""
                            TxtEinner.Focus()
                        Else
                            Einner = TxtEinner.Text
                            If Not IsNumeric(TxtMuouter.Text) Then
                                MessageBox.Show("Muouter value is not a number", "0")
                                TxtMuouter.Text = ""
                                TxtMuouter.Focus()
                            Else
                                Muouter = TxtMuouter.Text
                                If Not IsNumeric(TxtDelta.Text) Then
                                    MessageBox.Show("Delta value is not a number", "0")
                                    TxtDelta.Text = ""
                                    TxtDelta.Focus()
                                Else
                                    Delta = TxtDelta.Text
                                    If Not IsNumeric(TxtMuinner.Text) Then
                                        MessageBox.Show("Muinner value is not a number", "0")
                                        TxtMuinner.Text = ""
                                        TxtMuinner.Focus()
                                    Else
                                        Muinner = TxtMuinner.Text
                                        If Not IsNumeric(TxtLpress.Text) Then
                                            MessageBox.Show("Lpress value is not a number", "0")
                                            TxtLpress.Text = ""
                                            TxtLpress.Focus()
                                        Else
                                            Lpress = TxtLpress.Text
                                            If Not IsNumeric(Txtf.Text) Then
                                                MessageBox.Show("f value is not a number", "0")
                                                Txtf.Text = ""
                                                Txtf.Focus()
                                            Else
                                                f = Txtf.Text

                                                ' One and Two are the thick-cylinder diameter terms
                                                ' for the inner member (Done to Dtwo) and the outer
                                                ' member (Dtwo to Dthree). Each term is divided by
                                                ' that member's modulus.
                                                One = ((Dtwo ^ 2 + Done ^ 2) / (Einner * (Dtwo ^ 2 - Done ^ 2)))
                                                Two = ((Dthree ^ 2 + Dtwo ^ 2) / (Eouter * (Dthree ^ 2 - Dtwo ^ 2)))
                                                ' The interference Delta is divided by Dtwo times
                                                ' the combined compliance, with the inner Poisson
                                                ' term subtracted and the outer one added. Example:
                                                ' Done = 0, Dtwo = 50, Dthree = 100, both E =
                                                ' 200000, both Mu = 0.3 and Delta = 0.05 give One =
                                                ' 5e-6 and Two = 8.333e-6, while the Poisson terms
                                                ' cancel; Cp = 0.05 / (50 * 13.333e-6), which is 75.
                                                Cp = Delta / (Dtwo * (One + Two - Muinner / Einner + Muouter / Eouter))
                                                ' Contact pressure times the cylindrical contact
                                                ' area pi * Dtwo * Lpress gives the normal force,
                                                ' and multiplying by the friction coefficient f
                                                ' gives the press force. Continuing the example with
                                                ' Lpress = 40 and f = 0.15, Pf = pi * 75 * 50 * 40 *
                                                ' 0.15, which is about 70685.8.
                                                Pf = Math.PI * Cp * Dtwo * Lpress * f

                                                ' Both results are converted to text implicitly when
                                                ' assigned to the output boxes.
                                                TxtCp.Text = Cp
                                                TxtPf.Text = Pf
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

End Class
