' Shows a list of ten cross-section shapes; picking one displays its picture and only the
' dimension inputs that shape needs. The labels sit in a column at x=160 and the input boxes at
' x=200. Clear hides and empties every picture, label and input and zeroes several numeric fields.
' It runs on load and at the start of each list selection, so every shape starts from a blank
' form. The list handler stores the chosen shape as Number, from 1 to 10. Bucklechk reads three
' text boxes in order into L, Ec and I, and stops at the first one that is not numeric.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Follows the standard form pattern: the components container is released only when disposing
    ''' is True, meaning Dispose was called explicitly rather than from the finalizer. The base
    ''' form's Dispose is then always called.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Each index from 0 to 9 selects PctCase(index+1) and sets Number = index+1; for example,
    ''' index 4 shows PctCase5 and sets Number to 5. Any other index, such as -1 when the selection
    ''' is cleared, matches no branch. In that case the form and Number are left exactly as they
    ''' were.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex = 0 Then
            ' Clear must run first in every branch. Otherwise the pictures and inputs of the
            ' previously chosen shape would stay visible, and their old text would stay in the
            ' boxes.
            Clear()
            ' This case sets no Location. Lbh and Txth therefore appear at their designer
            ' positions the first time. After any other shape has been chosen, they appear at
            ' (160,24), because every other branch that shows them moves them there.
            Txth.Visible = True
            PctCase1.Visible = True
            Lbh.Visible = True
            Number = 1
        End If
        If ListBox1.SelectedIndex = 1 Then
            Clear()
            PctCase2.Visible = True
            Txth.Visible = True
            Lbh.Visible = True
            Lbt.Visible = True
            Txtt.Visible = True
            ' Rows run at y = 24, 50, 75, 100 and 125, and each label sits 40 px left of its box.
            ' The branches reuse the same controls, so each one repositions the controls it shows.
            Lbh.Location = New Point(160, 24)
            Txth.Location = New Point(200, 24)
            Lbt.Location = New Point(160, 50)
            Txtt.Location = New Point(200, 50)
            Number = 2
        End If
        If ListBox1.SelectedIndex = 2 Then
            Clear()
            PctCase3.Visible = True
            Lbh.Visible = True
            Txth.Visible = True
            Lba.Visible = True
            Txta.Visible = True
            ' The a input is the second row here and in cases 5 to 8, but it moves to the third
            ' row (y=75) in case 4.
            Lba.Location = New Point(160, 50)
            Txta.Location = New Point(200, 50)
            Lbh.Location = New Point(160, 24)
            Txth.Location = New Point(200, 24)
            Number = 3
        End If
        If ListBox1.SelectedIndex = 3 Then
            Clear()
            PctCase4.Visible = True
            Txth.Visible = True
            Lbh.Visible = True
            Lbt.Visible = True
            Txtt.Visible = True
            Lba.Visible = True
            Txta.Visible = True
            Lba.Location = New Point(160, 75)
            Txta.Location = New Point(200, 75)
            Lbh.Location = New Point(160, 24)
            Txth.Location = New Point(200, 24)
            Lbt.Location = New Point(160, 50)
            Txtt.Location = New Point(200, 50)
            Number = 4
        End If
        If ListBox1.SelectedIndex = 4 Then
            Clear()
            PctCase5.Visible = True
            Txth.Visible = True
            Lbh.Visible = True
            Lbd.Visible = True
            Txtd.Visible = True
            Lba.Visible = True
            Txta.Visible = True
            ' In this shape d is the third row (y=75). Cases 9 and 10 move the same controls to
            ' the first row.
            Lba.Location = New Point(160, 50)
            Txta.Location = New Point(200, 50)
            Lbd.Location = New Point(160, 75)
            Txtd.Location = New Point(200, 75)
            Lbh.Location = New Point(160, 24)
            Txth.Location = New Point(200, 24)
            Number = 5
        End If
        If ListBox1.SelectedIndex = 5 Then
            Clear()
            PctCase6.Visible = True
            Txth.Visible = True
            Lbh.Visible = True
            LbHc.Visible = True
            TxtHc.Visible = True
            Lba.Visible = True
            Txta.Visible = True
            Lbt.Visible = True
            Txtt.Visible = True
            ' In case 6, t drops to the third row and the Hc input takes the fourth row at y=100.
            Lba.Location = New Point(160, 50)
            Txta.Location = New Point(200, 50)
            Lbt.Location = New Point(160, 75)
            Txtt.Location = New Point(200, 75)
            Lbh.Location = New Point(160, 24)
            Txth.Location = New Point(200, 24)
            LbHc.Location = New Point(160, 100)
            TxtHc.Location = New Point(200, 100)
            Number = 6
        End If
        If ListBox1.SelectedIndex = 6 Then
            Clear()
            PctCase7.Visible = True
            Txth.Visible = True
            Lbh.Visible = True
            Txtb.Visible = True
            Lbb.Visible = True
            Txta.Visible = True
            Lba.Visible = True
            Lba.Location = New Point(160, 50)
            Txta.Location = New Point(200, 50)
            Lbh.Location = New Point(160, 24)
            Txth.Location = New Point(200, 24)
            Lbb.Location = New Point(160, 75)
            Txtb.Location = New Point(200, 75)
            Number = 7
        End If
        If ListBox1.SelectedIndex = 7 Then
            Clear()
            PctCase8.Visible = True
            Txth.Visible = True
            Lbh.Visible = True
            Txtb.Visible = True
            Lbb.Visible = True
            Txta.Visible = True
            Lba.Visible = True
            Txtt.Visible = True
            Lbt.Visible = True
            Txtc.Visible = True
            Lbc.Visible = True
            Lba.Location = New Point(160, 50)
            Txta.Location = New Point(200, 50)
            Lbh.Location = New Point(160, 24)
            Txth.Location = New Point(200, 24)
            Lbb.Location = New Point(160, 75)
            Txtb.Location = New Point(200, 75)
            ' In case 8, t is pushed down to the fifth row (y=125), below c at y=100. This is the
            ' only shape that uses five inputs.
            Lbt.Location = New Point(160, 125)
            Txtt.Location = New Point(200, 125)
            Lbc.Location = New Point(160, 100)
            Txtc.Location = New Point(200, 100)
            Number = 8
        End If
        If ListBox1.SelectedIndex = 8 Then
            Clear()
            ' Cases 9 and 10 do not use h, so d takes the top row at y=24. Case 10 adds Dc beneath
            ' it at y=50.
            Txtd.Visible = True
            PctCase9.Visible = True
            Lbd.Visible = True
            Lbd.Location = New Point(160, 24)
            Txtd.Location = New Point(200, 24)
            Number = 9
        End If
        If ListBox1.SelectedIndex = 9 Then
            Clear()
            PctCase10.Visible = True
            Txtd.Visible = True
            Lbd.Visible = True
            TxtDc.Visible = True
            LbDc.Visible = True
            Lbd.Location = New Point(160, 24)
            Txtd.Location = New Point(200, 24)
            LbDc.Location = New Point(160, 50)
            TxtDc.Location = New Point(200, 50)
            Number = 10
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hides every optional picture and input at startup, so nothing appears until a shape is
        ' chosen from the list.
        Clear()
    End Sub


    ''' <summary>
    ''' Number is not reset here, so it keeps the last chosen shape until the list assigns a new
    ''' one. Some boxes, such as TxtIx, TxtbL and TxtDispl, only have their text emptied and are
    ''' never hidden by this method.
    ''' </summary>
    Sub Clear()
        PctCase1.Visible = False
        PctCase2.Visible = False
        PctCase3.Visible = False
        PctCase4.Visible = False
        PctCase5.Visible = False
        PctCase6.Visible = False
        PctCase7.Visible = False
        PctCase8.Visible = False
        PctCase9.Visible = False
        PctCase10.Visible = False
        ' The PcTr pictures are hidden together with varPcr being zeroed. Clearing therefore also
        ' discards that picture state and value.
        PcTr1.Visible = False
        PcTr2.Visible = False
        PcTr3.Visible = False
        varPcr = 0
        Txth.Visible = False
        Lbh.Visible = False
        Lbt.Visible = False
        Txtt.Visible = False
        Txta.Visible = False
        Lba.Visible = False
        Lbd.Visible = False
        Txtd.Visible = False
        TxtHc.Visible = False
        LbHc.Visible = False
        Lbb.Visible = False
        Txtb.Visible = False
        Lbc.Visible = False
        Txtc.Visible = False
        LbDc.Visible = False
        TxtDc.Visible = False
        ' These label and box pairs are never shown by the list handler. Clear still hides them,
        ' so whatever else made them visible is undone on every shape change.
        LbP.Visible = False
        TxtP.Visible = False
        Lbba.Visible = False
        Txtba.Visible = False
        LbL.Visible = False
        TxtL.Visible = False
        Lbbx.Visible = False
        Txtbx.Visible = False
        Lbq.Visible = False
        Txtq.Visible = False
        LbM.Visible = False
        TxtM.Visible = False
        LbE.Visible = False
        TxtE.Visible = False
        LbI.Visible = False
        TxtI.Visible = False
        LbDtr.Visible = False
        TxtDtr.Visible = False
        LbLtr.Visible = False
        TxtLtr.Visible = False
        LbAlpha.Visible = False
        TxtAlpha.Visible = False
        LbItr.Visible = False
        TxtItr.Visible = False
        LbGtr.Visible = False
        TxtGtr.Visible = False
        LbTtr.Visible = False
        TxtTtr.Visible = False
        LbTtrc.Visible = False
        TxtTtrc.Visible = False
        LbAlphac.Visible = False
        TxtAlphac.Visible = False
        LbAtr.Visible = False
        TxtAtr.Visible = False
        LbStress.Visible = False
        Lbtstr.Visible = False
        TxtStress.Visible = False
        Pccase1.Visible = False
        Pccase2.Visible = False
        Pccase3.Visible = False
        Pccase4.Visible = False
        Pccase5.Visible = False
        Pccase6.Visible = False
        Pccase7.Visible = False
        Pccase8.Visible = False
        Pccase9.Visible = False
        Pcbcase1.Visible = False
        Pcbcase2.Visible = False
        Pcbcase3.Visible = False
        Pcbcase4.Visible = False
        Pcbcase5.Visible = False
        Pcbcase6.Visible = False
        Lbby.Visible = False
        Txtby.Visible = False
        ' After this point the method empties the text of the input and result boxes, so no stale
        ' value carries over to the next shape.
        TxtIx.Text = ""
        TxtIy.Text = ""
        Txth.Text = ""
        Txtt.Text = ""
        Txta.Text = ""
        Txtd.Text = ""
        TxtHc.Text = ""
        Txtb.Text = ""
        Txtc.Text = ""
        TxtDc.Text = ""
        TxtP.Text = ""
        Txtba.Text = ""
        TxtL.Text = ""
        Txtbx.Text = ""
        Txtq.Text = ""
        TxtM.Text = ""
        TxtE.Text = ""
        TxtI.Text = ""
        TxtbL.Text = ""
        Txtby.Text = ""
        TxtbE.Text = ""
        TxtbI.Text = ""
        TxtDispl.Text = ""
        TxtXdispl.Text = ""
        TxtPcr.Text = ""
        TxtAtr.Text = ""
        TxtStress.Text = ""
        TxtTtr.Text = ""
        TxtLtr.Text = ""
        TxtAtr.Text = ""
        TxtAlphac.Text = ""
        TxtTtrc.Text = ""
        TxtGtr.Text = ""
        TxtItr.Text = ""
        TxtAlpha.Text = ""
        TxtDtr.Text = ""
        TxtDone.Text = ""
        TxtDtwo.Text = ""
        TxtDthree.Text = ""
        TxtEouter.Text = ""
        TxtEinner.Text = ""
        TxtMuinner.Text = ""
        TxtMuouter.Text = ""
        TxtDelta.Text = ""
        TxtLpress.Text = ""
        Txtf.Text = ""
        TxtCp.Text = ""
        TxtPf.Text = ""
        ' The numeric fields are zeroed along with their boxes. A later calculation therefore sees
        ' 0 rather than a result left from the previous selection.
        Ath = 0
        Sigma = 0
        Tin = 0
        Tfn = 0
        varStrth = 0
        varFth = 0
        TxtAth.Text = ""
        TxtSigma.Text = ""
        TxtTi.Text = ""
        TxtTf.Text = ""
        TxtEth.Text = ""
        TxtLth.Text = ""
        TxtStrth.Text = ""
        TxtFth.Text = ""
    End Sub

    Sub Bucklechk()
        'variable check value entrys
        If IsNumeric(TxtbL.Text) = False Then
            ' On failure, the message is shown and the offending box is emptied and focused so the
            ' user can retype it. The second argument, "0", is the message box caption.
            MessageBox.Show("L value is not a number", "0")
            TxtbL.Text = ""
            TxtbL.Focus()
            Exit Sub
        End If
        ' Only reached after IsNumeric passes for this box, so the conversion gets text that
        ' reads as a number.
        L = TxtbL.Text
        If IsNumeric(TxtbE.Text) = False Then
            MessageBox.Show("E value is not a number", "0")
            TxtbE.Text = ""
            TxtbE.Focus()
            Exit Sub
        End If
        ' This line is only reached after both L and E have passed IsNumeric.
        Ec = TxtbE.Text
        If IsNumeric(TxtbI.Text) = False Then
            MessageBox.Show("I value is not a number", "0")
            TxtbI.Text = ""
            TxtbI.Focus()
            Exit Sub
        End If
        I = TxtbI.Text
    End Sub


End Class
