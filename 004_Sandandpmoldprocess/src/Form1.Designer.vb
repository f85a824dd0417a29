Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LbDM As System.Windows.Forms.Label
    Friend WithEvents LbDRC As System.Windows.Forms.Label
    Friend WithEvents TxtDRC As System.Windows.Forms.TextBox
    Friend WithEvents TxtHRPB As System.Windows.Forms.TextBox
    Friend WithEvents LbHRPB As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtDM As System.Windows.Forms.TextBox
    Friend WithEvents TxtCW As System.Windows.Forms.TextBox
    Friend WithEvents TxtWT As System.Windows.Forms.TextBox
    Friend WithEvents TxtCH As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents LbGV As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtGA As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LbMF As System.Windows.Forms.Label
    Friend WithEvents TxtMFT As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtAFT As System.Windows.Forms.TextBox
    Friend WithEvents TxtMF As System.Windows.Forms.TextBox
    Friend WithEvents LbGA As System.Windows.Forms.Label
    Friend WithEvents TxtGV As System.Windows.Forms.TextBox
    Friend WithEvents LbCW As System.Windows.Forms.Label
    Friend WithEvents LbWT As System.Windows.Forms.Label
    Friend WithEvents LbCH As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TxtDRC = New System.Windows.Forms.TextBox
        Me.LbDRC = New System.Windows.Forms.Label
        Me.TxtHRPB = New System.Windows.Forms.TextBox
        Me.LbHRPB = New System.Windows.Forms.Label
        Me.TxtDM = New System.Windows.Forms.TextBox
        Me.LbDM = New System.Windows.Forms.Label
        Me.TxtGA = New System.Windows.Forms.TextBox
        Me.LbGA = New System.Windows.Forms.Label
        Me.TxtCH = New System.Windows.Forms.TextBox
        Me.LbCH = New System.Windows.Forms.Label
        Me.TxtWT = New System.Windows.Forms.TextBox
        Me.LbWT = New System.Windows.Forms.Label
        Me.TxtCW = New System.Windows.Forms.TextBox
        Me.LbCW = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TxtGV = New System.Windows.Forms.TextBox
        Me.LbGV = New System.Windows.Forms.Label
        Me.TxtMF = New System.Windows.Forms.TextBox
        Me.LbMF = New System.Windows.Forms.Label
        Me.TxtAFT = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TxtMFT = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtDRC, Me.LbDRC, Me.TxtHRPB, Me.LbHRPB, Me.TxtDM, Me.LbDM, Me.TxtGA, Me.LbGA, Me.TxtCH, Me.LbCH, Me.TxtWT, Me.LbWT, Me.TxtCW, Me.LbCW})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 272)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input Parameters"
        '
        'TxtDRC
        '
        Me.TxtDRC.Location = New System.Drawing.Point(160, 240)
        Me.TxtDRC.Name = "TxtDRC"
        Me.TxtDRC.Size = New System.Drawing.Size(50, 20)
        Me.TxtDRC.TabIndex = 16
        Me.TxtDRC.Text = ""
        Me.TxtDRC.Visible = False
        '
        'LbDRC
        '
        Me.LbDRC.Location = New System.Drawing.Point(8, 240)
        Me.LbDRC.Name = "LbDRC"
        Me.LbDRC.Size = New System.Drawing.Size(150, 30)
        Me.LbDRC.TabIndex = 15
        Me.LbDRC.Visible = False
        '
        'TxtHRPB
        '
        Me.TxtHRPB.Location = New System.Drawing.Point(160, 200)
        Me.TxtHRPB.Name = "TxtHRPB"
        Me.TxtHRPB.Size = New System.Drawing.Size(50, 20)
        Me.TxtHRPB.TabIndex = 14
        Me.TxtHRPB.Text = ""
        '
        'LbHRPB
        '
        Me.LbHRPB.Location = New System.Drawing.Point(8, 200)
        Me.LbHRPB.Name = "LbHRPB"
        Me.LbHRPB.Size = New System.Drawing.Size(150, 30)
        Me.LbHRPB.TabIndex = 13
        '
        'TxtDM
        '
        Me.TxtDM.Location = New System.Drawing.Point(160, 165)
        Me.TxtDM.Name = "TxtDM"
        Me.TxtDM.Size = New System.Drawing.Size(50, 20)
        Me.TxtDM.TabIndex = 12
        Me.TxtDM.Text = ""
        '
        'LbDM
        '
        Me.LbDM.Location = New System.Drawing.Point(8, 160)
        Me.LbDM.Name = "LbDM"
        Me.LbDM.Size = New System.Drawing.Size(150, 25)
        Me.LbDM.TabIndex = 11
        '
        'TxtGA
        '
        Me.TxtGA.Location = New System.Drawing.Point(160, 136)
        Me.TxtGA.Name = "TxtGA"
        Me.TxtGA.Size = New System.Drawing.Size(50, 20)
        Me.TxtGA.TabIndex = 8
        Me.TxtGA.Text = ""
        '
        'LbGA
        '
        Me.LbGA.Location = New System.Drawing.Point(8, 135)
        Me.LbGA.Name = "LbGA"
        Me.LbGA.Size = New System.Drawing.Size(100, 25)
        Me.LbGA.TabIndex = 7
        '
        'TxtCH
        '
        Me.TxtCH.Location = New System.Drawing.Point(160, 100)
        Me.TxtCH.Name = "TxtCH"
        Me.TxtCH.Size = New System.Drawing.Size(50, 20)
        Me.TxtCH.TabIndex = 6
        Me.TxtCH.Text = ""
        '
        'LbCH
        '
        Me.LbCH.Location = New System.Drawing.Point(8, 100)
        Me.LbCH.Name = "LbCH"
        Me.LbCH.Size = New System.Drawing.Size(150, 25)
        Me.LbCH.TabIndex = 5
        '
        'TxtWT
        '
        Me.TxtWT.Location = New System.Drawing.Point(160, 60)
        Me.TxtWT.Name = "TxtWT"
        Me.TxtWT.Size = New System.Drawing.Size(50, 20)
        Me.TxtWT.TabIndex = 4
        Me.TxtWT.Text = ""
        '
        'LbWT
        '
        Me.LbWT.Location = New System.Drawing.Point(8, 60)
        Me.LbWT.Name = "LbWT"
        Me.LbWT.Size = New System.Drawing.Size(150, 30)
        Me.LbWT.TabIndex = 3
        '
        'TxtCW
        '
        Me.TxtCW.Location = New System.Drawing.Point(160, 20)
        Me.TxtCW.Name = "TxtCW"
        Me.TxtCW.Size = New System.Drawing.Size(50, 20)
        Me.TxtCW.TabIndex = 2
        Me.TxtCW.Text = ""
        '
        'LbCW
        '
        Me.LbCW.Location = New System.Drawing.Point(8, 20)
        Me.LbCW.Name = "LbCW"
        Me.LbCW.Size = New System.Drawing.Size(150, 30)
        Me.LbCW.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton2, Me.RadioButton1})
        Me.GroupBox2.Location = New System.Drawing.Point(240, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 80)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Units"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(8, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "SI"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(8, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "English"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton4, Me.RadioButton3})
        Me.GroupBox3.Location = New System.Drawing.Point(0, 280)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(136, 82)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Type of Mould"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(8, 50)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(100, 25)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.Text = "Permanent"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.Text = "Sand"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton7, Me.RadioButton6, Me.RadioButton5})
        Me.GroupBox4.Location = New System.Drawing.Point(0, 368)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(136, 105)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Type of Gating System"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(8, 75)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(100, 25)
        Me.RadioButton7.TabIndex = 2
        Me.RadioButton7.Text = "Combination"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(8, 45)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(100, 25)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.Text = "Top"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(8, 16)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(100, 25)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = "Bottom"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtGV, Me.LbGV, Me.TxtMF, Me.LbMF, Me.TxtAFT, Me.Label6, Me.TxtMFT, Me.Label5})
        Me.GroupBox5.Location = New System.Drawing.Point(240, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(232, 144)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Calculated Parameters"
        '
        'TxtGV
        '
        Me.TxtGV.Enabled = False
        Me.TxtGV.Location = New System.Drawing.Point(175, 112)
        Me.TxtGV.Name = "TxtGV"
        Me.TxtGV.Size = New System.Drawing.Size(50, 20)
        Me.TxtGV.TabIndex = 7
        Me.TxtGV.Text = ""
        '
        'LbGV
        '
        Me.LbGV.Location = New System.Drawing.Point(8, 112)
        Me.LbGV.Name = "LbGV"
        Me.LbGV.Size = New System.Drawing.Size(152, 24)
        Me.LbGV.TabIndex = 6
        '
        'TxtMF
        '
        Me.TxtMF.Enabled = False
        Me.TxtMF.Location = New System.Drawing.Point(175, 80)
        Me.TxtMF.Name = "TxtMF"
        Me.TxtMF.Size = New System.Drawing.Size(50, 20)
        Me.TxtMF.TabIndex = 5
        Me.TxtMF.Text = ""
        '
        'LbMF
        '
        Me.LbMF.Location = New System.Drawing.Point(8, 80)
        Me.LbMF.Name = "LbMF"
        Me.LbMF.Size = New System.Drawing.Size(150, 24)
        Me.LbMF.TabIndex = 4
        '
        'TxtAFT
        '
        Me.TxtAFT.Enabled = False
        Me.TxtAFT.Location = New System.Drawing.Point(175, 48)
        Me.TxtAFT.Name = "TxtAFT"
        Me.TxtAFT.Size = New System.Drawing.Size(50, 20)
        Me.TxtAFT.TabIndex = 3
        Me.TxtAFT.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 24)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Actual Fill Time (sec)"
        '
        'TxtMFT
        '
        Me.TxtMFT.Enabled = False
        Me.TxtMFT.Location = New System.Drawing.Point(175, 16)
        Me.TxtMFT.Name = "TxtMFT"
        Me.TxtMFT.Size = New System.Drawing.Size(50, 20)
        Me.TxtMFT.TabIndex = 1
        Me.TxtMFT.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 25)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Maximum Fill Time (sec)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(376, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 24)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "&Calculate"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(376, 184)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 24)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "&Clear"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(376, 208)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 24)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "&End"
        '
        'Form1
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 485)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button3, Me.Button2, Me.Button1, Me.GroupBox5, Me.GroupBox4, Me.GroupBox3, Me.GroupBox2, Me.GroupBox1})
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Sand and Permanent mold Process Calculation"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
