Partial Class FrmResult
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LbFSV As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TxtSP As System.Windows.Forms.TextBox
    Friend WithEvents TxtGV As System.Windows.Forms.TextBox
    Friend WithEvents TxtFSV As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtFT As System.Windows.Forms.TextBox
    Friend WithEvents TxtPP As System.Windows.Forms.TextBox
    Friend WithEvents LbPDR As System.Windows.Forms.Label
    Friend WithEvents TxtMF As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtPFSS As System.Windows.Forms.TextBox
    Friend WithEvents LbSSVRF As System.Windows.Forms.Label
    Friend WithEvents TxtSFP As System.Windows.Forms.TextBox
    Friend WithEvents TxtRFP As System.Windows.Forms.TextBox
    Friend WithEvents TxtMVA As System.Windows.Forms.TextBox
    Friend WithEvents LbSSVSF As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtOF As System.Windows.Forms.TextBox
    Friend WithEvents TxtSSVSF As System.Windows.Forms.TextBox
    Friend WithEvents LbMVA As System.Windows.Forms.Label
    Friend WithEvents TxtSSVRFP As System.Windows.Forms.TextBox
    Friend WithEvents LbSlowatpr As System.Windows.Forms.Label
    Friend WithEvents LbPPfN As System.Windows.Forms.Label
    Friend WithEvents LbRFP As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtPPR As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LbSFP As System.Windows.Forms.Label
    Friend WithEvents LbH As System.Windows.Forms.Label
    Friend WithEvents TxtH As System.Windows.Forms.TextBox
    Friend WithEvents TxtPDm As System.Windows.Forms.TextBox
    Friend WithEvents LbMF As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtPofPRm As System.Windows.Forms.TextBox
    Friend WithEvents LbSP As System.Windows.Forms.Label
    Friend WithEvents LbPP As System.Windows.Forms.Label
    Friend WithEvents LbGV As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmResult))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LbSP = New System.Windows.Forms.Label
        Me.TxtSP = New System.Windows.Forms.TextBox
        Me.LbPP = New System.Windows.Forms.Label
        Me.TxtPP = New System.Windows.Forms.TextBox
        Me.LbGV = New System.Windows.Forms.Label
        Me.TxtGV = New System.Windows.Forms.TextBox
        Me.LbFSV = New System.Windows.Forms.Label
        Me.TxtFSV = New System.Windows.Forms.TextBox
        Me.LbMF = New System.Windows.Forms.Label
        Me.TxtMF = New System.Windows.Forms.TextBox
        Me.LbMVA = New System.Windows.Forms.Label
        Me.TxtMVA = New System.Windows.Forms.TextBox
        Me.LbRFP = New System.Windows.Forms.Label
        Me.TxtRFP = New System.Windows.Forms.TextBox
        Me.LbSFP = New System.Windows.Forms.Label
        Me.TxtSFP = New System.Windows.Forms.TextBox
        Me.LbSlowatpr = New System.Windows.Forms.Label
        Me.TxtPPR = New System.Windows.Forms.TextBox
        Me.LbPPfN = New System.Windows.Forms.Label
        Me.TxtPFSS = New System.Windows.Forms.TextBox
        Me.LbH = New System.Windows.Forms.Label
        Me.TxtH = New System.Windows.Forms.TextBox
        Me.LbPDR = New System.Windows.Forms.Label
        Me.TxtPDm = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TxtPofPRm = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtOF = New System.Windows.Forms.TextBox
        Me.LbSSVSF = New System.Windows.Forms.Label
        Me.TxtSSVSF = New System.Windows.Forms.TextBox
        Me.LbSSVRF = New System.Windows.Forms.Label
        Me.TxtSSVRFP = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtFT = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LbSP)
        Me.GroupBox1.Controls.Add(Me.TxtSP)
        Me.GroupBox1.Controls.Add(Me.LbPP)
        Me.GroupBox1.Controls.Add(Me.TxtPP)
        Me.GroupBox1.Controls.Add(Me.LbGV)
        Me.GroupBox1.Controls.Add(Me.TxtGV)
        Me.GroupBox1.Controls.Add(Me.LbFSV)
        Me.GroupBox1.Controls.Add(Me.TxtFSV)
        Me.GroupBox1.Controls.Add(Me.LbMF)
        Me.GroupBox1.Controls.Add(Me.TxtMF)
        Me.GroupBox1.Controls.Add(Me.LbMVA)
        Me.GroupBox1.Controls.Add(Me.TxtMVA)
        Me.GroupBox1.Controls.Add(Me.LbRFP)
        Me.GroupBox1.Controls.Add(Me.TxtRFP)
        Me.GroupBox1.Controls.Add(Me.LbSFP)
        Me.GroupBox1.Controls.Add(Me.TxtSFP)
        Me.GroupBox1.Controls.Add(Me.LbSlowatpr)
        Me.GroupBox1.Controls.Add(Me.TxtPPR)
        Me.GroupBox1.Controls.Add(Me.LbPPfN)
        Me.GroupBox1.Controls.Add(Me.TxtPFSS)
        Me.GroupBox1.Controls.Add(Me.LbH)
        Me.GroupBox1.Controls.Add(Me.TxtH)
        Me.GroupBox1.Controls.Add(Me.LbPDR)
        Me.GroupBox1.Controls.Add(Me.TxtPDm)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TxtPofPRm)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 332)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cold-Chamber"
        '
        'LbSP
        '
        Me.LbSP.Location = New System.Drawing.Point(8, 23)
        Me.LbSP.Name = "LbSP"
        Me.LbSP.Size = New System.Drawing.Size(288, 19)
        Me.LbSP.TabIndex = 5
        Me.LbSP.Text = "Static Pressure (PSI)"
        '
        'TxtSP
        '
        Me.TxtSP.BackColor = System.Drawing.Color.Lavender
        Me.TxtSP.Enabled = False
        Me.TxtSP.Location = New System.Drawing.Point(296, 16)
        Me.TxtSP.Name = "TxtSP"
        Me.TxtSP.Size = New System.Drawing.Size(64, 20)
        Me.TxtSP.TabIndex = 4
        Me.TxtSP.Text = ""
        Me.TxtSP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbPP
        '
        Me.LbPP.Location = New System.Drawing.Point(8, 72)
        Me.LbPP.Name = "LbPP"
        Me.LbPP.Size = New System.Drawing.Size(272, 18)
        Me.LbPP.TabIndex = 7
        Me.LbPP.Text = "Process Pressure  (PSI)"
        '
        'TxtPP
        '
        Me.TxtPP.BackColor = System.Drawing.Color.Lavender
        Me.TxtPP.Enabled = False
        Me.TxtPP.Location = New System.Drawing.Point(296, 64)
        Me.TxtPP.Name = "TxtPP"
        Me.TxtPP.Size = New System.Drawing.Size(64, 20)
        Me.TxtPP.TabIndex = 6
        Me.TxtPP.Text = ""
        Me.TxtPP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbGV
        '
        Me.LbGV.Location = New System.Drawing.Point(8, 48)
        Me.LbGV.Name = "LbGV"
        Me.LbGV.Size = New System.Drawing.Size(272, 16)
        Me.LbGV.TabIndex = 9
        Me.LbGV.Text = "Gate Velocity  (in/sec)"
        '
        'TxtGV
        '
        Me.TxtGV.BackColor = System.Drawing.Color.Lavender
        Me.TxtGV.Enabled = False
        Me.TxtGV.Location = New System.Drawing.Point(296, 40)
        Me.TxtGV.Name = "TxtGV"
        Me.TxtGV.Size = New System.Drawing.Size(64, 20)
        Me.TxtGV.TabIndex = 8
        Me.TxtGV.Text = ""
        Me.TxtGV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbFSV
        '
        Me.LbFSV.Location = New System.Drawing.Point(8, 88)
        Me.LbFSV.Name = "LbFSV"
        Me.LbFSV.Size = New System.Drawing.Size(272, 24)
        Me.LbFSV.TabIndex = 11
        Me.LbFSV.Text = "Fast Shot Velocity  (in/sec)"
        '
        'TxtFSV
        '
        Me.TxtFSV.BackColor = System.Drawing.Color.Lavender
        Me.TxtFSV.Enabled = False
        Me.TxtFSV.Location = New System.Drawing.Point(296, 88)
        Me.TxtFSV.Name = "TxtFSV"
        Me.TxtFSV.Size = New System.Drawing.Size(64, 20)
        Me.TxtFSV.TabIndex = 10
        Me.TxtFSV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbMF
        '
        Me.LbMF.Location = New System.Drawing.Point(8, 112)
        Me.LbMF.Name = "LbMF"
        Me.LbMF.Size = New System.Drawing.Size(272, 24)
        Me.LbMF.TabIndex = 13
        Me.LbMF.Text = "Metal Flow  (in^3/sec)"
        '
        'TxtMF
        '
        Me.TxtMF.BackColor = System.Drawing.Color.Lavender
        Me.TxtMF.Enabled = False
        Me.TxtMF.Location = New System.Drawing.Point(296, 112)
        Me.TxtMF.Name = "TxtMF"
        Me.TxtMF.Size = New System.Drawing.Size(64, 20)
        Me.TxtMF.TabIndex = 12
        Me.TxtMF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbMVA
        '
        Me.LbMVA.Location = New System.Drawing.Point(8, 136)
        Me.LbMVA.Name = "LbMVA"
        Me.LbMVA.Size = New System.Drawing.Size(272, 24)
        Me.LbMVA.TabIndex = 15
        Me.LbMVA.Text = "Minimum Ventilation Area  (in^2)"
        '
        'TxtMVA
        '
        Me.TxtMVA.BackColor = System.Drawing.Color.Lavender
        Me.TxtMVA.Enabled = False
        Me.TxtMVA.Location = New System.Drawing.Point(296, 136)
        Me.TxtMVA.Name = "TxtMVA"
        Me.TxtMVA.Size = New System.Drawing.Size(64, 20)
        Me.TxtMVA.TabIndex = 14
        Me.TxtMVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbRFP
        '
        Me.LbRFP.Location = New System.Drawing.Point(8, 160)
        Me.LbRFP.Name = "LbRFP"
        Me.LbRFP.Size = New System.Drawing.Size(272, 24)
        Me.LbRFP.TabIndex = 17
        Me.LbRFP.Text = "Runner Full Position  (in)"
        '
        'TxtRFP
        '
        Me.TxtRFP.BackColor = System.Drawing.Color.Lavender
        Me.TxtRFP.Enabled = False
        Me.TxtRFP.Location = New System.Drawing.Point(296, 160)
        Me.TxtRFP.Name = "TxtRFP"
        Me.TxtRFP.Size = New System.Drawing.Size(64, 20)
        Me.TxtRFP.TabIndex = 16
        Me.TxtRFP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbSFP
        '
        Me.LbSFP.Location = New System.Drawing.Point(8, 184)
        Me.LbSFP.Name = "LbSFP"
        Me.LbSFP.Size = New System.Drawing.Size(272, 24)
        Me.LbSFP.TabIndex = 19
        Me.LbSFP.Text = "Sleeve Full Position  (in)"
        '
        'TxtSFP
        '
        Me.TxtSFP.BackColor = System.Drawing.Color.Lavender
        Me.TxtSFP.Enabled = False
        Me.TxtSFP.Location = New System.Drawing.Point(296, 184)
        Me.TxtSFP.Name = "TxtSFP"
        Me.TxtSFP.Size = New System.Drawing.Size(64, 20)
        Me.TxtSFP.TabIndex = 18
        Me.TxtSFP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbSlowatpr
        '
        Me.LbSlowatpr.Location = New System.Drawing.Point(8, 232)
        Me.LbSlowatpr.Name = "LbSlowatpr"
        Me.LbSlowatpr.Size = New System.Drawing.Size(280, 16)
        Me.LbSlowatpr.TabIndex = 23
        Me.LbSlowatpr.Text = "Slow shot velocity  (in/sec) at"
        '
        'TxtPPR
        '
        Me.TxtPPR.BackColor = System.Drawing.Color.Lavender
        Me.TxtPPR.Enabled = False
        Me.TxtPPR.Location = New System.Drawing.Point(296, 232)
        Me.TxtPPR.Name = "TxtPPR"
        Me.TxtPPR.Size = New System.Drawing.Size(64, 20)
        Me.TxtPPR.TabIndex = 22
        Me.TxtPPR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbPPfN
        '
        Me.LbPPfN.Location = New System.Drawing.Point(8, 208)
        Me.LbPPfN.Name = "LbPPfN"
        Me.LbPPfN.Size = New System.Drawing.Size(280, 24)
        Me.LbPPfN.TabIndex = 21
        Me.LbPPfN.Text = "Percentage Piston Fill Seal  (in)"
        '
        'TxtPFSS
        '
        Me.TxtPFSS.BackColor = System.Drawing.Color.Lavender
        Me.TxtPFSS.Enabled = False
        Me.TxtPFSS.Location = New System.Drawing.Point(296, 208)
        Me.TxtPFSS.Name = "TxtPFSS"
        Me.TxtPFSS.Size = New System.Drawing.Size(64, 20)
        Me.TxtPFSS.TabIndex = 20
        Me.TxtPFSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbH
        '
        Me.LbH.Location = New System.Drawing.Point(8, 256)
        Me.LbH.Name = "LbH"
        Me.LbH.Size = New System.Drawing.Size(304, 24)
        Me.LbH.TabIndex = 25
        Me.LbH.Text = "Hight        of liquid in the shot sleeve  (in)"
        '
        'TxtH
        '
        Me.TxtH.BackColor = System.Drawing.Color.Lavender
        Me.TxtH.Enabled = False
        Me.TxtH.Location = New System.Drawing.Point(296, 256)
        Me.TxtH.Name = "TxtH"
        Me.TxtH.Size = New System.Drawing.Size(64, 20)
        Me.TxtH.TabIndex = 24
        Me.TxtH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbPDR
        '
        Me.LbPDR.Location = New System.Drawing.Point(8, 280)
        Me.LbPDR.Name = "LbPDR"
        Me.LbPDR.Size = New System.Drawing.Size(144, 16)
        Me.LbPDR.TabIndex = 27
        Me.LbPDR.Text = "Piston Diameter  (in)"
        '
        'TxtPDm
        '
        Me.TxtPDm.BackColor = System.Drawing.Color.Lavender
        Me.TxtPDm.Location = New System.Drawing.Point(296, 280)
        Me.TxtPDm.Name = "TxtPDm"
        Me.TxtPDm.Size = New System.Drawing.Size(64, 20)
        Me.TxtPDm.TabIndex = 26
        Me.TxtPDm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 312)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 18)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Percent of fill"
        '
        'TxtPofPRm
        '
        Me.TxtPofPRm.BackColor = System.Drawing.Color.Lavender
        Me.TxtPofPRm.Location = New System.Drawing.Point(296, 304)
        Me.TxtPofPRm.Name = "TxtPofPRm"
        Me.TxtPofPRm.Size = New System.Drawing.Size(64, 20)
        Me.TxtPofPRm.TabIndex = 28
        Me.TxtPofPRm.Text = "50.0"
        Me.TxtPofPRm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.TxtOF)
        Me.GroupBox2.Controls.Add(Me.LbSSVSF)
        Me.GroupBox2.Controls.Add(Me.TxtSSVSF)
        Me.GroupBox2.Controls.Add(Me.LbSSVRF)
        Me.GroupBox2.Controls.Add(Me.TxtSSVRFP)
        Me.GroupBox2.Location = New System.Drawing.Point(384, 112)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(344, 104)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sprue Parameters"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(248, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 24)
        Me.Label13.TabIndex = 4
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(184, 32)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Overflow Volume    (in^3)"
        '
        'TxtOF
        '
        Me.TxtOF.BackColor = System.Drawing.Color.Lavender
        Me.TxtOF.Enabled = False
        Me.TxtOF.Location = New System.Drawing.Point(184, 24)
        Me.TxtOF.Name = "TxtOF"
        Me.TxtOF.Size = New System.Drawing.Size(64, 20)
        Me.TxtOF.TabIndex = 20
        Me.TxtOF.Text = ""
        Me.TxtOF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbSSVSF
        '
        Me.LbSSVSF.Location = New System.Drawing.Point(8, 48)
        Me.LbSSVSF.Name = "LbSSVSF"
        Me.LbSSVSF.Size = New System.Drawing.Size(296, 24)
        Me.LbSSVSF.TabIndex = 1
        Me.LbSSVSF.Text = "Slow Shot Velocity at Sleeve Full Position     (in/sec)"
        '
        'TxtSSVSF
        '
        Me.TxtSSVSF.BackColor = System.Drawing.Color.Lavender
        Me.TxtSSVSF.Enabled = False
        Me.TxtSSVSF.Location = New System.Drawing.Point(304, 48)
        Me.TxtSSVSF.Name = "TxtSSVSF"
        Me.TxtSSVSF.Size = New System.Drawing.Size(32, 20)
        Me.TxtSSVSF.TabIndex = 0
        Me.TxtSSVSF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbSSVRF
        '
        Me.LbSSVRF.Location = New System.Drawing.Point(8, 72)
        Me.LbSSVRF.Name = "LbSSVRF"
        Me.LbSSVRF.Size = New System.Drawing.Size(304, 24)
        Me.LbSSVRF.TabIndex = 3
        Me.LbSSVRF.Text = "Slow Shot Velocity at Runner Full Position     (in/sec)"
        '
        'TxtSSVRFP
        '
        Me.TxtSSVRFP.BackColor = System.Drawing.Color.Lavender
        Me.TxtSSVRFP.Enabled = False
        Me.TxtSSVRFP.Location = New System.Drawing.Point(312, 72)
        Me.TxtSSVRFP.Name = "TxtSSVRFP"
        Me.TxtSSVRFP.Size = New System.Drawing.Size(32, 20)
        Me.TxtSSVRFP.TabIndex = 2
        Me.TxtSSVRFP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(634, 256)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 24)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "EXIT"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Khaki
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(506, 256)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 24)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "UPDATE"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(554, 296)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(144, 24)
        Me.Button3.TabIndex = 27
        Me.Button3.Text = "renew input values"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(384, 416)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Fill time  (in) "
        '
        'TxtFT
        '
        Me.TxtFT.BackColor = System.Drawing.Color.Lavender
        Me.TxtFT.Enabled = False
        Me.TxtFT.Location = New System.Drawing.Point(472, 416)
        Me.TxtFT.Name = "TxtFT"
        Me.TxtFT.Size = New System.Drawing.Size(64, 20)
        Me.TxtFT.TabIndex = 24
        Me.TxtFT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(640, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Fill time  (in) "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(568, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(168, 112)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 49
        Me.PictureBox1.TabStop = False
        '
        'FrmResult
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(736, 446)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TxtFT)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.DarkBlue
        Me.Location = New System.Drawing.Point(287, 138)
        Me.MaximizeBox = False
        Me.Name = "FrmResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pneumatic Pressure Flow"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
