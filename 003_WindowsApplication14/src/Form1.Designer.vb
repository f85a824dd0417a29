Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LbDtwo As System.Windows.Forms.Label
    Friend WithEvents TxtAtr As System.Windows.Forms.TextBox
    Friend WithEvents TxtDtwo As System.Windows.Forms.TextBox
    Friend WithEvents TxtPf As System.Windows.Forms.TextBox
    Friend WithEvents LbDthree As System.Windows.Forms.Label
    Friend WithEvents LbAtr As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents LbAlphac As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LbEouter As System.Windows.Forms.Label
    Friend WithEvents PctCase1 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtCp As System.Windows.Forms.TextBox
    Friend WithEvents Lbh As System.Windows.Forms.Label
    Friend WithEvents TxtEouter As System.Windows.Forms.TextBox
    Friend WithEvents Txth As System.Windows.Forms.TextBox
    Friend WithEvents TxtTtrc As System.Windows.Forms.TextBox
    Friend WithEvents Lbt As System.Windows.Forms.Label
    Friend WithEvents LbEinner As System.Windows.Forms.Label
    Friend WithEvents Txtt As System.Windows.Forms.TextBox
    Friend WithEvents LbTtrc As System.Windows.Forms.Label
    Friend WithEvents PctCase2 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtEinner As System.Windows.Forms.TextBox
    Friend WithEvents PctCase3 As System.Windows.Forms.PictureBox
    Friend WithEvents pr As System.Windows.Forms.GroupBox
    Friend WithEvents PctCase4 As System.Windows.Forms.PictureBox
    Friend WithEvents PctCase5 As System.Windows.Forms.PictureBox
    Friend WithEvents PctCase6 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtAlphac As System.Windows.Forms.TextBox
    Friend WithEvents LbMuouter As System.Windows.Forms.Label
    Friend WithEvents PctCase7 As System.Windows.Forms.PictureBox
    Friend WithEvents PctCase8 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents LbMuinner As System.Windows.Forms.Label
    Friend WithEvents PctCase9 As System.Windows.Forms.PictureBox
    Friend WithEvents PctCase10 As System.Windows.Forms.PictureBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TxtMuinner As System.Windows.Forms.TextBox
    Friend WithEvents Txta As System.Windows.Forms.TextBox
    Friend WithEvents Lba As System.Windows.Forms.Label
    Friend WithEvents TxtTtr As System.Windows.Forms.TextBox
    Friend WithEvents LbDelta As System.Windows.Forms.Label
    Friend WithEvents Txtd As System.Windows.Forms.TextBox
    Friend WithEvents Lbd As System.Windows.Forms.Label
    Friend WithEvents LbTtr As System.Windows.Forms.Label
    Friend WithEvents LbLpress As System.Windows.Forms.Label
    Friend WithEvents TxtHc As System.Windows.Forms.TextBox
    Friend WithEvents LbHc As System.Windows.Forms.Label
    Friend WithEvents TxtGtr As System.Windows.Forms.TextBox
    Friend WithEvents TxtLpress As System.Windows.Forms.TextBox
    Friend WithEvents Txtb As System.Windows.Forms.TextBox
    Friend WithEvents Lbb As System.Windows.Forms.Label
    Friend WithEvents LbGtr As System.Windows.Forms.Label
    Friend WithEvents Lbf As System.Windows.Forms.Label
    Friend WithEvents Txtc As System.Windows.Forms.TextBox
    Friend WithEvents Lbc As System.Windows.Forms.Label
    Friend WithEvents TxtItr As System.Windows.Forms.TextBox
    Friend WithEvents Txtf As System.Windows.Forms.TextBox
    Friend WithEvents TxtDc As System.Windows.Forms.TextBox
    Friend WithEvents LbDc As System.Windows.Forms.Label
    Friend WithEvents LbItr As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtAlpha As System.Windows.Forms.TextBox
    Friend WithEvents TxtIx As System.Windows.Forms.TextBox
    Friend WithEvents TxtIy As System.Windows.Forms.TextBox
    Friend WithEvents LbAlpha As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TxtLtr As System.Windows.Forms.TextBox
    Friend WithEvents Pccase1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pccase2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pccase3 As System.Windows.Forms.PictureBox
    Friend WithEvents LbLtr As System.Windows.Forms.Label
    Friend WithEvents Pccase4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pccase5 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtDtr As System.Windows.Forms.TextBox
    Friend WithEvents Pccase6 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PctCase1 = New System.Windows.Forms.PictureBox
        Me.PctCase2 = New System.Windows.Forms.PictureBox
        Me.PctCase3 = New System.Windows.Forms.PictureBox
        Me.PctCase4 = New System.Windows.Forms.PictureBox
        Me.PctCase5 = New System.Windows.Forms.PictureBox
        Me.PctCase6 = New System.Windows.Forms.PictureBox
        Me.PctCase7 = New System.Windows.Forms.PictureBox
        Me.PctCase8 = New System.Windows.Forms.PictureBox
        Me.PctCase9 = New System.Windows.Forms.PictureBox
        Me.PctCase10 = New System.Windows.Forms.PictureBox
        Me.Lbh = New System.Windows.Forms.Label
        Me.Txth = New System.Windows.Forms.TextBox
        Me.Lbt = New System.Windows.Forms.Label
        Me.Txtt = New System.Windows.Forms.TextBox
        Me.Lba = New System.Windows.Forms.Label
        Me.Txta = New System.Windows.Forms.TextBox
        Me.Lbd = New System.Windows.Forms.Label
        Me.Txtd = New System.Windows.Forms.TextBox
        Me.LbHc = New System.Windows.Forms.Label
        Me.TxtHc = New System.Windows.Forms.TextBox
        Me.Lbb = New System.Windows.Forms.Label
        Me.Txtb = New System.Windows.Forms.TextBox
        Me.Lbc = New System.Windows.Forms.Label
        Me.Txtc = New System.Windows.Forms.TextBox
        Me.LbDc = New System.Windows.Forms.Label
        Me.TxtDc = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtIx = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtIy = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Pccase1 = New System.Windows.Forms.PictureBox
        Me.Pccase2 = New System.Windows.Forms.PictureBox
        Me.Pccase3 = New System.Windows.Forms.PictureBox
        Me.Pccase4 = New System.Windows.Forms.PictureBox
        Me.Pccase5 = New System.Windows.Forms.PictureBox
        Me.Pccase6 = New System.Windows.Forms.PictureBox
        Me.Pccase7 = New System.Windows.Forms.PictureBox
        Me.Pccase8 = New System.Windows.Forms.PictureBox
        Me.Pccase9 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LbP = New System.Windows.Forms.Label
        Me.TxtP = New System.Windows.Forms.TextBox
        Me.Lbq = New System.Windows.Forms.Label
        Me.Txtq = New System.Windows.Forms.TextBox
        Me.LbM = New System.Windows.Forms.Label
        Me.TxtM = New System.Windows.Forms.TextBox
        Me.Lbba = New System.Windows.Forms.Label
        Me.Txtba = New System.Windows.Forms.TextBox
        Me.LbL = New System.Windows.Forms.Label
        Me.TxtL = New System.Windows.Forms.TextBox
        Me.LbE = New System.Windows.Forms.Label
        Me.TxtE = New System.Windows.Forms.TextBox
        Me.LbI = New System.Windows.Forms.Label
        Me.TxtI = New System.Windows.Forms.TextBox
        Me.Lbbx = New System.Windows.Forms.Label
        Me.Txtbx = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtDispl = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtXdispl = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Pcbcase1 = New System.Windows.Forms.PictureBox
        Me.Pcbcase2 = New System.Windows.Forms.PictureBox
        Me.Pcbcase3 = New System.Windows.Forms.PictureBox
        Me.Pcbcase4 = New System.Windows.Forms.PictureBox
        Me.Pcbcase5 = New System.Windows.Forms.PictureBox
        Me.Pcbcase6 = New System.Windows.Forms.PictureBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LbbL = New System.Windows.Forms.Label
        Me.TxtbL = New System.Windows.Forms.TextBox
        Me.LbbE = New System.Windows.Forms.Label
        Me.TxtbE = New System.Windows.Forms.TextBox
        Me.LbbI = New System.Windows.Forms.Label
        Me.TxtbI = New System.Windows.Forms.TextBox
        Me.Lbby = New System.Windows.Forms.Label
        Me.Txtby = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtPcr = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtAth = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TxtEth = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtSigma = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TxtTi = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TxtTf = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TxtLth = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TxtStrth = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TxtFth = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.BtnRoundb = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.PcTr1 = New System.Windows.Forms.PictureBox
        Me.PcTr2 = New System.Windows.Forms.PictureBox
        Me.PcTr3 = New System.Windows.Forms.PictureBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.LbDtr = New System.Windows.Forms.Label
        Me.TxtDtr = New System.Windows.Forms.TextBox
        Me.LbLtr = New System.Windows.Forms.Label
        Me.TxtLtr = New System.Windows.Forms.TextBox
        Me.LbAlpha = New System.Windows.Forms.Label
        Me.TxtAlpha = New System.Windows.Forms.TextBox
        Me.LbTtr = New System.Windows.Forms.Label
        Me.TxtTtr = New System.Windows.Forms.TextBox
        Me.LbItr = New System.Windows.Forms.Label
        Me.TxtItr = New System.Windows.Forms.TextBox
        Me.LbGtr = New System.Windows.Forms.Label
        Me.TxtGtr = New System.Windows.Forms.TextBox
        Me.LbAtr = New System.Windows.Forms.Label
        Me.TxtAtr = New System.Windows.Forms.TextBox
        Me.Lbtstr = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.LbTtrc = New System.Windows.Forms.Label
        Me.TxtTtrc = New System.Windows.Forms.TextBox
        Me.LbAlphac = New System.Windows.Forms.Label
        Me.TxtAlphac = New System.Windows.Forms.TextBox
        Me.LbStress = New System.Windows.Forms.Label
        Me.TxtStress = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.pr = New System.Windows.Forms.GroupBox
        Me.LbDone = New System.Windows.Forms.Label
        Me.TxtDone = New System.Windows.Forms.TextBox
        Me.LbDtwo = New System.Windows.Forms.Label
        Me.TxtDtwo = New System.Windows.Forms.TextBox
        Me.LbDthree = New System.Windows.Forms.Label
        Me.TxtDthree = New System.Windows.Forms.TextBox
        Me.LbDelta = New System.Windows.Forms.Label
        Me.TxtDelta = New System.Windows.Forms.TextBox
        Me.LbLpress = New System.Windows.Forms.Label
        Me.TxtLpress = New System.Windows.Forms.TextBox
        Me.LbEouter = New System.Windows.Forms.Label
        Me.TxtEouter = New System.Windows.Forms.TextBox
        Me.LbEinner = New System.Windows.Forms.Label
        Me.TxtEinner = New System.Windows.Forms.TextBox
        Me.LbMuouter = New System.Windows.Forms.Label
        Me.TxtMuouter = New System.Windows.Forms.TextBox
        Me.LbMuinner = New System.Windows.Forms.Label
        Me.TxtMuinner = New System.Windows.Forms.TextBox
        Me.Lbf = New System.Windows.Forms.Label
        Me.Txtf = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TxtCp = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TxtPf = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.pr.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6})
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(552, 300)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ListBox1, Me.GroupBox1, Me.GroupBox2, Me.Button1})
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(544, 274)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Section properties"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label5, Me.ListBox2, Me.Pccase1, Me.Pccase2, Me.Pccase3, Me.Pccase4, Me.Pccase5, Me.Pccase6, Me.Pccase7, Me.Pccase8, Me.Pccase9, Me.GroupBox3, Me.GroupBox4, Me.Button2, Me.Button3})
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(544, 274)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Beam deflection"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.ListBox3, Me.Pcbcase1, Me.Pcbcase2, Me.Pcbcase3, Me.Pcbcase4, Me.Pcbcase5, Me.Pcbcase6, Me.GroupBox5, Me.GroupBox6, Me.Button4})
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(544, 274)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Buckling"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox1, Me.PictureBox2, Me.GroupBox7, Me.GroupBox8, Me.Button5})
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(544, 274)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Thermal stress"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox9, Me.PcTr1, Me.PcTr2, Me.PcTr3, Me.GroupBox10, Me.GroupBox11, Me.Button6})
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(544, 274)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Torsion"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.AddRange(New System.Windows.Forms.Control() {Me.pr, Me.Label16, Me.TxtCp, Me.Label17, Me.TxtPf, Me.Button7})
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(544, 274)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Press fit"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(230, 160)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.Items.AddRange(New Object() {"Square (h)", "Thin square tube (h, t)", "Rectangle (h, a)", "Thin rectangular tube (h, t, a)", "Rectangle with a hole (h, a, d)", "I section (h, a, t, H)", "Section h, a, b", "Angle section (h, a, b, c, t)", "Solid circle (d)", "Circles d and D"})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.PctCase1, Me.PctCase2, Me.PctCase3, Me.PctCase4, Me.PctCase5, Me.PctCase6, Me.PctCase7, Me.PctCase8, Me.PctCase9, Me.PctCase10, Me.Lbh, Me.Txth, Me.Lbt, Me.Txtt, Me.Lba, Me.Txta, Me.Lbd, Me.Txtd, Me.LbHc, Me.TxtHc, Me.Lbb, Me.Txtb, Me.Lbc, Me.Txtc, Me.LbDc, Me.TxtDc})
        Me.GroupBox1.Location = New System.Drawing.Point(246, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 160)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Section"
        '
        'PctCase1
        '
        Me.PctCase1.Location = New System.Drawing.Point(8, 20)
        Me.PctCase1.Name = "PctCase1"
        Me.PctCase1.Size = New System.Drawing.Size(144, 130)
        Me.PctCase1.TabIndex = 0
        Me.PctCase1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctCase1.TabStop = False
        '
        'PctCase2
        '
        Me.PctCase2.Location = New System.Drawing.Point(8, 20)
        Me.PctCase2.Name = "PctCase2"
        Me.PctCase2.Size = New System.Drawing.Size(144, 130)
        Me.PctCase2.TabIndex = 1
        Me.PctCase2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctCase2.TabStop = False
        '
        'PctCase3
        '
        Me.PctCase3.Location = New System.Drawing.Point(8, 20)
        Me.PctCase3.Name = "PctCase3"
        Me.PctCase3.Size = New System.Drawing.Size(144, 130)
        Me.PctCase3.TabIndex = 2
        Me.PctCase3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctCase3.TabStop = False
        '
        'PctCase4
        '
        Me.PctCase4.Location = New System.Drawing.Point(8, 20)
        Me.PctCase4.Name = "PctCase4"
        Me.PctCase4.Size = New System.Drawing.Size(144, 130)
        Me.PctCase4.TabIndex = 3
        Me.PctCase4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctCase4.TabStop = False
        '
        'PctCase5
        '
        Me.PctCase5.Location = New System.Drawing.Point(8, 20)
        Me.PctCase5.Name = "PctCase5"
        Me.PctCase5.Size = New System.Drawing.Size(144, 130)
        Me.PctCase5.TabIndex = 4
        Me.PctCase5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctCase5.TabStop = False
        '
        'PctCase6
        '
        Me.PctCase6.Location = New System.Drawing.Point(8, 20)
        Me.PctCase6.Name = "PctCase6"
        Me.PctCase6.Size = New System.Drawing.Size(144, 130)
        Me.PctCase6.TabIndex = 5
        Me.PctCase6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctCase6.TabStop = False
        '
        'PctCase7
        '
        Me.PctCase7.Location = New System.Drawing.Point(8, 20)
        Me.PctCase7.Name = "PctCase7"
        Me.PctCase7.Size = New System.Drawing.Size(144, 130)
        Me.PctCase7.TabIndex = 6
        Me.PctCase7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctCase7.TabStop = False
        '
        'PctCase8
        '
        Me.PctCase8.Location = New System.Drawing.Point(8, 20)
        Me.PctCase8.Name = "PctCase8"
        Me.PctCase8.Size = New System.Drawing.Size(144, 130)
        Me.PctCase8.TabIndex = 7
        Me.PctCase8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctCase8.TabStop = False
        '
        'PctCase9
        '
        Me.PctCase9.Location = New System.Drawing.Point(8, 20)
        Me.PctCase9.Name = "PctCase9"
        Me.PctCase9.Size = New System.Drawing.Size(144, 130)
        Me.PctCase9.TabIndex = 8
        Me.PctCase9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctCase9.TabStop = False
        '
        'PctCase10
        '
        Me.PctCase10.Location = New System.Drawing.Point(8, 20)
        Me.PctCase10.Name = "PctCase10"
        Me.PctCase10.Size = New System.Drawing.Size(144, 130)
        Me.PctCase10.TabIndex = 9
        Me.PctCase10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctCase10.TabStop = False
        '
        'Lbh
        '
        Me.Lbh.Location = New System.Drawing.Point(160, 24)
        Me.Lbh.Name = "Lbh"
        Me.Lbh.Size = New System.Drawing.Size(38, 20)
        Me.Lbh.TabIndex = 10
        Me.Lbh.Text = "h"
        '
        'Txth
        '
        Me.Txth.Location = New System.Drawing.Point(200, 24)
        Me.Txth.Name = "Txth"
        Me.Txth.Size = New System.Drawing.Size(60, 20)
        Me.Txth.TabIndex = 11
        Me.Txth.Text = ""
        '
        'Lbt
        '
        Me.Lbt.Location = New System.Drawing.Point(160, 50)
        Me.Lbt.Name = "Lbt"
        Me.Lbt.Size = New System.Drawing.Size(38, 20)
        Me.Lbt.TabIndex = 12
        Me.Lbt.Text = "t"
        '
        'Txtt
        '
        Me.Txtt.Location = New System.Drawing.Point(200, 50)
        Me.Txtt.Name = "Txtt"
        Me.Txtt.Size = New System.Drawing.Size(60, 20)
        Me.Txtt.TabIndex = 13
        Me.Txtt.Text = ""
        '
        'Lba
        '
        Me.Lba.Location = New System.Drawing.Point(160, 50)
        Me.Lba.Name = "Lba"
        Me.Lba.Size = New System.Drawing.Size(38, 20)
        Me.Lba.TabIndex = 14
        Me.Lba.Text = "a"
        '
        'Txta
        '
        Me.Txta.Location = New System.Drawing.Point(200, 50)
        Me.Txta.Name = "Txta"
        Me.Txta.Size = New System.Drawing.Size(60, 20)
        Me.Txta.TabIndex = 15
        Me.Txta.Text = ""
        '
        'Lbd
        '
        Me.Lbd.Location = New System.Drawing.Point(160, 75)
        Me.Lbd.Name = "Lbd"
        Me.Lbd.Size = New System.Drawing.Size(38, 20)
        Me.Lbd.TabIndex = 16
        Me.Lbd.Text = "d"
        '
        'Txtd
        '
        Me.Txtd.Location = New System.Drawing.Point(200, 75)
        Me.Txtd.Name = "Txtd"
        Me.Txtd.Size = New System.Drawing.Size(60, 20)
        Me.Txtd.TabIndex = 17
        Me.Txtd.Text = ""
        '
        'LbHc
        '
        Me.LbHc.Location = New System.Drawing.Point(160, 100)
        Me.LbHc.Name = "LbHc"
        Me.LbHc.Size = New System.Drawing.Size(38, 20)
        Me.LbHc.TabIndex = 18
        Me.LbHc.Text = "H"
        '
        'TxtHc
        '
        Me.TxtHc.Location = New System.Drawing.Point(200, 100)
        Me.TxtHc.Name = "TxtHc"
        Me.TxtHc.Size = New System.Drawing.Size(60, 20)
        Me.TxtHc.TabIndex = 19
        Me.TxtHc.Text = ""
        '
        'Lbb
        '
        Me.Lbb.Location = New System.Drawing.Point(160, 75)
        Me.Lbb.Name = "Lbb"
        Me.Lbb.Size = New System.Drawing.Size(38, 20)
        Me.Lbb.TabIndex = 20
        Me.Lbb.Text = "b"
        '
        'Txtb
        '
        Me.Txtb.Location = New System.Drawing.Point(200, 75)
        Me.Txtb.Name = "Txtb"
        Me.Txtb.Size = New System.Drawing.Size(60, 20)
        Me.Txtb.TabIndex = 21
        Me.Txtb.Text = ""
        '
        'Lbc
        '
        Me.Lbc.Location = New System.Drawing.Point(160, 100)
        Me.Lbc.Name = "Lbc"
        Me.Lbc.Size = New System.Drawing.Size(38, 20)
        Me.Lbc.TabIndex = 22
        Me.Lbc.Text = "c"
        '
        'Txtc
        '
        Me.Txtc.Location = New System.Drawing.Point(200, 100)
        Me.Txtc.Name = "Txtc"
        Me.Txtc.Size = New System.Drawing.Size(60, 20)
        Me.Txtc.TabIndex = 23
        Me.Txtc.Text = ""
        '
        'LbDc
        '
        Me.LbDc.Location = New System.Drawing.Point(160, 50)
        Me.LbDc.Name = "LbDc"
        Me.LbDc.Size = New System.Drawing.Size(38, 20)
        Me.LbDc.TabIndex = 24
        Me.LbDc.Text = "D"
        '
        'TxtDc
        '
        Me.TxtDc.Location = New System.Drawing.Point(200, 50)
        Me.TxtDc.Name = "TxtDc"
        Me.TxtDc.Size = New System.Drawing.Size(60, 20)
        Me.TxtDc.TabIndex = 25
        Me.TxtDc.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TxtIx, Me.Label2, Me.TxtIy})
        Me.GroupBox2.Location = New System.Drawing.Point(246, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 80)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Results"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ix"
        '
        'TxtIx
        '
        Me.TxtIx.Location = New System.Drawing.Point(40, 24)
        Me.TxtIx.Name = "TxtIx"
        Me.TxtIx.Size = New System.Drawing.Size(120, 20)
        Me.TxtIx.TabIndex = 1
        Me.TxtIx.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Iy"
        '
        'TxtIy
        '
        Me.TxtIy.Location = New System.Drawing.Point(40, 50)
        Me.TxtIy.Name = "TxtIy"
        Me.TxtIy.Size = New System.Drawing.Size(120, 20)
        Me.TxtIy.TabIndex = 3
        Me.TxtIy.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 180)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Calculate"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Select a case"
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(8, 28)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(240, 134)
        Me.ListBox2.TabIndex = 1
        Me.ListBox2.Items.AddRange(New Object() {"Simply supported, load P at a", "Simply supported, uniform load q", "Simply supported, load q over a", "Simply supported, triangular load q", "Cantilever, end moment M", "Cantilever, end load P", "Cantilever, uniform load q", "Cantilever, uniform load q beyond a", "Cantilever, triangular load q"})
        '
        'Pccase1
        '
        Me.Pccase1.Location = New System.Drawing.Point(256, 8)
        Me.Pccase1.Name = "Pccase1"
        Me.Pccase1.Size = New System.Drawing.Size(190, 110)
        Me.Pccase1.TabIndex = 2
        Me.Pccase1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pccase1.TabStop = False
        '
        'Pccase2
        '
        Me.Pccase2.Location = New System.Drawing.Point(256, 8)
        Me.Pccase2.Name = "Pccase2"
        Me.Pccase2.Size = New System.Drawing.Size(190, 110)
        Me.Pccase2.TabIndex = 3
        Me.Pccase2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pccase2.TabStop = False
        '
        'Pccase3
        '
        Me.Pccase3.Location = New System.Drawing.Point(256, 8)
        Me.Pccase3.Name = "Pccase3"
        Me.Pccase3.Size = New System.Drawing.Size(190, 110)
        Me.Pccase3.TabIndex = 4
        Me.Pccase3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pccase3.TabStop = False
        '
        'Pccase4
        '
        Me.Pccase4.Location = New System.Drawing.Point(256, 8)
        Me.Pccase4.Name = "Pccase4"
        Me.Pccase4.Size = New System.Drawing.Size(190, 110)
        Me.Pccase4.TabIndex = 5
        Me.Pccase4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pccase4.TabStop = False
        '
        'Pccase5
        '
        Me.Pccase5.Location = New System.Drawing.Point(256, 8)
        Me.Pccase5.Name = "Pccase5"
        Me.Pccase5.Size = New System.Drawing.Size(190, 110)
        Me.Pccase5.TabIndex = 6
        Me.Pccase5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pccase5.TabStop = False
        '
        'Pccase6
        '
        Me.Pccase6.Location = New System.Drawing.Point(256, 8)
        Me.Pccase6.Name = "Pccase6"
        Me.Pccase6.Size = New System.Drawing.Size(190, 110)
        Me.Pccase6.TabIndex = 7
        Me.Pccase6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pccase6.TabStop = False
        '
        'Pccase7
        '
        Me.Pccase7.Location = New System.Drawing.Point(256, 8)
        Me.Pccase7.Name = "Pccase7"
        Me.Pccase7.Size = New System.Drawing.Size(190, 110)
        Me.Pccase7.TabIndex = 8
        Me.Pccase7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pccase7.TabStop = False
        '
        'Pccase8
        '
        Me.Pccase8.Location = New System.Drawing.Point(256, 8)
        Me.Pccase8.Name = "Pccase8"
        Me.Pccase8.Size = New System.Drawing.Size(190, 110)
        Me.Pccase8.TabIndex = 9
        Me.Pccase8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pccase8.TabStop = False
        '
        'Pccase9
        '
        Me.Pccase9.Location = New System.Drawing.Point(256, 8)
        Me.Pccase9.Name = "Pccase9"
        Me.Pccase9.Size = New System.Drawing.Size(190, 110)
        Me.Pccase9.TabIndex = 10
        Me.Pccase9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pccase9.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.LbP, Me.TxtP, Me.Lbq, Me.Txtq, Me.LbM, Me.TxtM, Me.Lbba, Me.Txtba, Me.LbL, Me.TxtL, Me.LbE, Me.TxtE, Me.LbI, Me.TxtI, Me.Lbbx, Me.Txtbx})
        Me.GroupBox3.Location = New System.Drawing.Point(256, 124)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(190, 105)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Inputs"
        '
        'LbP
        '
        Me.LbP.Location = New System.Drawing.Point(8, 25)
        Me.LbP.Name = "LbP"
        Me.LbP.Size = New System.Drawing.Size(25, 20)
        Me.LbP.TabIndex = 0
        Me.LbP.Text = "P"
        '
        'TxtP
        '
        Me.TxtP.Location = New System.Drawing.Point(35, 25)
        Me.TxtP.Name = "TxtP"
        Me.TxtP.Size = New System.Drawing.Size(55, 20)
        Me.TxtP.TabIndex = 1
        Me.TxtP.Text = ""
        '
        'Lbq
        '
        Me.Lbq.Location = New System.Drawing.Point(8, 25)
        Me.Lbq.Name = "Lbq"
        Me.Lbq.Size = New System.Drawing.Size(25, 20)
        Me.Lbq.TabIndex = 2
        Me.Lbq.Text = "q"
        '
        'Txtq
        '
        Me.Txtq.Location = New System.Drawing.Point(35, 25)
        Me.Txtq.Name = "Txtq"
        Me.Txtq.Size = New System.Drawing.Size(55, 20)
        Me.Txtq.TabIndex = 3
        Me.Txtq.Text = ""
        '
        'LbM
        '
        Me.LbM.Location = New System.Drawing.Point(8, 25)
        Me.LbM.Name = "LbM"
        Me.LbM.Size = New System.Drawing.Size(25, 20)
        Me.LbM.TabIndex = 4
        Me.LbM.Text = "M"
        '
        'TxtM
        '
        Me.TxtM.Location = New System.Drawing.Point(35, 25)
        Me.TxtM.Name = "TxtM"
        Me.TxtM.Size = New System.Drawing.Size(55, 20)
        Me.TxtM.TabIndex = 5
        Me.TxtM.Text = ""
        '
        'Lbba
        '
        Me.Lbba.Location = New System.Drawing.Point(8, 50)
        Me.Lbba.Name = "Lbba"
        Me.Lbba.Size = New System.Drawing.Size(25, 20)
        Me.Lbba.TabIndex = 6
        Me.Lbba.Text = "a"
        '
        'Txtba
        '
        Me.Txtba.Location = New System.Drawing.Point(35, 50)
        Me.Txtba.Name = "Txtba"
        Me.Txtba.Size = New System.Drawing.Size(55, 20)
        Me.Txtba.TabIndex = 7
        Me.Txtba.Text = ""
        '
        'LbL
        '
        Me.LbL.Location = New System.Drawing.Point(8, 75)
        Me.LbL.Name = "LbL"
        Me.LbL.Size = New System.Drawing.Size(25, 20)
        Me.LbL.TabIndex = 8
        Me.LbL.Text = "L"
        '
        'TxtL
        '
        Me.TxtL.Location = New System.Drawing.Point(35, 75)
        Me.TxtL.Name = "TxtL"
        Me.TxtL.Size = New System.Drawing.Size(55, 20)
        Me.TxtL.TabIndex = 9
        Me.TxtL.Text = ""
        '
        'LbE
        '
        Me.LbE.Location = New System.Drawing.Point(95, 25)
        Me.LbE.Name = "LbE"
        Me.LbE.Size = New System.Drawing.Size(25, 20)
        Me.LbE.TabIndex = 10
        Me.LbE.Text = "E"
        '
        'TxtE
        '
        Me.TxtE.Location = New System.Drawing.Point(120, 25)
        Me.TxtE.Name = "TxtE"
        Me.TxtE.Size = New System.Drawing.Size(55, 20)
        Me.TxtE.TabIndex = 11
        Me.TxtE.Text = ""
        '
        'LbI
        '
        Me.LbI.Location = New System.Drawing.Point(95, 50)
        Me.LbI.Name = "LbI"
        Me.LbI.Size = New System.Drawing.Size(25, 20)
        Me.LbI.TabIndex = 12
        Me.LbI.Text = "I"
        '
        'TxtI
        '
        Me.TxtI.Location = New System.Drawing.Point(120, 50)
        Me.TxtI.Name = "TxtI"
        Me.TxtI.Size = New System.Drawing.Size(55, 20)
        Me.TxtI.TabIndex = 13
        Me.TxtI.Text = ""
        '
        'Lbbx
        '
        Me.Lbbx.Location = New System.Drawing.Point(95, 75)
        Me.Lbbx.Name = "Lbbx"
        Me.Lbbx.Size = New System.Drawing.Size(25, 20)
        Me.Lbbx.TabIndex = 14
        Me.Lbbx.Text = "x"
        '
        'Txtbx
        '
        Me.Txtbx.Location = New System.Drawing.Point(120, 75)
        Me.Txtbx.Name = "Txtbx"
        Me.Txtbx.Size = New System.Drawing.Size(55, 20)
        Me.Txtbx.TabIndex = 15
        Me.Txtbx.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.TxtDispl, Me.Label4, Me.TxtXdispl})
        Me.GroupBox4.Location = New System.Drawing.Point(8, 170)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 80)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Results"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Displacement"
        '
        'TxtDispl
        '
        Me.TxtDispl.Location = New System.Drawing.Point(90, 24)
        Me.TxtDispl.Name = "TxtDispl"
        Me.TxtDispl.Size = New System.Drawing.Size(120, 20)
        Me.TxtDispl.TabIndex = 1
        Me.TxtDispl.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "at x"
        '
        'TxtXdispl
        '
        Me.TxtXdispl.Location = New System.Drawing.Point(90, 50)
        Me.TxtXdispl.Name = "TxtXdispl"
        Me.TxtXdispl.Size = New System.Drawing.Size(120, 20)
        Me.TxtXdispl.TabIndex = 3
        Me.TxtXdispl.Text = ""
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(256, 236)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 24)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Calculate"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(344, 236)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 24)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "End"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Select a case"
        '
        'ListBox3
        '
        Me.ListBox3.Location = New System.Drawing.Point(8, 28)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(240, 95)
        Me.ListBox3.TabIndex = 1
        Me.ListBox3.Items.AddRange(New Object() {"Pcr = PI^2 E I / (2 L)^2", "Pcr = PI^2 E I / (0.69 L)^2", "Pcr = PI^2 E I / (0.5 L)^2", "Pcr = PI^2 E I / L^2", "Pcr = PI^2 E I / (k L)^2, k 2 to 1 by y/L", "Pcr = PI^2 E I / (k L)^2, k 2 to 0.69 by y/L"})
        '
        'Pcbcase1
        '
        Me.Pcbcase1.Location = New System.Drawing.Point(256, 8)
        Me.Pcbcase1.Name = "Pcbcase1"
        Me.Pcbcase1.Size = New System.Drawing.Size(190, 110)
        Me.Pcbcase1.TabIndex = 2
        Me.Pcbcase1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pcbcase1.TabStop = False
        '
        'Pcbcase2
        '
        Me.Pcbcase2.Location = New System.Drawing.Point(256, 8)
        Me.Pcbcase2.Name = "Pcbcase2"
        Me.Pcbcase2.Size = New System.Drawing.Size(190, 110)
        Me.Pcbcase2.TabIndex = 3
        Me.Pcbcase2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pcbcase2.TabStop = False
        '
        'Pcbcase3
        '
        Me.Pcbcase3.Location = New System.Drawing.Point(256, 8)
        Me.Pcbcase3.Name = "Pcbcase3"
        Me.Pcbcase3.Size = New System.Drawing.Size(190, 110)
        Me.Pcbcase3.TabIndex = 4
        Me.Pcbcase3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pcbcase3.TabStop = False
        '
        'Pcbcase4
        '
        Me.Pcbcase4.Location = New System.Drawing.Point(256, 8)
        Me.Pcbcase4.Name = "Pcbcase4"
        Me.Pcbcase4.Size = New System.Drawing.Size(190, 110)
        Me.Pcbcase4.TabIndex = 5
        Me.Pcbcase4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pcbcase4.TabStop = False
        '
        'Pcbcase5
        '
        Me.Pcbcase5.Location = New System.Drawing.Point(256, 8)
        Me.Pcbcase5.Name = "Pcbcase5"
        Me.Pcbcase5.Size = New System.Drawing.Size(190, 110)
        Me.Pcbcase5.TabIndex = 6
        Me.Pcbcase5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pcbcase5.TabStop = False
        '
        'Pcbcase6
        '
        Me.Pcbcase6.Location = New System.Drawing.Point(256, 8)
        Me.Pcbcase6.Name = "Pcbcase6"
        Me.Pcbcase6.Size = New System.Drawing.Size(190, 110)
        Me.Pcbcase6.TabIndex = 7
        Me.Pcbcase6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pcbcase6.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.LbbL, Me.TxtbL, Me.LbbE, Me.TxtbE, Me.LbbI, Me.TxtbI, Me.Lbby, Me.Txtby})
        Me.GroupBox5.Location = New System.Drawing.Point(256, 124)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(190, 80)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Inputs"
        '
        'LbbL
        '
        Me.LbbL.Location = New System.Drawing.Point(8, 24)
        Me.LbbL.Name = "LbbL"
        Me.LbbL.Size = New System.Drawing.Size(25, 20)
        Me.LbbL.TabIndex = 0
        Me.LbbL.Text = "L"
        '
        'TxtbL
        '
        Me.TxtbL.Location = New System.Drawing.Point(35, 24)
        Me.TxtbL.Name = "TxtbL"
        Me.TxtbL.Size = New System.Drawing.Size(55, 20)
        Me.TxtbL.TabIndex = 1
        Me.TxtbL.Text = ""
        '
        'LbbE
        '
        Me.LbbE.Location = New System.Drawing.Point(8, 50)
        Me.LbbE.Name = "LbbE"
        Me.LbbE.Size = New System.Drawing.Size(25, 20)
        Me.LbbE.TabIndex = 2
        Me.LbbE.Text = "E"
        '
        'TxtbE
        '
        Me.TxtbE.Location = New System.Drawing.Point(35, 50)
        Me.TxtbE.Name = "TxtbE"
        Me.TxtbE.Size = New System.Drawing.Size(55, 20)
        Me.TxtbE.TabIndex = 3
        Me.TxtbE.Text = ""
        '
        'LbbI
        '
        Me.LbbI.Location = New System.Drawing.Point(95, 24)
        Me.LbbI.Name = "LbbI"
        Me.LbbI.Size = New System.Drawing.Size(25, 20)
        Me.LbbI.TabIndex = 4
        Me.LbbI.Text = "I"
        '
        'TxtbI
        '
        Me.TxtbI.Location = New System.Drawing.Point(120, 24)
        Me.TxtbI.Name = "TxtbI"
        Me.TxtbI.Size = New System.Drawing.Size(55, 20)
        Me.TxtbI.TabIndex = 5
        Me.TxtbI.Text = ""
        '
        'Lbby
        '
        Me.Lbby.Location = New System.Drawing.Point(95, 50)
        Me.Lbby.Name = "Lbby"
        Me.Lbby.Size = New System.Drawing.Size(25, 20)
        Me.Lbby.TabIndex = 6
        Me.Lbby.Text = "y"
        '
        'Txtby
        '
        Me.Txtby.Location = New System.Drawing.Point(120, 50)
        Me.Txtby.Name = "Txtby"
        Me.Txtby.Size = New System.Drawing.Size(55, 20)
        Me.Txtby.TabIndex = 7
        Me.Txtby.Text = ""
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label7, Me.TxtPcr})
        Me.GroupBox6.Location = New System.Drawing.Point(8, 132)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(240, 56)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Result"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Pcr"
        '
        'TxtPcr
        '
        Me.TxtPcr.Location = New System.Drawing.Point(40, 24)
        Me.TxtPcr.Name = "TxtPcr"
        Me.TxtPcr.Size = New System.Drawing.Size(120, 20)
        Me.TxtPcr.TabIndex = 1
        Me.TxtPcr.Text = ""
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(256, 212)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 24)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Calculate"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(140, 110)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(156, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(140, 110)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label8, Me.TxtAth, Me.Label9, Me.TxtEth, Me.Label10, Me.TxtSigma, Me.Label11, Me.TxtTi, Me.Label12, Me.TxtTf, Me.Label13, Me.TxtLth})
        Me.GroupBox7.Location = New System.Drawing.Point(8, 124)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(300, 110)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Inputs"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "A"
        '
        'TxtAth
        '
        Me.TxtAth.Location = New System.Drawing.Point(72, 24)
        Me.TxtAth.Name = "TxtAth"
        Me.TxtAth.Size = New System.Drawing.Size(70, 20)
        Me.TxtAth.TabIndex = 1
        Me.TxtAth.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 20)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "E"
        '
        'TxtEth
        '
        Me.TxtEth.Location = New System.Drawing.Point(72, 50)
        Me.TxtEth.Name = "TxtEth"
        Me.TxtEth.Size = New System.Drawing.Size(70, 20)
        Me.TxtEth.TabIndex = 3
        Me.TxtEth.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 20)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Sigma"
        '
        'TxtSigma
        '
        Me.TxtSigma.Location = New System.Drawing.Point(72, 76)
        Me.TxtSigma.Name = "TxtSigma"
        Me.TxtSigma.Size = New System.Drawing.Size(70, 20)
        Me.TxtSigma.TabIndex = 5
        Me.TxtSigma.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(150, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 20)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Tinitial"
        '
        'TxtTi
        '
        Me.TxtTi.Location = New System.Drawing.Point(214, 24)
        Me.TxtTi.Name = "TxtTi"
        Me.TxtTi.Size = New System.Drawing.Size(70, 20)
        Me.TxtTi.TabIndex = 7
        Me.TxtTi.Text = ""
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(150, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 20)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Tfinal"
        '
        'TxtTf
        '
        Me.TxtTf.Location = New System.Drawing.Point(214, 50)
        Me.TxtTf.Name = "TxtTf"
        Me.TxtTf.Size = New System.Drawing.Size(70, 20)
        Me.TxtTf.TabIndex = 9
        Me.TxtTf.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(150, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 20)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "L"
        '
        'TxtLth
        '
        Me.TxtLth.Location = New System.Drawing.Point(214, 76)
        Me.TxtLth.Name = "TxtLth"
        Me.TxtLth.Size = New System.Drawing.Size(70, 20)
        Me.TxtLth.TabIndex = 11
        Me.TxtLth.Text = ""
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label14, Me.TxtStrth, Me.Label15, Me.TxtFth})
        Me.GroupBox8.Location = New System.Drawing.Point(316, 124)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(210, 80)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Results"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Stress"
        '
        'TxtStrth
        '
        Me.TxtStrth.Location = New System.Drawing.Point(60, 24)
        Me.TxtStrth.Name = "TxtStrth"
        Me.TxtStrth.Size = New System.Drawing.Size(130, 20)
        Me.TxtStrth.TabIndex = 1
        Me.TxtStrth.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 20)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Force"
        '
        'TxtFth
        '
        Me.TxtFth.Location = New System.Drawing.Point(60, 50)
        Me.TxtFth.Name = "TxtFth"
        Me.TxtFth.Size = New System.Drawing.Size(130, 20)
        Me.TxtFth.TabIndex = 3
        Me.TxtFth.Text = ""
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(316, 212)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 24)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Calculate"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnRoundb, Me.RadioButton1, Me.RadioButton2})
        Me.GroupBox9.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(200, 96)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Mode"
        '
        'BtnRoundb
        '
        Me.BtnRoundb.Location = New System.Drawing.Point(8, 20)
        Me.BtnRoundb.Name = "BtnRoundb"
        Me.BtnRoundb.Size = New System.Drawing.Size(180, 20)
        Me.BtnRoundb.TabIndex = 0
        Me.BtnRoundb.Text = "Round bar (D)"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(8, 44)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(180, 20)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "Any section (I)"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(8, 68)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(180, 20)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "Thin-walled closed section"
        '
        'PcTr1
        '
        Me.PcTr1.Location = New System.Drawing.Point(216, 8)
        Me.PcTr1.Name = "PcTr1"
        Me.PcTr1.Size = New System.Drawing.Size(190, 96)
        Me.PcTr1.TabIndex = 1
        Me.PcTr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcTr1.TabStop = False
        '
        'PcTr2
        '
        Me.PcTr2.Location = New System.Drawing.Point(216, 8)
        Me.PcTr2.Name = "PcTr2"
        Me.PcTr2.Size = New System.Drawing.Size(190, 96)
        Me.PcTr2.TabIndex = 2
        Me.PcTr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcTr2.TabStop = False
        '
        'PcTr3
        '
        Me.PcTr3.Location = New System.Drawing.Point(216, 8)
        Me.PcTr3.Name = "PcTr3"
        Me.PcTr3.Size = New System.Drawing.Size(190, 96)
        Me.PcTr3.TabIndex = 3
        Me.PcTr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcTr3.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.AddRange(New System.Windows.Forms.Control() {Me.LbDtr, Me.TxtDtr, Me.LbLtr, Me.TxtLtr, Me.LbAlpha, Me.TxtAlpha, Me.LbTtr, Me.TxtTtr, Me.LbItr, Me.TxtItr, Me.LbGtr, Me.TxtGtr, Me.LbAtr, Me.TxtAtr, Me.Lbtstr})
        Me.GroupBox10.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(176, 96)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Inputs"
        '
        'LbDtr
        '
        Me.LbDtr.Location = New System.Drawing.Point(8, 16)
        Me.LbDtr.Name = "LbDtr"
        Me.LbDtr.Size = New System.Drawing.Size(40, 20)
        Me.LbDtr.TabIndex = 0
        Me.LbDtr.Text = "D"
        '
        'TxtDtr
        '
        Me.TxtDtr.Location = New System.Drawing.Point(50, 16)
        Me.TxtDtr.Name = "TxtDtr"
        Me.TxtDtr.Size = New System.Drawing.Size(40, 20)
        Me.TxtDtr.TabIndex = 1
        Me.TxtDtr.Text = ""
        '
        'LbLtr
        '
        Me.LbLtr.Location = New System.Drawing.Point(8, 40)
        Me.LbLtr.Name = "LbLtr"
        Me.LbLtr.Size = New System.Drawing.Size(40, 20)
        Me.LbLtr.TabIndex = 2
        Me.LbLtr.Text = "L"
        '
        'TxtLtr
        '
        Me.TxtLtr.Location = New System.Drawing.Point(50, 40)
        Me.TxtLtr.Name = "TxtLtr"
        Me.TxtLtr.Size = New System.Drawing.Size(40, 20)
        Me.TxtLtr.TabIndex = 3
        Me.TxtLtr.Text = ""
        '
        'LbAlpha
        '
        Me.LbAlpha.Location = New System.Drawing.Point(8, 64)
        Me.LbAlpha.Name = "LbAlpha"
        Me.LbAlpha.Size = New System.Drawing.Size(40, 20)
        Me.LbAlpha.TabIndex = 4
        Me.LbAlpha.Text = "Alpha"
        '
        'TxtAlpha
        '
        Me.TxtAlpha.Location = New System.Drawing.Point(50, 64)
        Me.TxtAlpha.Name = "TxtAlpha"
        Me.TxtAlpha.Size = New System.Drawing.Size(40, 20)
        Me.TxtAlpha.TabIndex = 5
        Me.TxtAlpha.Text = ""
        '
        'LbTtr
        '
        Me.LbTtr.Location = New System.Drawing.Point(96, 16)
        Me.LbTtr.Name = "LbTtr"
        Me.LbTtr.Size = New System.Drawing.Size(30, 20)
        Me.LbTtr.TabIndex = 6
        Me.LbTtr.Text = "T"
        '
        'TxtTtr
        '
        Me.TxtTtr.Location = New System.Drawing.Point(128, 16)
        Me.TxtTtr.Name = "TxtTtr"
        Me.TxtTtr.Size = New System.Drawing.Size(40, 20)
        Me.TxtTtr.TabIndex = 7
        Me.TxtTtr.Text = ""
        '
        'LbItr
        '
        Me.LbItr.Location = New System.Drawing.Point(96, 40)
        Me.LbItr.Name = "LbItr"
        Me.LbItr.Size = New System.Drawing.Size(30, 20)
        Me.LbItr.TabIndex = 8
        Me.LbItr.Text = "I"
        '
        'TxtItr
        '
        Me.TxtItr.Location = New System.Drawing.Point(128, 40)
        Me.TxtItr.Name = "TxtItr"
        Me.TxtItr.Size = New System.Drawing.Size(40, 20)
        Me.TxtItr.TabIndex = 9
        Me.TxtItr.Text = ""
        '
        'LbGtr
        '
        Me.LbGtr.Location = New System.Drawing.Point(96, 64)
        Me.LbGtr.Name = "LbGtr"
        Me.LbGtr.Size = New System.Drawing.Size(30, 20)
        Me.LbGtr.TabIndex = 10
        Me.LbGtr.Text = "G"
        '
        'TxtGtr
        '
        Me.TxtGtr.Location = New System.Drawing.Point(128, 64)
        Me.TxtGtr.Name = "TxtGtr"
        Me.TxtGtr.Size = New System.Drawing.Size(40, 20)
        Me.TxtGtr.TabIndex = 11
        Me.TxtGtr.Text = ""
        '
        'LbAtr
        '
        Me.LbAtr.Location = New System.Drawing.Point(8, 16)
        Me.LbAtr.Name = "LbAtr"
        Me.LbAtr.Size = New System.Drawing.Size(40, 20)
        Me.LbAtr.TabIndex = 12
        Me.LbAtr.Text = "A"
        '
        'TxtAtr
        '
        Me.TxtAtr.Location = New System.Drawing.Point(50, 16)
        Me.TxtAtr.Name = "TxtAtr"
        Me.TxtAtr.Size = New System.Drawing.Size(40, 20)
        Me.TxtAtr.TabIndex = 13
        Me.TxtAtr.Text = ""
        '
        'Lbtstr
        '
        Me.Lbtstr.Location = New System.Drawing.Point(8, 40)
        Me.Lbtstr.Name = "Lbtstr"
        Me.Lbtstr.Size = New System.Drawing.Size(40, 20)
        Me.Lbtstr.TabIndex = 14
        Me.Lbtstr.Text = "t"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.AddRange(New System.Windows.Forms.Control() {Me.LbTtrc, Me.TxtTtrc, Me.LbAlphac, Me.TxtAlphac, Me.LbStress, Me.TxtStress})
        Me.GroupBox11.Location = New System.Drawing.Point(192, 112)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(214, 56)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Results"
        '
        'LbTtrc
        '
        Me.LbTtrc.Location = New System.Drawing.Point(32, 24)
        Me.LbTtrc.Name = "LbTtrc"
        Me.LbTtrc.Size = New System.Drawing.Size(40, 20)
        Me.LbTtrc.TabIndex = 0
        Me.LbTtrc.Text = "T"
        '
        'TxtTtrc
        '
        Me.TxtTtrc.Location = New System.Drawing.Point(75, 24)
        Me.TxtTtrc.Name = "TxtTtrc"
        Me.TxtTtrc.Size = New System.Drawing.Size(110, 20)
        Me.TxtTtrc.TabIndex = 1
        Me.TxtTtrc.Text = ""
        '
        'LbAlphac
        '
        Me.LbAlphac.Location = New System.Drawing.Point(32, 24)
        Me.LbAlphac.Name = "LbAlphac"
        Me.LbAlphac.Size = New System.Drawing.Size(54, 20)
        Me.LbAlphac.TabIndex = 2
        Me.LbAlphac.Text = "Alpha"
        '
        'TxtAlphac
        '
        Me.TxtAlphac.Location = New System.Drawing.Point(88, 24)
        Me.TxtAlphac.Name = "TxtAlphac"
        Me.TxtAlphac.Size = New System.Drawing.Size(110, 20)
        Me.TxtAlphac.TabIndex = 3
        Me.TxtAlphac.Text = ""
        '
        'LbStress
        '
        Me.LbStress.Location = New System.Drawing.Point(32, 24)
        Me.LbStress.Name = "LbStress"
        Me.LbStress.Size = New System.Drawing.Size(46, 20)
        Me.LbStress.TabIndex = 4
        Me.LbStress.Text = "Stress"
        '
        'TxtStress
        '
        Me.TxtStress.Location = New System.Drawing.Point(80, 24)
        Me.TxtStress.Name = "TxtStress"
        Me.TxtStress.Size = New System.Drawing.Size(110, 20)
        Me.TxtStress.TabIndex = 5
        Me.TxtStress.Text = ""
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(192, 184)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 24)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Calculate"
        '
        'pr
        '
        Me.pr.Controls.AddRange(New System.Windows.Forms.Control() {Me.LbDone, Me.TxtDone, Me.LbDtwo, Me.TxtDtwo, Me.LbDthree, Me.TxtDthree, Me.LbDelta, Me.TxtDelta, Me.LbLpress, Me.TxtLpress, Me.LbEouter, Me.TxtEouter, Me.LbEinner, Me.TxtEinner, Me.LbMuouter, Me.TxtMuouter, Me.LbMuinner, Me.TxtMuinner, Me.Lbf, Me.Txtf})
        Me.pr.Location = New System.Drawing.Point(8, 8)
        Me.pr.Name = "pr"
        Me.pr.Size = New System.Drawing.Size(300, 160)
        Me.pr.TabIndex = 0
        Me.pr.TabStop = False
        Me.pr.Text = "Inputs"
        '
        'LbDone
        '
        Me.LbDone.Location = New System.Drawing.Point(8, 24)
        Me.LbDone.Name = "LbDone"
        Me.LbDone.Size = New System.Drawing.Size(60, 20)
        Me.LbDone.TabIndex = 0
        Me.LbDone.Text = "Done"
        '
        'TxtDone
        '
        Me.TxtDone.Location = New System.Drawing.Point(72, 24)
        Me.TxtDone.Name = "TxtDone"
        Me.TxtDone.Size = New System.Drawing.Size(70, 20)
        Me.TxtDone.TabIndex = 1
        Me.TxtDone.Text = ""
        '
        'LbDtwo
        '
        Me.LbDtwo.Location = New System.Drawing.Point(8, 50)
        Me.LbDtwo.Name = "LbDtwo"
        Me.LbDtwo.Size = New System.Drawing.Size(60, 20)
        Me.LbDtwo.TabIndex = 2
        Me.LbDtwo.Text = "Dtwo"
        '
        'TxtDtwo
        '
        Me.TxtDtwo.Location = New System.Drawing.Point(72, 50)
        Me.TxtDtwo.Name = "TxtDtwo"
        Me.TxtDtwo.Size = New System.Drawing.Size(70, 20)
        Me.TxtDtwo.TabIndex = 3
        Me.TxtDtwo.Text = ""
        '
        'LbDthree
        '
        Me.LbDthree.Location = New System.Drawing.Point(8, 76)
        Me.LbDthree.Name = "LbDthree"
        Me.LbDthree.Size = New System.Drawing.Size(60, 20)
        Me.LbDthree.TabIndex = 4
        Me.LbDthree.Text = "Dthree"
        '
        'TxtDthree
        '
        Me.TxtDthree.Location = New System.Drawing.Point(72, 76)
        Me.TxtDthree.Name = "TxtDthree"
        Me.TxtDthree.Size = New System.Drawing.Size(70, 20)
        Me.TxtDthree.TabIndex = 5
        Me.TxtDthree.Text = ""
        '
        'LbDelta
        '
        Me.LbDelta.Location = New System.Drawing.Point(8, 102)
        Me.LbDelta.Name = "LbDelta"
        Me.LbDelta.Size = New System.Drawing.Size(60, 20)
        Me.LbDelta.TabIndex = 6
        Me.LbDelta.Text = "Delta"
        '
        'TxtDelta
        '
        Me.TxtDelta.Location = New System.Drawing.Point(72, 102)
        Me.TxtDelta.Name = "TxtDelta"
        Me.TxtDelta.Size = New System.Drawing.Size(70, 20)
        Me.TxtDelta.TabIndex = 7
        Me.TxtDelta.Text = ""
        '
        'LbLpress
        '
        Me.LbLpress.Location = New System.Drawing.Point(8, 128)
        Me.LbLpress.Name = "LbLpress"
        Me.LbLpress.Size = New System.Drawing.Size(60, 20)
        Me.LbLpress.TabIndex = 8
        Me.LbLpress.Text = "Lpress"
        '
        'TxtLpress
        '
        Me.TxtLpress.Location = New System.Drawing.Point(72, 128)
        Me.TxtLpress.Name = "TxtLpress"
        Me.TxtLpress.Size = New System.Drawing.Size(70, 20)
        Me.TxtLpress.TabIndex = 9
        Me.TxtLpress.Text = ""
        '
        'LbEouter
        '
        Me.LbEouter.Location = New System.Drawing.Point(150, 24)
        Me.LbEouter.Name = "LbEouter"
        Me.LbEouter.Size = New System.Drawing.Size(60, 20)
        Me.LbEouter.TabIndex = 10
        Me.LbEouter.Text = "Eouter"
        '
        'TxtEouter
        '
        Me.TxtEouter.Location = New System.Drawing.Point(214, 24)
        Me.TxtEouter.Name = "TxtEouter"
        Me.TxtEouter.Size = New System.Drawing.Size(70, 20)
        Me.TxtEouter.TabIndex = 11
        Me.TxtEouter.Text = ""
        '
        'LbEinner
        '
        Me.LbEinner.Location = New System.Drawing.Point(150, 50)
        Me.LbEinner.Name = "LbEinner"
        Me.LbEinner.Size = New System.Drawing.Size(60, 20)
        Me.LbEinner.TabIndex = 12
        Me.LbEinner.Text = "Einner"
        '
        'TxtEinner
        '
        Me.TxtEinner.Location = New System.Drawing.Point(214, 50)
        Me.TxtEinner.Name = "TxtEinner"
        Me.TxtEinner.Size = New System.Drawing.Size(70, 20)
        Me.TxtEinner.TabIndex = 13
        Me.TxtEinner.Text = ""
        '
        'LbMuouter
        '
        Me.LbMuouter.Location = New System.Drawing.Point(150, 76)
        Me.LbMuouter.Name = "LbMuouter"
        Me.LbMuouter.Size = New System.Drawing.Size(60, 20)
        Me.LbMuouter.TabIndex = 14
        Me.LbMuouter.Text = "Muouter"
        '
        'TxtMuouter
        '
        Me.TxtMuouter.Location = New System.Drawing.Point(214, 76)
        Me.TxtMuouter.Name = "TxtMuouter"
        Me.TxtMuouter.Size = New System.Drawing.Size(70, 20)
        Me.TxtMuouter.TabIndex = 15
        Me.TxtMuouter.Text = ""
        '
        'LbMuinner
        '
        Me.LbMuinner.Location = New System.Drawing.Point(150, 102)
        Me.LbMuinner.Name = "LbMuinner"
        Me.LbMuinner.Size = New System.Drawing.Size(60, 20)
        Me.LbMuinner.TabIndex = 16
        Me.LbMuinner.Text = "Muinner"
        '
        'TxtMuinner
        '
        Me.TxtMuinner.Location = New System.Drawing.Point(214, 102)
        Me.TxtMuinner.Name = "TxtMuinner"
        Me.TxtMuinner.Size = New System.Drawing.Size(70, 20)
        Me.TxtMuinner.TabIndex = 17
        Me.TxtMuinner.Text = ""
        '
        'Lbf
        '
        Me.Lbf.Location = New System.Drawing.Point(150, 128)
        Me.Lbf.Name = "Lbf"
        Me.Lbf.Size = New System.Drawing.Size(60, 20)
        Me.Lbf.TabIndex = 18
        Me.Lbf.Text = "f"
        '
        'Txtf
        '
        Me.Txtf.Location = New System.Drawing.Point(214, 128)
        Me.Txtf.Name = "Txtf"
        Me.Txtf.Size = New System.Drawing.Size(70, 20)
        Me.Txtf.TabIndex = 19
        Me.Txtf.Text = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(320, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 20)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Cp"
        '
        'TxtCp
        '
        Me.TxtCp.Location = New System.Drawing.Point(352, 24)
        Me.TxtCp.Name = "TxtCp"
        Me.TxtCp.Size = New System.Drawing.Size(110, 20)
        Me.TxtCp.TabIndex = 2
        Me.TxtCp.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(320, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 20)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Pf"
        '
        'TxtPf
        '
        Me.TxtPf.Location = New System.Drawing.Point(352, 50)
        Me.TxtPf.Name = "TxtPf"
        Me.TxtPf.Size = New System.Drawing.Size(110, 20)
        Me.TxtPf.TabIndex = 4
        Me.TxtPf.Text = ""
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(320, 84)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 24)
        Me.Button7.TabIndex = 5
        Me.Button7.Text = "Calculate"
        '
        'Form1
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 316)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1})
        Me.Name = "Form1"
        Me.Text = "Mechanical Design Calculations"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.pr.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
