Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'OutputmLb
        '
        Me.OutputmLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputmLb.TabIndex = 21
        '
        'InputmLb
        '
        Me.InputmLb.Location = New System.Drawing.Point(136, 200)
        Me.InputmLb.Name = "InputmLb"
        Me.InputmLb.Size = New System.Drawing.Size(56, 23)
        Me.InputmLb.TabIndex = 20
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(160, 240)
        Me.Button19.Name = "Button19"
        Me.Button19.TabIndex = 19
        Me.Button19.Text = "Convert"
        '
        'OutputmTxt
        '
        Me.OutputmTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputmTxt.Name = "OutputmTxt"
        Me.OutputmTxt.ReadOnly = True
        Me.OutputmTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputmTxt.TabIndex = 18
        Me.OutputmTxt.Text = ""
        '
        'InputmTxt
        '
        Me.InputmTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputmTxt.Name = "InputmTxt"
        Me.InputmTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputmTxt.TabIndex = 17
        Me.InputmTxt.Text = ""
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputmLis})
        Me.GroupBox37.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox37.TabIndex = 16
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Output"
        '
        'OutputmLis
        '
        Me.OutputmLis.AllowDrop = True
        Me.OutputmLis.Items.AddRange(New Object() {"lb", "kg", "g", "US ton", "UK ton", "metric ton", "Ounces", "Ounces (Troy)", "slug", "carat"})
        Me.OutputmLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputmLis.Name = "OutputmLis"
        Me.OutputmLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputmLis.TabIndex = 0
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputmLis})
        Me.GroupBox38.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox38.TabIndex = 15
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Input"
        '
        'InputmLis
        '
        Me.InputmLis.Items.AddRange(New Object() {"lb", "kg", "g", "US ton", "UK ton", "metric ton", "Ounces", "Ounces (Troy)", "slug", "carat"})
        Me.InputmLis.Location = New System.Drawing.Point(8, 16)
        Me.InputmLis.Name = "InputmLis"
        Me.InputmLis.Size = New System.Drawing.Size(150, 147)
        Me.InputmLis.TabIndex = 0
        '
        'MassFlow
        '
        Me.MassFlow.AutoScroll = True
        Me.MassFlow.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputmfLb, Me.InputmfLb, Me.Button11, Me.OutputmfTxt, Me.InputmfTxt, Me.GroupBox21, Me.GroupBox22})
        Me.MassFlow.Location = New System.Drawing.Point(4, 58)
        Me.MassFlow.Name = "MassFlow"
        Me.MassFlow.Size = New System.Drawing.Size(402, 358)
        Me.MassFlow.TabIndex = 8
        Me.MassFlow.Text = "Mass Flow"
        '
        'OutputmfLb
        '
        Me.OutputmfLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputmfLb.Name = "OutputmfLb"
        Me.OutputmfLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputmfLb.TabIndex = 47
        '
        'InputmfLb
        '
        Me.InputmfLb.Location = New System.Drawing.Point(136, 200)
        Me.InputmfLb.Name = "InputmfLb"
        Me.InputmfLb.Size = New System.Drawing.Size(56, 23)
        Me.InputmfLb.TabIndex = 46
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(160, 240)
        Me.Button11.Name = "Button11"
        Me.Button11.TabIndex = 45
        Me.Button11.Text = "Convert"
        '
        'OutputmfTxt
        '
        Me.OutputmfTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputmfTxt.Name = "OutputmfTxt"
        Me.OutputmfTxt.ReadOnly = True
        Me.OutputmfTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputmfTxt.TabIndex = 44
        Me.OutputmfTxt.Text = ""
        '
        'InputmfTxt
        '
        Me.InputmfTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputmfTxt.Name = "InputmfTxt"
        Me.InputmfTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputmfTxt.TabIndex = 43
        Me.InputmfTxt.Text = ""
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputmfLis})
        Me.GroupBox21.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox21.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox21.TabIndex = 41
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Input"
        '
        'InputmfLis
        '
        Me.InputmfLis.Items.AddRange(New Object() {"lb/h", "lb/min", "lb/s", "kg/h", "kg/min", "kg/s", "US ton/h", "UK ton/h"})
        Me.InputmfLis.Location = New System.Drawing.Point(8, 16)
        Me.InputmfLis.Name = "InputmfLis"
        Me.InputmfLis.Size = New System.Drawing.Size(150, 147)
        Me.InputmfLis.TabIndex = 0
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputmfLis})
        Me.GroupBox22.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox22.TabIndex = 42
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Output"
        '
        'OutputmfLis
        '
        Me.OutputmfLis.Items.AddRange(New Object() {"lb/h", "lb/min", "lb/s", "kg/h", "kg/min", "kg/s", "US ton/h", "UK ton/h"})
        Me.OutputmfLis.Location = New System.Drawing.Point(8, 16)
        Me.OutputmfLis.Name = "OutputmfLis"
        Me.OutputmfLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputmfLis.TabIndex = 0
        '
        'Momentum
        '
        Me.Momentum.AutoScroll = True
        Me.Momentum.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputmoLb, Me.InputmoLb, Me.Button20, Me.OutputmoTxt, Me.InputmoTxt, Me.GroupBox39, Me.GroupBox40})
        Me.Momentum.Location = New System.Drawing.Point(4, 58)
        Me.Momentum.Name = "Momentum"
        Me.Momentum.Size = New System.Drawing.Size(402, 358)
        Me.Momentum.TabIndex = 19
        Me.Momentum.Text = "Momentum"
        '
        'OutputmoLb
        '
        Me.OutputmoLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputmoLb.Name = "OutputmoLb"
        Me.OutputmoLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputmoLb.TabIndex = 28
        '
        'InputmoLb
        '
        Me.InputmoLb.Location = New System.Drawing.Point(136, 200)
        Me.InputmoLb.Name = "InputmoLb"
        Me.InputmoLb.Size = New System.Drawing.Size(56, 23)
        Me.InputmoLb.TabIndex = 27
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(160, 240)
        Me.Button20.Name = "Button20"
        Me.Button20.TabIndex = 26
        Me.Button20.Text = "Convert"
        '
        'OutputmoTxt
        '
        Me.OutputmoTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputmoTxt.Name = "OutputmoTxt"
        Me.OutputmoTxt.ReadOnly = True
        Me.OutputmoTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputmoTxt.TabIndex = 25
        Me.OutputmoTxt.Text = ""
        '
        'InputmoTxt
        '
        Me.InputmoTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputmoTxt.Name = "InputmoTxt"
        Me.InputmoTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputmoTxt.TabIndex = 24
        Me.InputmoTxt.Text = ""
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputmoLis})
        Me.GroupBox39.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox39.TabIndex = 22
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Input"
        '
        'InputmoLis
        '
        Me.InputmoLis.Items.AddRange(New Object() {"lb.ft/h", "lb.ft/s", "lb.in/s", "kg.m/h", "kg.m/s", "g.cm/s"})
        Me.InputmoLis.Location = New System.Drawing.Point(8, 16)
        Me.InputmoLis.Name = "InputmoLis"
        Me.InputmoLis.Size = New System.Drawing.Size(150, 147)
        Me.InputmoLis.TabIndex = 0
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputmoLis})
        Me.GroupBox40.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox40.TabIndex = 23
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Output"
        '
        'OutputmoLis
        '
        Me.OutputmoLis.AllowDrop = True
        Me.OutputmoLis.Items.AddRange(New Object() {"lb.ft/h", "lb.ft/s", "lb.in/s", "kg.m/h", "kg.m/s", "g.cm/s"})
        Me.OutputmoLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputmoLis.Name = "OutputmoLis"
        Me.OutputmoLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputmoLis.TabIndex = 0
        '
        'MomentInertia
        '
        Me.MomentInertia.AutoScroll = True
        Me.MomentInertia.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputmiLb, Me.InputmiLb, Me.Button21, Me.OutputmiTxt, Me.InputmiTxt, Me.GroupBox41, Me.GroupBox42})
        Me.MomentInertia.Location = New System.Drawing.Point(4, 58)
        Me.MomentInertia.Name = "MomentInertia"
        Me.MomentInertia.Size = New System.Drawing.Size(402, 358)
        Me.MomentInertia.TabIndex = 18
        Me.MomentInertia.Text = "Moment of Inertia"
        '
        'OutputmiLb
        '
        Me.OutputmiLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputmiLb.Name = "OutputmiLb"
        Me.OutputmiLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputmiLb.TabIndex = 14
        '
        'InputmiLb
        '
        Me.InputmiLb.Location = New System.Drawing.Point(136, 200)
        Me.InputmiLb.Name = "InputmiLb"
        Me.InputmiLb.Size = New System.Drawing.Size(56, 23)
        Me.InputmiLb.TabIndex = 13
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(160, 240)
        Me.Button21.Name = "Button21"
        Me.Button21.TabIndex = 12
        Me.Button21.Text = "Convert"
        '
        'OutputmiTxt
        '
        Me.OutputmiTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputmiTxt.Name = "OutputmiTxt"
        Me.OutputmiTxt.ReadOnly = True
        Me.OutputmiTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputmiTxt.TabIndex = 11
        Me.OutputmiTxt.Text = ""
        '
        'InputmiTxt
        '
        Me.InputmiTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputmiTxt.Name = "InputmiTxt"
        Me.InputmiTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputmiTxt.TabIndex = 10
        Me.InputmiTxt.Text = ""
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputmiLis})
        Me.GroupBox41.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox41.TabIndex = 9
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Output"
        '
        'OutputmiLis
        '
        Me.OutputmiLis.AllowDrop = True
        Me.OutputmiLis.Items.AddRange(New Object() {"lb.ft^2", "lb.in^2", "kg.m^2", "kg.cm^2", "kg.mm^2", "g.cm^2", "g.mm^2", "Ounces.in^2 ", "slug.in^2", "slug.ft^2", "US ton.ft^2 ", "UK ton.ft^2", "metric ton. m^2 "})
        Me.OutputmiLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputmiLis.Name = "OutputmiLis"
        Me.OutputmiLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputmiLis.TabIndex = 0
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputmiLis})
        Me.GroupBox42.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox42.TabIndex = 8
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Input"
        '
        'InputmiLis
        '
        Me.InputmiLis.Items.AddRange(New Object() {"lb.ft^2", "lb.in^2", "kg.m^2", "kg.cm^2", "kg.mm^2", "g.cm^2", "g.mm^2", "Ounces.in^2 ", "slug.in^2", "slug.ft^2", "US ton.ft^2 ", "UK ton.ft^2", "metric ton. m^2 "})
        Me.InputmiLis.Location = New System.Drawing.Point(8, 16)
        Me.InputmiLis.Name = "InputmiLis"
        Me.InputmiLis.Size = New System.Drawing.Size(150, 147)
        Me.InputmiLis.TabIndex = 0
        '
        'Area
        '
        Me.Area.AutoScroll = True
        Me.Area.Controls.AddRange(New System.Windows.Forms.Control() {Me.AreaoutLb, Me.AreainLb, Me.Button2, Me.AreaoutTxt, Me.AreainTxt, Me.GroupBox3, Me.GroupBox4})
        Me.Area.Location = New System.Drawing.Point(4, 22)
        Me.Area.Name = "Area"
        Me.Area.Size = New System.Drawing.Size(402, 394)
        Me.Area.TabIndex = 2
        Me.Area.Text = "Area"
        '
        'AreaoutLb
        '
        Me.AreaoutLb.Location = New System.Drawing.Point(336, 200)
        Me.AreaoutLb.Name = "AreaoutLb"
        Me.AreaoutLb.Size = New System.Drawing.Size(64, 24)
        Me.AreaoutLb.TabIndex = 19
        '
        'AreainLb
        '
        Me.AreainLb.Location = New System.Drawing.Point(136, 200)
        Me.AreainLb.Name = "AreainLb"
        Me.AreainLb.Size = New System.Drawing.Size(56, 23)
        Me.AreainLb.TabIndex = 18
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(160, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "Convert"
        '
        'AreaoutTxt
        '
        Me.AreaoutTxt.Location = New System.Drawing.Point(232, 200)
        Me.AreaoutTxt.Name = "AreaoutTxt"
        Me.AreaoutTxt.ReadOnly = True
        Me.AreaoutTxt.Size = New System.Drawing.Size(96, 20)
        Me.AreaoutTxt.TabIndex = 16
        Me.AreaoutTxt.Text = ""
        '
        'AreainTxt
        '
        Me.AreainTxt.Location = New System.Drawing.Point(24, 200)
        Me.AreainTxt.Name = "AreainTxt"
        Me.AreainTxt.Size = New System.Drawing.Size(104, 20)
        Me.AreainTxt.TabIndex = 15
        Me.AreainTxt.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputArealis})
        Me.GroupBox3.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Output"
        '
        'OutputArealis
        '
        Me.OutputArealis.Items.AddRange(New Object() {"yd^2", "ft^2", "in^2", "m^2", "cm^2", "mm^2", "acre", "hectare", "mi^2", "km^2"})
        Me.OutputArealis.Location = New System.Drawing.Point(8, 20)
        Me.OutputArealis.Name = "OutputArealis"
        Me.OutputArealis.Size = New System.Drawing.Size(150, 147)
        Me.OutputArealis.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputArealis})
        Me.GroupBox4.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Input"
        '
        'InputArealis
        '
        Me.InputArealis.Items.AddRange(New Object() {"yd^2", "ft^2", "in^2", "m^2", "cm^2", "mm^2", "acre", "hectare", "mi^2", "km^2"})
        Me.InputArealis.Location = New System.Drawing.Point(8, 16)
        Me.InputArealis.Name = "InputArealis"
        Me.InputArealis.Size = New System.Drawing.Size(150, 147)
        Me.InputArealis.TabIndex = 0
        '
        'Density
        '
        Me.Density.AutoScroll = True
        Me.Density.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputdenLb, Me.InputdenLb, Me.Button3, Me.OutputdenTxt, Me.InputdenTxt, Me.GroupBox5, Me.GroupBox6})
        Me.Density.Location = New System.Drawing.Point(4, 22)
        Me.Density.Name = "Density"
        Me.Density.Size = New System.Drawing.Size(402, 394)
        Me.Density.TabIndex = 3
        Me.Density.Text = "Density"
        '
        'OutputdenLb
        '
        Me.OutputdenLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputdenLb.Name = "OutputdenLb"
        Me.OutputdenLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputdenLb.TabIndex = 26
        '
        'InputdenLb
        '
        Me.InputdenLb.Location = New System.Drawing.Point(136, 200)
        Me.InputdenLb.Name = "InputdenLb"
        Me.InputdenLb.Size = New System.Drawing.Size(56, 23)
        Me.InputdenLb.TabIndex = 25
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(160, 240)
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Convert"
        '
        'OutputdenTxt
        '
        Me.OutputdenTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputdenTxt.Name = "OutputdenTxt"
        Me.OutputdenTxt.ReadOnly = True
        Me.OutputdenTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputdenTxt.TabIndex = 23
        Me.OutputdenTxt.Text = ""
        '
        'InputdenTxt
        '
        Me.InputdenTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputdenTxt.Name = "InputdenTxt"
        Me.InputdenTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputdenTxt.TabIndex = 22
        Me.InputdenTxt.Text = ""
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputdenLis})
        Me.GroupBox5.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Output"
        '
        'OutputdenLis
        '
        Me.OutputdenLis.Items.AddRange(New Object() {"lb/ft^3", "lb/in^3", "lb/US gal", "lb/UK gal", "kg/m^3", "g/l", "g/cm^3", "slug/ft^3"})
        Me.OutputdenLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputdenLis.Name = "OutputdenLis"
        Me.OutputdenLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputdenLis.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputdenLis})
        Me.GroupBox6.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Input"
        '
        'InputdenLis
        '
        Me.InputdenLis.Items.AddRange(New Object() {"lb/ft^3", "lb/in^3", "lb/US gal", "lb/UK gal", "kg/m^3", "g/l", "g/cm^3", "slug/ft^3"})
        Me.InputdenLis.Location = New System.Drawing.Point(8, 16)
        Me.InputdenLis.Name = "InputdenLis"
        Me.InputdenLis.Size = New System.Drawing.Size(150, 147)
        Me.InputdenLis.TabIndex = 0
        '
        'Energy
        '
        Me.Energy.AutoScroll = True
        Me.Energy.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputenLb, Me.InputenLb, Me.Button4, Me.OutputenTxt, Me.InputenTxt, Me.GroupBox7, Me.GroupBox8})
        Me.Energy.Location = New System.Drawing.Point(4, 22)
        Me.Energy.Name = "Energy"
        Me.Energy.Size = New System.Drawing.Size(402, 394)
        Me.Energy.TabIndex = 4
        Me.Energy.Text = "Energy and work"
        '
        'OutputenLb
        '
        Me.OutputenLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputenLb.Name = "OutputenLb"
        Me.OutputenLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputenLb.TabIndex = 33
        '
        'InputenLb
        '
        Me.InputenLb.Location = New System.Drawing.Point(136, 200)
        Me.InputenLb.Name = "InputenLb"
        Me.InputenLb.Size = New System.Drawing.Size(56, 23)
        Me.InputenLb.TabIndex = 32
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(160, 240)
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "Convert"
        '
        'OutputenTxt
        '
        Me.OutputenTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputenTxt.Name = "OutputenTxt"
        Me.OutputenTxt.ReadOnly = True
        Me.OutputenTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputenTxt.TabIndex = 30
        Me.OutputenTxt.Text = ""
        '
        'InputenTxt
        '
        Me.InputenTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputenTxt.Name = "InputenTxt"
        Me.InputenTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputenTxt.TabIndex = 29
        Me.InputenTxt.Text = ""
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputenLis})
        Me.GroupBox7.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox7.TabIndex = 27
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Input"
        '
        'InputenLis
        '
        Me.InputenLis.Items.AddRange(New Object() {"Btu", "MJ", "kJ", "J", "erg", "kcal", "cal", "kWh", "W.s", "lbf.ft", "N.m", "kgf.m", "dyne.cm"})
        Me.InputenLis.Location = New System.Drawing.Point(8, 16)
        Me.InputenLis.Name = "InputenLis"
        Me.InputenLis.Size = New System.Drawing.Size(150, 147)
        Me.InputenLis.TabIndex = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputenLis})
        Me.GroupBox8.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox8.TabIndex = 28
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Output"
        '
        'OutputenLis
        '
        Me.OutputenLis.Items.AddRange(New Object() {"Btu", "MJ", "kJ", "J", "erg", "kcal", "cal", "kWh", "W.s", "lbf.ft", "N.m", "kgf.m", "dyne.cm"})
        Me.OutputenLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputenLis.Name = "OutputenLis"
        Me.OutputenLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputenLis.TabIndex = 0
        '
        'Enthalpy
        '
        Me.Enthalpy.AutoScroll = True
        Me.Enthalpy.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputentmLb, Me.InputentmLb, Me.Button7, Me.OutputentmTxt, Me.InputentmTxt, Me.GroupBox13, Me.GroupBox14})
        Me.Enthalpy.Location = New System.Drawing.Point(4, 40)
        Me.Enthalpy.Name = "Enthalpy"
        Me.Enthalpy.Size = New System.Drawing.Size(402, 376)
        Me.Enthalpy.TabIndex = 5
        Me.Enthalpy.Text = "Enthalpy (mass basis)"
        '
        'OutputentmLb
        '
        Me.OutputentmLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputentmLb.Name = "OutputentmLb"
        Me.OutputentmLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputentmLb.TabIndex = 26
        '
        'InputentmLb
        '
        Me.InputentmLb.Location = New System.Drawing.Point(136, 200)
        Me.InputentmLb.Name = "InputentmLb"
        Me.InputentmLb.Size = New System.Drawing.Size(56, 23)
        Me.InputentmLb.TabIndex = 25
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(160, 240)
        Me.Button7.Name = "Button7"
        Me.Button7.TabIndex = 24
        Me.Button7.Text = "Convert"
        '
        'OutputentmTxt
        '
        Me.OutputentmTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputentmTxt.Name = "OutputentmTxt"
        Me.OutputentmTxt.ReadOnly = True
        Me.OutputentmTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputentmTxt.TabIndex = 23
        Me.OutputentmTxt.Text = ""
        '
        'InputentmTxt
        '
        Me.InputentmTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputentmTxt.Name = "InputentmTxt"
        Me.InputentmTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputentmTxt.TabIndex = 22
        Me.InputentmTxt.Text = ""
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputentmLis})
        Me.GroupBox13.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox13.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox13.TabIndex = 20
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Input"
        '
        'InputentmLis
        '
        Me.InputentmLis.Items.AddRange(New Object() {"Btu/lb", "MJ/kg", "kJ/kg", "J/kg", "J/g", "erg/g", "kcal/kg", "cal/g", "cal/lb"})
        Me.InputentmLis.Location = New System.Drawing.Point(8, 16)
        Me.InputentmLis.Name = "InputentmLis"
        Me.InputentmLis.Size = New System.Drawing.Size(150, 147)
        Me.InputentmLis.TabIndex = 0
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputentmLis})
        Me.GroupBox14.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox14.TabIndex = 21
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Output"
        '
        'OutputentmLis
        '
        Me.OutputentmLis.Items.AddRange(New Object() {"Btu/lb", "MJ/kg", "kJ/kg", "J/kg", "J/g", "erg/g", "kcal/kg", "cal/g", "cal/lb"})
        Me.OutputentmLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputentmLis.Name = "OutputentmLis"
        Me.OutputentmLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputentmLis.TabIndex = 0
        '
        'EnthalpyVol
        '
        Me.EnthalpyVol.AutoScroll = True
        Me.EnthalpyVol.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputentvLb, Me.InputentvLb, Me.Button8, Me.OutputentvTxt, Me.InputentvTxt, Me.GroupBox15, Me.GroupBox16})
        Me.EnthalpyVol.Location = New System.Drawing.Point(4, 40)
        Me.EnthalpyVol.Name = "EnthalpyVol"
        Me.EnthalpyVol.Size = New System.Drawing.Size(402, 376)
        Me.EnthalpyVol.TabIndex = 6
        Me.EnthalpyVol.Text = "Enthalpy (vol basis)"
        '
        'OutputentvLb
        '
        Me.OutputentvLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputentvLb.Name = "OutputentvLb"
        Me.OutputentvLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputentvLb.TabIndex = 33
        '
        'InputentvLb
        '
        Me.InputentvLb.Location = New System.Drawing.Point(136, 200)
        Me.InputentvLb.Name = "InputentvLb"
        Me.InputentvLb.Size = New System.Drawing.Size(56, 23)
        Me.InputentvLb.TabIndex = 32
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(160, 240)
        Me.Button8.Name = "Button8"
        Me.Button8.TabIndex = 31
        Me.Button8.Text = "Convert"
        '
        'OutputentvTxt
        '
        Me.OutputentvTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputentvTxt.Name = "OutputentvTxt"
        Me.OutputentvTxt.ReadOnly = True
        Me.OutputentvTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputentvTxt.TabIndex = 30
        Me.OutputentvTxt.Text = ""
        '
        'InputentvTxt
        '
        Me.InputentvTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputentvTxt.Name = "InputentvTxt"
        Me.InputentvTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputentvTxt.TabIndex = 29
        Me.InputentvTxt.Text = ""
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputentvLis})
        Me.GroupBox15.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox15.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox15.TabIndex = 27
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Input"
        '
        'InputentvLis
        '
        Me.InputentvLis.Items.AddRange(New Object() {"Btu/ft^3", "Btu/US gal", "Btu/UK gal", "MJ/m^3", "kJ/m^3", "kJ/l", "kJ/cm^3", "J/m^3 ", "J/l", "J/cm^3", "erg/cm^3 ", "kcal/m^3 ", "kcal/l", "cal/cm^3 ", "kWh/m^3 ", ""})
        Me.InputentvLis.Location = New System.Drawing.Point(8, 16)
        Me.InputentvLis.Name = "InputentvLis"
        Me.InputentvLis.Size = New System.Drawing.Size(150, 147)
        Me.InputentvLis.TabIndex = 0
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputentvLis})
        Me.GroupBox16.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox16.TabIndex = 28
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Output"
        '
        'OutputentvLis
        '
        Me.OutputentvLis.Items.AddRange(New Object() {"Btu/ft^3", "Btu/US gal", "Btu/UK gal", "MJ/m^3", "kJ/m^3", "kJ/l", "kJ/cm^3", "J/m^3 ", "J/l", "J/cm^3", "erg/cm^3 ", "kcal/m^3 ", "kcal/l", "cal/cm^3 ", "kWh/m^3 "})
        Me.OutputentvLis.Location = New System.Drawing.Point(8, 16)
        Me.OutputentvLis.Name = "OutputentvLis"
        Me.OutputentvLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputentvLis.TabIndex = 0
        '
        'Entropy
        '
        Me.Entropy.AutoScroll = True
        Me.Entropy.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputentrLb, Me.InputentrLb, Me.Button9, Me.OutputentrTxt, Me.InputentrTxt, Me.GroupBox17, Me.GroupBox18})
        Me.Entropy.Location = New System.Drawing.Point(4, 40)
        Me.Entropy.Name = "Entropy"
        Me.Entropy.Size = New System.Drawing.Size(402, 376)
        Me.Entropy.TabIndex = 7
        Me.Entropy.Text = "Entropy"
        '
        'OutputentrLb
        '
        Me.OutputentrLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputentrLb.Name = "OutputentrLb"
        Me.OutputentrLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputentrLb.TabIndex = 40
        '
        'InputentrLb
        '
        Me.InputentrLb.Location = New System.Drawing.Point(136, 200)
        Me.InputentrLb.Name = "InputentrLb"
        Me.InputentrLb.Size = New System.Drawing.Size(56, 23)
        Me.InputentrLb.TabIndex = 39
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(160, 240)
        Me.Button9.Name = "Button9"
        Me.Button9.TabIndex = 38
        Me.Button9.Text = "Convert"
        '
        'OutputentrTxt
        '
        Me.OutputentrTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputentrTxt.Name = "OutputentrTxt"
        Me.OutputentrTxt.ReadOnly = True
        Me.OutputentrTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputentrTxt.TabIndex = 37
    End Sub

#End Region

End Class
