Partial Class FrmInput

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TxtSF = New System.Windows.Forms.TextBox
        Me.LbSF = New System.Windows.Forms.Label
        Me.TxtIR = New System.Windows.Forms.TextBox
        Me.LbIR = New System.Windows.Forms.Label
        Me.TxtBoreD = New System.Windows.Forms.TextBox
        Me.LbBoreD = New System.Windows.Forms.Label
        Me.TxtDistStF = New System.Windows.Forms.TextBox
        Me.LbDistStF = New System.Windows.Forms.Label
        Me.TxtTotalSW = New System.Windows.Forms.TextBox
        Me.LbTotalSW = New System.Windows.Forms.Label
        Me.TxtMaxHP = New System.Windows.Forms.TextBox
        Me.LbMaxHP = New System.Windows.Forms.Label
        Me.TxtDsveloc = New System.Windows.Forms.TextBox
        Me.LbDsveloc = New System.Windows.Forms.Label
        Me.TxtLockForce = New System.Windows.Forms.TextBox
        Me.LbLF = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TxtPofP = New System.Windows.Forms.TextBox
        Me.LbPofP = New System.Windows.Forms.Label
        Me.TxtBL = New System.Windows.Forms.TextBox
        Me.LbBL = New System.Windows.Forms.Label
        Me.TxtTPS = New System.Windows.Forms.TextBox
        Me.LbTPS = New System.Windows.Forms.Label
        Me.TxtMMP = New System.Windows.Forms.TextBox
        Me.LbMMP = New System.Windows.Forms.Label
        Me.TxtMOPPR = New System.Windows.Forms.TextBox
        Me.LbMOPPR = New System.Windows.Forms.Label
        Me.TxtPD = New System.Windows.Forms.TextBox
        Me.LbPD = New System.Windows.Forms.Label
        Me.TxtPofMax = New System.Windows.Forms.TextBox
        Me.LbPofMax = New System.Windows.Forms.Label
        Me.TxtCoD = New System.Windows.Forms.TextBox
        Me.LbCoD = New System.Windows.Forms.Label
        Me.TxtProjA = New System.Windows.Forms.TextBox
        Me.LbProjA = New System.Windows.Forms.Label
        Me.TxtDofM = New System.Windows.Forms.TextBox
        Me.LbDofM = New System.Windows.Forms.Label
        Me.TxtWrandB = New System.Windows.Forms.TextBox
        Me.LbWrandB = New System.Windows.Forms.Label
        Me.TxtWPandO = New System.Windows.Forms.TextBox
        Me.LbWPandO = New System.Windows.Forms.Label
        Me.TxtGA = New System.Windows.Forms.TextBox
        Me.LbGA = New System.Windows.Forms.Label
        Me.Gunits = New System.Windows.Forms.GroupBox
        Me.RbSI = New System.Windows.Forms.RadioButton
        Me.RbEn = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Gunits.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtSF, Me.LbSF, Me.TxtIR, Me.LbIR, Me.TxtBoreD, Me.LbBoreD, Me.TxtDistStF, Me.LbDistStF, Me.TxtTotalSW, Me.LbTotalSW, Me.TxtMaxHP, Me.LbMaxHP, Me.TxtDsveloc, Me.LbDsveloc, Me.TxtLockForce, Me.LbLF})
        Me.GroupBox1.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(270, 230)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Machine Data"
        '
        'TxtSF
        '
        Me.TxtSF.Location = New System.Drawing.Point(210, 199)
        Me.TxtSF.Name = "TxtSF"
        Me.TxtSF.Size = New System.Drawing.Size(50, 20)
        Me.TxtSF.TabIndex = 15
        Me.TxtSF.Text = ""
        '
        'LbSF
        '
        Me.LbSF.Location = New System.Drawing.Point(8, 199)
        Me.LbSF.Name = "LbSF"
        Me.LbSF.Size = New System.Drawing.Size(190, 25)
        Me.LbSF.TabIndex = 14
        '
        'TxtIR
        '
        Me.TxtIR.Location = New System.Drawing.Point(210, 174)
        Me.TxtIR.Name = "TxtIR"
        Me.TxtIR.Size = New System.Drawing.Size(50, 20)
        Me.TxtIR.TabIndex = 13
        Me.TxtIR.Text = ""
        '
        'LbIR
        '
        Me.LbIR.Location = New System.Drawing.Point(8, 174)
        Me.LbIR.Name = "LbIR"
        Me.LbIR.Size = New System.Drawing.Size(190, 23)
        Me.LbIR.TabIndex = 12
        '
        'TxtBoreD
        '
        Me.TxtBoreD.Location = New System.Drawing.Point(210, 149)
        Me.TxtBoreD.Name = "TxtBoreD"
        Me.TxtBoreD.Size = New System.Drawing.Size(50, 20)
        Me.TxtBoreD.TabIndex = 11
        Me.TxtBoreD.Text = ""
        '
        'LbBoreD
        '
        Me.LbBoreD.Location = New System.Drawing.Point(8, 149)
        Me.LbBoreD.Name = "LbBoreD"
        Me.LbBoreD.Size = New System.Drawing.Size(190, 23)
        Me.LbBoreD.TabIndex = 10
        '
        'TxtDistStF
        '
        Me.TxtDistStF.Location = New System.Drawing.Point(210, 124)
        Me.TxtDistStF.Name = "TxtDistStF"
        Me.TxtDistStF.Size = New System.Drawing.Size(50, 20)
        Me.TxtDistStF.TabIndex = 9
        Me.TxtDistStF.Text = ""
        '
        'LbDistStF
        '
        Me.LbDistStF.Location = New System.Drawing.Point(8, 124)
        Me.LbDistStF.Name = "LbDistStF"
        Me.LbDistStF.Size = New System.Drawing.Size(190, 24)
        Me.LbDistStF.TabIndex = 8
        '
        'TxtTotalSW
        '
        Me.TxtTotalSW.Location = New System.Drawing.Point(210, 99)
        Me.TxtTotalSW.Name = "TxtTotalSW"
        Me.TxtTotalSW.Size = New System.Drawing.Size(50, 20)
        Me.TxtTotalSW.TabIndex = 7
        Me.TxtTotalSW.Text = ""
        '
        'LbTotalSW
        '
        Me.LbTotalSW.Location = New System.Drawing.Point(8, 99)
        Me.LbTotalSW.Name = "LbTotalSW"
        Me.LbTotalSW.Size = New System.Drawing.Size(190, 23)
        Me.LbTotalSW.TabIndex = 6
        '
        'TxtMaxHP
        '
        Me.TxtMaxHP.Location = New System.Drawing.Point(210, 74)
        Me.TxtMaxHP.Name = "TxtMaxHP"
        Me.TxtMaxHP.Size = New System.Drawing.Size(50, 20)
        Me.TxtMaxHP.TabIndex = 5
        Me.TxtMaxHP.Text = ""
        '
        'LbMaxHP
        '
        Me.LbMaxHP.Location = New System.Drawing.Point(8, 74)
        Me.LbMaxHP.Name = "LbMaxHP"
        Me.LbMaxHP.Size = New System.Drawing.Size(190, 23)
        Me.LbMaxHP.TabIndex = 4
        '
        'TxtDsveloc
        '
        Me.TxtDsveloc.Location = New System.Drawing.Point(210, 49)
        Me.TxtDsveloc.Name = "TxtDsveloc"
        Me.TxtDsveloc.Size = New System.Drawing.Size(50, 20)
        Me.TxtDsveloc.TabIndex = 3
        Me.TxtDsveloc.Text = ""
        '
        'LbDsveloc
        '
        Me.LbDsveloc.Location = New System.Drawing.Point(8, 49)
        Me.LbDsveloc.Name = "LbDsveloc"
        Me.LbDsveloc.Size = New System.Drawing.Size(190, 16)
        Me.LbDsveloc.TabIndex = 2
        '
        'TxtLockForce
        '
        Me.TxtLockForce.Location = New System.Drawing.Point(210, 24)
        Me.TxtLockForce.Name = "TxtLockForce"
        Me.TxtLockForce.Size = New System.Drawing.Size(50, 20)
        Me.TxtLockForce.TabIndex = 1
        Me.TxtLockForce.Text = ""
        '
        'LbLF
        '
        Me.LbLF.Location = New System.Drawing.Point(8, 24)
        Me.LbLF.Name = "LbLF"
        Me.LbLF.Size = New System.Drawing.Size(190, 16)
        Me.LbLF.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtPofP, Me.LbPofP, Me.TxtBL, Me.LbBL, Me.TxtTPS, Me.LbTPS, Me.TxtMMP, Me.LbMMP, Me.TxtMOPPR, Me.LbMOPPR, Me.TxtPD, Me.LbPD, Me.TxtPofMax, Me.LbPofMax, Me.TxtCoD, Me.LbCoD, Me.TxtProjA, Me.LbProjA, Me.TxtDofM, Me.LbDofM, Me.TxtWrandB, Me.LbWrandB, Me.TxtWPandO, Me.LbWPandO, Me.TxtGA, Me.LbGA})
        Me.GroupBox2.Location = New System.Drawing.Point(310, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(272, 368)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Input Parameters"
        '
        'TxtPofP
        '
        Me.TxtPofP.Location = New System.Drawing.Point(210, 325)
        Me.TxtPofP.Name = "TxtPofP"
        Me.TxtPofP.Size = New System.Drawing.Size(50, 20)
        Me.TxtPofP.TabIndex = 25
        Me.TxtPofP.Text = ""
        '
        'LbPofP
        '
        Me.LbPofP.Location = New System.Drawing.Point(8, 325)
        Me.LbPofP.Name = "LbPofP"
        Me.LbPofP.Size = New System.Drawing.Size(190, 23)
        Me.LbPofP.TabIndex = 24
        '
        'TxtBL
        '
        Me.TxtBL.Location = New System.Drawing.Point(210, 299)
        Me.TxtBL.Name = "TxtBL"
        Me.TxtBL.Size = New System.Drawing.Size(50, 20)
        Me.TxtBL.TabIndex = 23
        Me.TxtBL.Text = ""
        '
        'LbBL
        '
        Me.LbBL.Location = New System.Drawing.Point(8, 300)
        Me.LbBL.Name = "LbBL"
        Me.LbBL.Size = New System.Drawing.Size(190, 23)
        Me.LbBL.TabIndex = 22
        '
        'TxtTPS
        '
        Me.TxtTPS.Location = New System.Drawing.Point(210, 274)
        Me.TxtTPS.Name = "TxtTPS"
        Me.TxtTPS.Size = New System.Drawing.Size(50, 20)
        Me.TxtTPS.TabIndex = 21
        Me.TxtTPS.Text = ""
        '
        'LbTPS
        '
        Me.LbTPS.Location = New System.Drawing.Point(8, 274)
        Me.LbTPS.Name = "LbTPS"
        Me.LbTPS.Size = New System.Drawing.Size(190, 23)
        Me.LbTPS.TabIndex = 20
        '
        'TxtMMP
        '
        Me.TxtMMP.Location = New System.Drawing.Point(210, 249)
        Me.TxtMMP.Name = "TxtMMP"
        Me.TxtMMP.Size = New System.Drawing.Size(50, 20)
        Me.TxtMMP.TabIndex = 19
        Me.TxtMMP.Text = ""
        '
        'LbMMP
        '
        Me.LbMMP.Location = New System.Drawing.Point(8, 250)
        Me.LbMMP.Name = "LbMMP"
        Me.LbMMP.Size = New System.Drawing.Size(190, 23)
        Me.LbMMP.TabIndex = 18
        '
        'TxtMOPPR
        '
        Me.TxtMOPPR.Location = New System.Drawing.Point(210, 224)
        Me.TxtMOPPR.Name = "TxtMOPPR"
        Me.TxtMOPPR.Size = New System.Drawing.Size(50, 20)
        Me.TxtMOPPR.TabIndex = 17
        Me.TxtMOPPR.Text = ""
        '
        'LbMOPPR
        '
        Me.LbMOPPR.Location = New System.Drawing.Point(8, 224)
        Me.LbMOPPR.Name = "LbMOPPR"
        Me.LbMOPPR.Size = New System.Drawing.Size(190, 23)
        Me.LbMOPPR.TabIndex = 16
        '
        'TxtPD
        '
        Me.TxtPD.Location = New System.Drawing.Point(210, 199)
        Me.TxtPD.Name = "TxtPD"
        Me.TxtPD.Size = New System.Drawing.Size(50, 20)
        Me.TxtPD.TabIndex = 15
        Me.TxtPD.Text = ""
        '
        'LbPD
        '
        Me.LbPD.Location = New System.Drawing.Point(8, 200)
        Me.LbPD.Name = "LbPD"
        Me.LbPD.Size = New System.Drawing.Size(190, 23)
        Me.LbPD.TabIndex = 14
        '
        'TxtPofMax
        '
        Me.TxtPofMax.Location = New System.Drawing.Point(210, 174)
        Me.TxtPofMax.Name = "TxtPofMax"
        Me.TxtPofMax.Size = New System.Drawing.Size(50, 20)
        Me.TxtPofMax.TabIndex = 13
        Me.TxtPofMax.Text = ""
        '
        'LbPofMax
        '
        Me.LbPofMax.Location = New System.Drawing.Point(8, 174)
        Me.LbPofMax.Name = "LbPofMax"
        Me.LbPofMax.Size = New System.Drawing.Size(195, 23)
        Me.LbPofMax.TabIndex = 12
        '
        'TxtCoD
        '
        Me.TxtCoD.Location = New System.Drawing.Point(210, 149)
        Me.TxtCoD.Name = "TxtCoD"
        Me.TxtCoD.Size = New System.Drawing.Size(50, 20)
        Me.TxtCoD.TabIndex = 11
        Me.TxtCoD.Text = ""
        '
        'LbCoD
        '
        Me.LbCoD.Location = New System.Drawing.Point(8, 149)
        Me.LbCoD.Name = "LbCoD"
        Me.LbCoD.Size = New System.Drawing.Size(190, 23)
        Me.LbCoD.TabIndex = 10
        '
        'TxtProjA
        '
        Me.TxtProjA.Location = New System.Drawing.Point(210, 124)
        Me.TxtProjA.Name = "TxtProjA"
        Me.TxtProjA.Size = New System.Drawing.Size(50, 20)
        Me.TxtProjA.TabIndex = 9
        Me.TxtProjA.Text = ""
        '
        'LbProjA
        '
        Me.LbProjA.Location = New System.Drawing.Point(8, 124)
        Me.LbProjA.Name = "LbProjA"
        Me.LbProjA.Size = New System.Drawing.Size(190, 20)
        Me.LbProjA.TabIndex = 8
        '
        'TxtDofM
        '
        Me.TxtDofM.Location = New System.Drawing.Point(210, 99)
        Me.TxtDofM.Name = "TxtDofM"
        Me.TxtDofM.Size = New System.Drawing.Size(50, 20)
        Me.TxtDofM.TabIndex = 7
        Me.TxtDofM.Text = ""
        '
        'LbDofM
        '
        Me.LbDofM.Location = New System.Drawing.Point(8, 99)
        Me.LbDofM.Name = "LbDofM"
        Me.LbDofM.Size = New System.Drawing.Size(190, 23)
        Me.LbDofM.TabIndex = 6
        '
        'TxtWrandB
        '
        Me.TxtWrandB.Location = New System.Drawing.Point(210, 74)
        Me.TxtWrandB.Name = "TxtWrandB"
        Me.TxtWrandB.Size = New System.Drawing.Size(50, 20)
        Me.TxtWrandB.TabIndex = 5
        Me.TxtWrandB.Text = ""
        '
        'LbWrandB
        '
        Me.LbWrandB.Location = New System.Drawing.Point(8, 74)
        Me.LbWrandB.Name = "LbWrandB"
        Me.LbWrandB.Size = New System.Drawing.Size(190, 23)
        Me.LbWrandB.TabIndex = 4
        '
        'TxtWPandO
        '
        Me.TxtWPandO.Location = New System.Drawing.Point(210, 49)
        Me.TxtWPandO.Name = "TxtWPandO"
        Me.TxtWPandO.Size = New System.Drawing.Size(50, 20)
        Me.TxtWPandO.TabIndex = 3
        Me.TxtWPandO.Text = ""
        '
        'LbWPandO
        '
        Me.LbWPandO.Location = New System.Drawing.Point(8, 49)
        Me.LbWPandO.Name = "LbWPandO"
        Me.LbWPandO.Size = New System.Drawing.Size(190, 23)
        Me.LbWPandO.TabIndex = 2
        '
        'TxtGA
        '
        Me.TxtGA.Location = New System.Drawing.Point(210, 24)
        Me.TxtGA.Name = "TxtGA"
        Me.TxtGA.Size = New System.Drawing.Size(50, 20)
        Me.TxtGA.TabIndex = 1
        Me.TxtGA.Text = ""
        '
        'LbGA
        '
        Me.LbGA.Location = New System.Drawing.Point(8, 24)
        Me.LbGA.Name = "LbGA"
        Me.LbGA.Size = New System.Drawing.Size(190, 23)
        Me.LbGA.TabIndex = 0
        '
        'Gunits
        '
        Me.Gunits.Controls.AddRange(New System.Windows.Forms.Control() {Me.RbSI, Me.RbEn})
        Me.Gunits.Location = New System.Drawing.Point(16, 260)
        Me.Gunits.Name = "Gunits"
        Me.Gunits.Size = New System.Drawing.Size(270, 68)
        Me.Gunits.TabIndex = 2
        Me.Gunits.TabStop = False
        Me.Gunits.Text = "Units"
        '
        'RbSI
        '
        Me.RbSI.Location = New System.Drawing.Point(8, 41)
        Me.RbSI.Name = "RbSI"
        Me.RbSI.Size = New System.Drawing.Size(100, 24)
        Me.RbSI.TabIndex = 4
        Me.RbSI.Text = "SI"
        '
        'RbEn
        '
        Me.RbEn.Location = New System.Drawing.Point(8, 16)
        Me.RbEn.Name = "RbEn"
        Me.RbEn.Size = New System.Drawing.Size(100, 24)
        Me.RbEn.TabIndex = 3
        Me.RbEn.Text = "English"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(24, 336)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Calculate"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(152, 336)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 24)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Exit"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(224, 336)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(56, 24)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Clear"
        '
        'FrmInput
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 397)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button3, Me.Button2, Me.Button1, Me.Gunits, Me.GroupBox2, Me.GroupBox1})
        Me.Name = "FrmInput"
        Me.Text = "Die Cast Process Parameters Calculations"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Gunits.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RbEn As System.Windows.Forms.RadioButton
    Friend WithEvents LbLF As System.Windows.Forms.Label
    Friend WithEvents LbDsveloc As System.Windows.Forms.Label
    Friend WithEvents LbMaxHP As System.Windows.Forms.Label
    Friend WithEvents LbTotalSW As System.Windows.Forms.Label
    Friend WithEvents Gunits As System.Windows.Forms.GroupBox
    Friend WithEvents LbDistStF As System.Windows.Forms.Label
    Friend WithEvents LbBoreD As System.Windows.Forms.Label
    Friend WithEvents LbIR As System.Windows.Forms.Label
    Friend WithEvents TxtMMP As System.Windows.Forms.TextBox
    Friend WithEvents LbSF As System.Windows.Forms.Label
    Friend WithEvents LbGA As System.Windows.Forms.Label
    Friend WithEvents LbWPandO As System.Windows.Forms.Label
    Friend WithEvents TxtMOPPR As System.Windows.Forms.TextBox
    Friend WithEvents LbWrandB As System.Windows.Forms.Label
    Friend WithEvents LbDofM As System.Windows.Forms.Label
    Friend WithEvents LbProjA As System.Windows.Forms.Label
    Friend WithEvents LbCoD As System.Windows.Forms.Label
    Friend WithEvents TxtPD As System.Windows.Forms.TextBox
    Friend WithEvents LbPofMax As System.Windows.Forms.Label
    Friend WithEvents LbPD As System.Windows.Forms.Label
    Friend WithEvents LbMOPPR As System.Windows.Forms.Label
    Friend WithEvents TxtPofMax As System.Windows.Forms.TextBox
    Friend WithEvents LbMMP As System.Windows.Forms.Label
    Friend WithEvents LbTPS As System.Windows.Forms.Label
    Friend WithEvents TxtTPS As System.Windows.Forms.TextBox
    Friend WithEvents TxtCoD As System.Windows.Forms.TextBox
    Friend WithEvents LbBL As System.Windows.Forms.Label
    Friend WithEvents TxtBL As System.Windows.Forms.TextBox
    Friend WithEvents LbPofP As System.Windows.Forms.Label
    Friend WithEvents TxtProjA As System.Windows.Forms.TextBox
    Friend WithEvents TxtPofP As System.Windows.Forms.TextBox
    Friend WithEvents RbSI As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TxtDofM As System.Windows.Forms.TextBox
    Friend WithEvents TxtWrandB As System.Windows.Forms.TextBox
    Friend WithEvents TxtWPandO As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtLockForce As System.Windows.Forms.TextBox
    Friend WithEvents TxtGA As System.Windows.Forms.TextBox
    Friend WithEvents TxtDsveloc As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtMaxHP As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotalSW As System.Windows.Forms.TextBox
    Friend WithEvents TxtSF As System.Windows.Forms.TextBox
    Friend WithEvents TxtDistStF As System.Windows.Forms.TextBox
    Friend WithEvents TxtBoreD As System.Windows.Forms.TextBox
    Friend WithEvents TxtIR As System.Windows.Forms.TextBox

End Class
