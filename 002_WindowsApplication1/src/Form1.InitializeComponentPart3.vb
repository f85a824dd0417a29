Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'OutputentrTxt
        '
        Me.OutputentrTxt.Text = ""
        '
        'InputentrTxt
        '
        Me.InputentrTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputentrTxt.Name = "InputentrTxt"
        Me.InputentrTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputentrTxt.TabIndex = 36
        Me.InputentrTxt.Text = ""
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputentrLis})
        Me.GroupBox17.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox17.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox17.TabIndex = 34
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Input"
        '
        'InputentrLis
        '
        Me.InputentrLis.Items.AddRange(New Object() {"Btu/(lb R)", "J/(kg.K)", "J/(g.K)", "kcal/(kg C)", "kcal/(g C)", "cal/(g.K)"})
        Me.InputentrLis.Location = New System.Drawing.Point(8, 16)
        Me.InputentrLis.Name = "InputentrLis"
        Me.InputentrLis.Size = New System.Drawing.Size(150, 147)
        Me.InputentrLis.TabIndex = 0
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputentrLis})
        Me.GroupBox18.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox18.TabIndex = 35
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Output"
        '
        'OutputentrLis
        '
        Me.OutputentrLis.Items.AddRange(New Object() {"Btu/(lb R)", "J/(kg.K)", "J/(g.K)", "kcal/(kg C)", "kcal/(g C)", "cal/(g.K)"})
        Me.OutputentrLis.Location = New System.Drawing.Point(8, 16)
        Me.OutputentrLis.Name = "OutputentrLis"
        Me.OutputentrLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputentrLis.TabIndex = 0
        '
        'Flow
        '
        Me.Flow.AutoScroll = True
        Me.Flow.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputflLb, Me.InputflLb, Me.Button10, Me.OutputflTxt, Me.InputflTxt, Me.GroupBox19, Me.GroupBox20})
        Me.Flow.Location = New System.Drawing.Point(4, 58)
        Me.Flow.Name = "Flow"
        Me.Flow.Size = New System.Drawing.Size(402, 358)
        Me.Flow.TabIndex = 9
        Me.Flow.Text = "Flow"
        '
        'OutputflLb
        '
        Me.OutputflLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputflLb.Name = "OutputflLb"
        Me.OutputflLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputflLb.TabIndex = 33
        '
        'InputflLb
        '
        Me.InputflLb.Location = New System.Drawing.Point(136, 200)
        Me.InputflLb.Name = "InputflLb"
        Me.InputflLb.Size = New System.Drawing.Size(56, 23)
        Me.InputflLb.TabIndex = 32
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(160, 240)
        Me.Button10.Name = "Button10"
        Me.Button10.TabIndex = 31
        Me.Button10.Text = "Convert"
        '
        'OutputflTxt
        '
        Me.OutputflTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputflTxt.Name = "OutputflTxt"
        Me.OutputflTxt.ReadOnly = True
        Me.OutputflTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputflTxt.TabIndex = 30
        Me.OutputflTxt.Text = ""
        '
        'InputflTxt
        '
        Me.InputflTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputflTxt.Name = "InputflTxt"
        Me.InputflTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputflTxt.TabIndex = 29
        Me.InputflTxt.Text = ""
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputflLis})
        Me.GroupBox19.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox19.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox19.TabIndex = 27
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Input"
        '
        'InputflLis
        '
        Me.InputflLis.Items.AddRange(New Object() {"ft^3/h", "ft^3/min", "ft^3/s", "m^3/h", "m^3/min", "m^3/s", "l/h", "l/min", "l/s", "US gal/h", "US gal/min", "US gal/s", "UK gal/h", "UK gal/min", "UK gal/s"})
        Me.InputflLis.Location = New System.Drawing.Point(8, 16)
        Me.InputflLis.Name = "InputflLis"
        Me.InputflLis.Size = New System.Drawing.Size(150, 147)
        Me.InputflLis.TabIndex = 0
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputflLis})
        Me.GroupBox20.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox20.TabIndex = 28
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Output"
        '
        'OutputflLis
        '
        Me.OutputflLis.Items.AddRange(New Object() {"ft^3/h", "ft^3/min", "ft^3/s", "m^3/h", "m^3/min", "m^3/s", "l/h", "l/min", "l/s", "US gal/h", "US gal/min", "US gal/s", "UK gal/h", "UK gal/min", "UK gal/s"})
        Me.OutputflLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputflLis.Name = "OutputflLis"
        Me.OutputflLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputflLis.TabIndex = 0
        '
        'Force
        '
        Me.Force.AutoScroll = True
        Me.Force.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputfoLb, Me.InputfoLb, Me.Button12, Me.OutputfoTxt, Me.InputfoTxt, Me.GroupBox23, Me.GroupBox24})
        Me.Force.Location = New System.Drawing.Point(4, 58)
        Me.Force.Name = "Force"
        Me.Force.Size = New System.Drawing.Size(402, 358)
        Me.Force.TabIndex = 10
        Me.Force.Text = "Force"
        '
        'OutputfoLb
        '
        Me.OutputfoLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputfoLb.Name = "OutputfoLb"
        Me.OutputfoLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputfoLb.TabIndex = 54
        '
        'InputfoLb
        '
        Me.InputfoLb.Location = New System.Drawing.Point(136, 200)
        Me.InputfoLb.Name = "InputfoLb"
        Me.InputfoLb.Size = New System.Drawing.Size(56, 23)
        Me.InputfoLb.TabIndex = 53
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(160, 240)
        Me.Button12.Name = "Button12"
        Me.Button12.TabIndex = 52
        Me.Button12.Text = "Convert"
        '
        'OutputfoTxt
        '
        Me.OutputfoTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputfoTxt.Name = "OutputfoTxt"
        Me.OutputfoTxt.ReadOnly = True
        Me.OutputfoTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputfoTxt.TabIndex = 51
        Me.OutputfoTxt.Text = ""
        '
        'InputfoTxt
        '
        Me.InputfoTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputfoTxt.Name = "InputfoTxt"
        Me.InputfoTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputfoTxt.TabIndex = 50
        Me.InputfoTxt.Text = ""
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputfoLis})
        Me.GroupBox23.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox23.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox23.TabIndex = 48
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Input"
        '
        'InputfoLis
        '
        Me.InputfoLis.Items.AddRange(New Object() {"lbf", "MN", "kN", "N", "mN", "kgf ", "dyne"})
        Me.InputfoLis.Location = New System.Drawing.Point(8, 16)
        Me.InputfoLis.Name = "InputfoLis"
        Me.InputfoLis.Size = New System.Drawing.Size(150, 147)
        Me.InputfoLis.TabIndex = 0
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputfoLis})
        Me.GroupBox24.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox24.TabIndex = 49
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Output"
        '
        'OutputfoLis
        '
        Me.OutputfoLis.Items.AddRange(New Object() {"lbf", "MN", "kN", "N", "mN", "kgf ", "dyne"})
        Me.OutputfoLis.Location = New System.Drawing.Point(8, 16)
        Me.OutputfoLis.Name = "OutputfoLis"
        Me.OutputfoLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputfoLis.TabIndex = 0
        '
        'Frequency
        '
        Me.Frequency.AutoScroll = True
        Me.Frequency.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputfrLb, Me.InputfrLb, Me.Button13, Me.OutputfrTxt, Me.InputfrTxt, Me.GroupBox25, Me.GroupBox26})
        Me.Frequency.Location = New System.Drawing.Point(4, 76)
        Me.Frequency.Name = "Frequency"
        Me.Frequency.Size = New System.Drawing.Size(402, 340)
        Me.Frequency.TabIndex = 11
        Me.Frequency.Text = "Frequency"
        '
        'OutputfrLb
        '
        Me.OutputfrLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputfrLb.Name = "OutputfrLb"
        Me.OutputfrLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputfrLb.TabIndex = 40
        '
        'InputfrLb
        '
        Me.InputfrLb.Location = New System.Drawing.Point(136, 200)
        Me.InputfrLb.Name = "InputfrLb"
        Me.InputfrLb.Size = New System.Drawing.Size(56, 23)
        Me.InputfrLb.TabIndex = 39
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(160, 240)
        Me.Button13.Name = "Button13"
        Me.Button13.TabIndex = 38
        Me.Button13.Text = "Convert"
        '
        'OutputfrTxt
        '
        Me.OutputfrTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputfrTxt.Name = "OutputfrTxt"
        Me.OutputfrTxt.ReadOnly = True
        Me.OutputfrTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputfrTxt.TabIndex = 37
        Me.OutputfrTxt.Text = ""
        '
        'InputfrTxt
        '
        Me.InputfrTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputfrTxt.Name = "InputfrTxt"
        Me.InputfrTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputfrTxt.TabIndex = 36
        Me.InputfrTxt.Text = ""
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputfrLis})
        Me.GroupBox25.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox25.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox25.TabIndex = 34
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Input"
        '
        'InputfrLis
        '
        Me.InputfrLis.Items.AddRange(New Object() {"1/min", "1/s", "Hz"})
        Me.InputfrLis.Location = New System.Drawing.Point(8, 16)
        Me.InputfrLis.Name = "InputfrLis"
        Me.InputfrLis.Size = New System.Drawing.Size(150, 147)
        Me.InputfrLis.TabIndex = 0
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputfrLis})
        Me.GroupBox26.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox26.TabIndex = 35
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Output"
        '
        'OutputfrLis
        '
        Me.OutputfrLis.Items.AddRange(New Object() {"1/min", "1/s", "Hz"})
        Me.OutputfrLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputfrLis.Name = "OutputfrLis"
        Me.OutputfrLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputfrLis.TabIndex = 0
        '
        'HeatCapacity
        '
        Me.HeatCapacity.AutoScroll = True
        Me.HeatCapacity.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputhcLb, Me.InputhcLb, Me.Button14, Me.OutputhcTxt, Me.InputhcTxt, Me.GroupBox27, Me.GroupBox28})
        Me.HeatCapacity.Location = New System.Drawing.Point(4, 76)
        Me.HeatCapacity.Name = "HeatCapacity"
        Me.HeatCapacity.Size = New System.Drawing.Size(402, 340)
        Me.HeatCapacity.TabIndex = 12
        Me.HeatCapacity.Text = "Heat Capacity"
        '
        'OutputhcLb
        '
        Me.OutputhcLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputhcLb.Name = "OutputhcLb"
        Me.OutputhcLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputhcLb.TabIndex = 14
        '
        'InputhcLb
        '
        Me.InputhcLb.Location = New System.Drawing.Point(136, 200)
        Me.InputhcLb.Name = "InputhcLb"
        Me.InputhcLb.Size = New System.Drawing.Size(56, 23)
        Me.InputhcLb.TabIndex = 13
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(160, 240)
        Me.Button14.Name = "Button14"
        Me.Button14.TabIndex = 12
        Me.Button14.Text = "Convert"
        '
        'OutputhcTxt
        '
        Me.OutputhcTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputhcTxt.Name = "OutputhcTxt"
        Me.OutputhcTxt.ReadOnly = True
        Me.OutputhcTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputhcTxt.TabIndex = 11
        Me.OutputhcTxt.Text = ""
        '
        'InputhcTxt
        '
        Me.InputhcTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputhcTxt.Name = "InputhcTxt"
        Me.InputhcTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputhcTxt.TabIndex = 10
        Me.InputhcTxt.Text = ""
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputhcLis})
        Me.GroupBox27.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox27.TabIndex = 9
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Output"
        '
        'OutputhcLis
        '
        Me.OutputhcLis.AllowDrop = True
        Me.OutputhcLis.Items.AddRange(New Object() {"Btu/(lb F)", "MJ/(kg.K)", "kJ/(kg.K)", "J/(kg.K)", "J/(g C)", "erg/(g C)", "kcal/(kg C)", "cal/(g C)", "cal/(lb C)", "W.s/(kg C)"})
        Me.OutputhcLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputhcLis.Name = "OutputhcLis"
        Me.OutputhcLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputhcLis.TabIndex = 0
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputhcLis})
        Me.GroupBox28.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox28.TabIndex = 8
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Input"
        '
        'InputhcLis
        '
        Me.InputhcLis.Items.AddRange(New Object() {"Btu/(lb F)", "MJ/(kg.K)", "kJ/(kg.K)", "J/(kg.K)", "J/(g C)", "erg/(g C)", "kcal/(kg C)", "cal/(g C)", "cal/(lb C)", "W.s/(kg C)"})
        Me.InputhcLis.Location = New System.Drawing.Point(8, 16)
        Me.InputhcLis.Name = "InputhcLis"
        Me.InputhcLis.Size = New System.Drawing.Size(150, 147)
        Me.InputhcLis.TabIndex = 0
        '
        'HeatFlux
        '
        Me.HeatFlux.AutoScroll = True
        Me.HeatFlux.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button15, Me.OutputhfTxt, Me.InputhfTxt, Me.GroupBox29, Me.OutputhfLb, Me.InputhfLb, Me.GroupBox30})
        Me.HeatFlux.Location = New System.Drawing.Point(4, 76)
        Me.HeatFlux.Name = "HeatFlux"
        Me.HeatFlux.Size = New System.Drawing.Size(402, 340)
        Me.HeatFlux.TabIndex = 13
        Me.HeatFlux.Text = "Heat Flux"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(160, 240)
        Me.Button15.Name = "Button15"
        Me.Button15.TabIndex = 19
        Me.Button15.Text = "Convert"
        '
        'OutputhfTxt
        '
        Me.OutputhfTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputhfTxt.Name = "OutputhfTxt"
        Me.OutputhfTxt.ReadOnly = True
        Me.OutputhfTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputhfTxt.TabIndex = 18
        Me.OutputhfTxt.Text = ""
        '
        'InputhfTxt
        '
        Me.InputhfTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputhfTxt.Name = "InputhfTxt"
        Me.InputhfTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputhfTxt.TabIndex = 17
        Me.InputhfTxt.Text = ""
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputhfLis})
        Me.GroupBox29.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox29.TabIndex = 16
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Output"
        '
        'OutputhfLis
        '
        Me.OutputhfLis.AllowDrop = True
        Me.OutputhfLis.Items.AddRange(New Object() {"Btu/(h.ft^2)", "Btu/(s.ft^2)", "MW/m^2 ", "kW/m^2 ", "W/m^2       ", "W/cm^2 ", "kcal/(h.m^2)               ", "kcal/(h.in^2)", "cal/(s.cm^2)"})
        Me.OutputhfLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputhfLis.Name = "OutputhfLis"
        Me.OutputhfLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputhfLis.TabIndex = 0
        '
        'OutputhfLb
        '
        Me.OutputhfLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputhfLb.Name = "OutputhfLb"
        Me.OutputhfLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputhfLb.TabIndex = 21
        '
        'InputhfLb
        '
        Me.InputhfLb.Location = New System.Drawing.Point(136, 200)
        Me.InputhfLb.Name = "InputhfLb"
        Me.InputhfLb.Size = New System.Drawing.Size(56, 23)
        Me.InputhfLb.TabIndex = 20
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputhfLis})
        Me.GroupBox30.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox30.TabIndex = 15
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Input"
        '
        'InputhfLis
        '
        Me.InputhfLis.Items.AddRange(New Object() {"Btu/(h.ft^2)", "Btu/(s.ft^2)", "MW/m^2 ", "kW/m^2 ", "W/m^2       ", "W/cm^2 ", "kcal/(h.m^2)               ", "kcal/(h.in^2)", "cal/(s.cm^2)"})
        Me.InputhfLis.Location = New System.Drawing.Point(8, 16)
        Me.InputhfLis.Name = "InputhfLis"
        Me.InputhfLis.Size = New System.Drawing.Size(150, 147)
        Me.InputhfLis.TabIndex = 0
        '
        'HeatTransferCoefficient
        '
        Me.HeatTransferCoefficient.AutoScroll = True
        Me.HeatTransferCoefficient.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button16, Me.OutputhtTxt, Me.InputhtTxt, Me.GroupBox31, Me.OutputhtLb, Me.InputhtLb, Me.GroupBox32})
        Me.HeatTransferCoefficient.Location = New System.Drawing.Point(4, 76)
        Me.HeatTransferCoefficient.Name = "HeatTransferCoefficient"
        Me.HeatTransferCoefficient.Size = New System.Drawing.Size(402, 340)
        Me.HeatTransferCoefficient.TabIndex = 14
        Me.HeatTransferCoefficient.Text = "Heat Transfer Coefficient"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(160, 240)
        Me.Button16.Name = "Button16"
        Me.Button16.TabIndex = 26
        Me.Button16.Text = "Convert"
        '
        'OutputhtTxt
        '
        Me.OutputhtTxt.Location = New System.Drawing.Point(224, 200)
        Me.OutputhtTxt.Name = "OutputhtTxt"
        Me.OutputhtTxt.ReadOnly = True
        Me.OutputhtTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputhtTxt.TabIndex = 25
        Me.OutputhtTxt.Text = ""
        '
        'InputhtTxt
        '
        Me.InputhtTxt.Location = New System.Drawing.Point(16, 200)
        Me.InputhtTxt.Name = "InputhtTxt"
        Me.InputhtTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputhtTxt.TabIndex = 24
        Me.InputhtTxt.Text = ""
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputhtLis})
        Me.GroupBox31.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox31.TabIndex = 23
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Output"
        '
        'OutputhtLis
        '
        Me.OutputhtLis.AllowDrop = True
        Me.OutputhtLis.Items.AddRange(New Object() {"Btu/(h.ft  F)", "Btu/(s.ft  F)", "MW/(m  K)", "kW/(m  K)", "W/(m  K)", "W/(cm  C)", "W/(in  F)", "kJ/(h.m  K)", "J/(s.m  C)", "kcal/(h.m  C)", "cal/(s.cm  C)"})
        Me.OutputhtLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputhtLis.Name = "OutputhtLis"
        Me.OutputhtLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputhtLis.TabIndex = 0
        '
        'OutputhtLb
        '
        Me.OutputhtLb.Location = New System.Drawing.Point(328, 200)
        Me.OutputhtLb.Name = "OutputhtLb"
        Me.OutputhtLb.Size = New System.Drawing.Size(68, 28)
        Me.OutputhtLb.TabIndex = 28
        '
        'InputhtLb
        '
        Me.InputhtLb.Location = New System.Drawing.Point(128, 200)
        Me.InputhtLb.Name = "InputhtLb"
        Me.InputhtLb.Size = New System.Drawing.Size(68, 23)
        Me.InputhtLb.TabIndex = 27
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputhtLis})
        Me.GroupBox32.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox32.TabIndex = 22
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Input"
        '
        'InputhtLis
        '
        Me.InputhtLis.Items.AddRange(New Object() {"Btu/(h.ft  F)", "Btu/(s.ft  F)", "MW/(m  K)", "kW/(m  K)", "W/(m  K)", "W/(cm  C)", "W/(in  F)", "kJ/(h.m  K)", "J/(s.m  C)", "kcal/(h.m  C)", "cal/(s.cm  C)"})
        Me.InputhtLis.Location = New System.Drawing.Point(8, 16)
        Me.InputhtLis.Name = "InputhtLis"
        Me.InputhtLis.Size = New System.Drawing.Size(150, 147)
        Me.InputhtLis.TabIndex = 0
        '
        'HeatRate
        '
        Me.HeatRate.AutoScroll = True
        Me.HeatRate.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button17, Me.OutputhrTxt, Me.InputhrTxt, Me.GroupBox33, Me.OutputhrLb, Me.InputhrLb, Me.GroupBox34})
        Me.HeatRate.Location = New System.Drawing.Point(4, 76)
        Me.HeatRate.Name = "HeatRate"
        Me.HeatRate.Size = New System.Drawing.Size(402, 340)
        Me.HeatRate.TabIndex = 15
        Me.HeatRate.Text = "Heat Rate"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(160, 240)
        Me.Button17.Name = "Button17"
        Me.Button17.TabIndex = 33
        Me.Button17.Text = "Convert"
        '
        'OutputhrTxt
        '
        Me.OutputhrTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputhrTxt.Name = "OutputhrTxt"
        Me.OutputhrTxt.ReadOnly = True
        Me.OutputhrTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputhrTxt.TabIndex = 32
        Me.OutputhrTxt.Text = ""
        '
        'InputhrTxt
        '
        Me.InputhrTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputhrTxt.Name = "InputhrTxt"
        Me.InputhrTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputhrTxt.TabIndex = 31
        Me.InputhrTxt.Text = ""
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputhrLis})
        Me.GroupBox33.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox33.TabIndex = 30
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Output"
        '
        'OutputhrLis
        '
        Me.OutputhrLis.AllowDrop = True
        Me.OutputhrLis.Items.AddRange(New Object() {"Btu/h", "Btu/min", "Btu/s", "MJ/s", "kJ/s", "J/s", "kcal/h", "kcal/min", "kcal/s", "cal/s", "MW", "kW", "W"})
        Me.OutputhrLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputhrLis.Name = "OutputhrLis"
        Me.OutputhrLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputhrLis.TabIndex = 0
        '
        'OutputhrLb
        '
        Me.OutputhrLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputhrLb.Name = "OutputhrLb"
        Me.OutputhrLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputhrLb.TabIndex = 35
        '
        'InputhrLb
        '
        Me.InputhrLb.Location = New System.Drawing.Point(136, 200)
        Me.InputhrLb.Name = "InputhrLb"
        Me.InputhrLb.Size = New System.Drawing.Size(56, 23)
        Me.InputhrLb.TabIndex = 34
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputhrLis})
        Me.GroupBox34.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox34.TabIndex = 29
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Input"
        '
        'InputhrLis
        '
        Me.InputhrLis.Items.AddRange(New Object() {"Btu/h", "Btu/min", "Btu/s", "MJ/s", "kJ/s", "J/s", "kcal/h", "kcal/min", "kcal/s", "cal/s", "MW", "kW", "W"})
        Me.InputhrLis.Location = New System.Drawing.Point(8, 16)
        Me.InputhrLis.Name = "InputhrLis"
        Me.InputhrLis.Size = New System.Drawing.Size(150, 147)
        Me.InputhrLis.TabIndex = 0
        '
        'Stress
        '
        Me.Stress.AutoScroll = True
        Me.Stress.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputstLb, Me.InputstLb, Me.Button24, Me.OutputstTxt, Me.InputstTxt, Me.GroupBox47, Me.GroupBox48})
        Me.Stress.Location = New System.Drawing.Point(4, 94)
        Me.Stress.Name = "Stress"
        Me.Stress.Size = New System.Drawing.Size(402, 322)
        Me.Stress.TabIndex = 22
        Me.Stress.Text = "Stress"
        '
        'OutputstLb
        '
        Me.OutputstLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputstLb.Name = "OutputstLb"
        Me.OutputstLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputstLb.TabIndex = 21
        '
        'InputstLb
        '
        Me.InputstLb.Location = New System.Drawing.Point(136, 200)
        Me.InputstLb.Name = "InputstLb"
        Me.InputstLb.Size = New System.Drawing.Size(56, 23)
        Me.InputstLb.TabIndex = 20
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(160, 240)
        Me.Button24.Name = "Button24"
        Me.Button24.TabIndex = 19
        Me.Button24.Text = "Convert"
        '
        'OutputstTxt
        '
        Me.OutputstTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputstTxt.Name = "OutputstTxt"
        Me.OutputstTxt.ReadOnly = True
        Me.OutputstTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputstTxt.TabIndex = 18
        Me.OutputstTxt.Text = ""
        '
        'InputstTxt
        '
        Me.InputstTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputstTxt.Name = "InputstTxt"
        Me.InputstTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputstTxt.TabIndex = 17
        Me.InputstTxt.Text = ""
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputstLis})
        Me.GroupBox47.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox47.TabIndex = 16
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Output"
        '
        'OutputstLis
        '
        Me.OutputstLis.AllowDrop = True
        Me.OutputstLis.Items.AddRange(New Object() {"lbf/ft^2  (psf)", "lbf/in^2  (psi)", "MPa", "kPa", "Pa", "N/m^2 ", "N/cm^2 ", "N/mm^2 ", "kgf/m^2 ", "kgf/cm^2 ", "dynes/cm^2 "})
        Me.OutputstLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputstLis.Name = "OutputstLis"
        Me.OutputstLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputstLis.TabIndex = 0
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputstLis})
        Me.GroupBox48.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox48.TabIndex = 15
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Input"
        '
        'InputstLis
        '
        Me.InputstLis.Items.AddRange(New Object() {"lbf/ft^2  (psf)", "lbf/in^2  (psi)", "MPa", "kPa", "Pa", "N/m^2 ", "N/cm^2 ", "N/mm^2 ", "kgf/m^2 ", "kgf/cm^2 ", "dynes/cm^2 "})
        Me.InputstLis.Location = New System.Drawing.Point(8, 16)
        Me.InputstLis.Name = "InputstLis"
        Me.InputstLis.Size = New System.Drawing.Size(150, 147)
        Me.InputstLis.TabIndex = 0
        '
        'SurfaceTension
        '
        Me.SurfaceTension.AutoScroll = True
        Me.SurfaceTension.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputsuLb, Me.InputsuLb, Me.Button25, Me.OutputsuTxt, Me.InputsuTxt, Me.GroupBox49, Me.GroupBox50})
        Me.SurfaceTension.Location = New System.Drawing.Point(4, 94)
        Me.SurfaceTension.Name = "SurfaceTension"
        Me.SurfaceTension.Size = New System.Drawing.Size(402, 322)
        Me.SurfaceTension.TabIndex = 23
        Me.SurfaceTension.Text = "Surface Tension"
        '
        'OutputsuLb
        '
        Me.OutputsuLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputsuLb.Name = "OutputsuLb"
        Me.OutputsuLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputsuLb.TabIndex = 28
        '
        'InputsuLb
        '
        Me.InputsuLb.Location = New System.Drawing.Point(136, 200)
        Me.InputsuLb.Name = "InputsuLb"
        Me.InputsuLb.Size = New System.Drawing.Size(56, 23)
        Me.InputsuLb.TabIndex = 27
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(160, 240)
        Me.Button25.Name = "Button25"
        Me.Button25.TabIndex = 26
        Me.Button25.Text = "Convert"
        '
        'OutputsuTxt
        '
        Me.OutputsuTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputsuTxt.Name = "OutputsuTxt"
        Me.OutputsuTxt.ReadOnly = True
        Me.OutputsuTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputsuTxt.TabIndex = 25
        Me.OutputsuTxt.Text = ""
        '
        'InputsuTxt
        '
        Me.InputsuTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputsuTxt.Name = "InputsuTxt"
        Me.InputsuTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputsuTxt.TabIndex = 24
        Me.InputsuTxt.Text = ""
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputsuLis})
        Me.GroupBox49.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox49.TabIndex = 23
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Output"
        '
        'OutputsuLis
        '
        Me.OutputsuLis.AllowDrop = True
    End Sub

#End Region

End Class
