Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.OutputsuLis.Items.AddRange(New Object() {"lbf/ft", "lbf/in", "N/m", "mN/m", "J/m^2", "mJ/m^2", "mJ/cm^2", "erg/cm^2", "kgf/m", "dyne/cm"})
        Me.OutputsuLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputsuLis.Name = "OutputsuLis"
        Me.OutputsuLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputsuLis.TabIndex = 0
        Me.GroupBox50.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputsuLis})
        Me.GroupBox50.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox50.TabIndex = 22
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "Input"
        Me.InputsuLis.Items.AddRange(New Object() {"lbf/ft", "lbf/in", "N/m", "mN/m", "J/m^2", "mJ/m^2", "mJ/cm^2", "erg/cm^2", "kgf/m", "dyne/cm"})
        Me.InputsuLis.Location = New System.Drawing.Point(8, 16)
        Me.InputsuLis.Name = "InputsuLis"
        Me.InputsuLis.Size = New System.Drawing.Size(150, 147)
        Me.InputsuLis.TabIndex = 0
        Me.Temperature.AutoScroll = True
        Me.Temperature.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputtmpLb, Me.InputtmpLb, Me.Button28, Me.OutputtmpTxt, Me.InputtmpTxt, Me.GroupBox55, Me.GroupBox56})
        Me.Temperature.Location = New System.Drawing.Point(4, 94)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(402, 322)
        Me.Temperature.TabIndex = 31
        Me.Temperature.Text = "Temperature"
        Me.OutputtmpLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputtmpLb.Name = "OutputtmpLb"
        Me.OutputtmpLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputtmpLb.TabIndex = 35
        Me.InputtmpLb.Location = New System.Drawing.Point(136, 200)
        Me.InputtmpLb.Name = "InputtmpLb"
        Me.InputtmpLb.Size = New System.Drawing.Size(56, 23)
        Me.InputtmpLb.TabIndex = 34
        Me.Button28.Location = New System.Drawing.Point(160, 240)
        Me.Button28.Name = "Button28"
        Me.Button28.TabIndex = 33
        Me.Button28.Text = "Convert"
        Me.OutputtmpTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputtmpTxt.Name = "OutputtmpTxt"
        Me.OutputtmpTxt.ReadOnly = True
        Me.OutputtmpTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputtmpTxt.TabIndex = 32
        Me.OutputtmpTxt.Text = ""
        Me.InputtmpTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputtmpTxt.Name = "InputtmpTxt"
        Me.InputtmpTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputtmpTxt.TabIndex = 31
        Me.InputtmpTxt.Text = ""
        Me.GroupBox55.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputtmpLis})
        Me.GroupBox55.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox55.TabIndex = 30
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Output"
        Me.OutputtmpLis.AllowDrop = True
        Me.OutputtmpLis.Items.AddRange(New Object() {"F", "C", "R", "K"})
        Me.OutputtmpLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputtmpLis.Name = "OutputtmpLis"
        Me.OutputtmpLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputtmpLis.TabIndex = 0
        Me.GroupBox56.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputtmpLis})
        Me.GroupBox56.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox56.TabIndex = 29
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Input"
        Me.InputtmpLis.Items.AddRange(New Object() {"F", "C", "R", "K"})
        Me.InputtmpLis.Location = New System.Drawing.Point(8, 16)
        Me.InputtmpLis.Name = "InputtmpLis"
        Me.InputtmpLis.Size = New System.Drawing.Size(150, 147)
        Me.InputtmpLis.TabIndex = 0
        Me.ThermalConductivity.AutoScroll = True
        Me.ThermalConductivity.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputthTxt, Me.GroupBox51, Me.GroupBox52, Me.OutputthLb, Me.InputthLb, Me.Button26, Me.OutputthTxt})
        Me.ThermalConductivity.Location = New System.Drawing.Point(4, 94)
        Me.ThermalConductivity.Name = "ThermalConductivity"
        Me.ThermalConductivity.Size = New System.Drawing.Size(402, 322)
        Me.ThermalConductivity.TabIndex = 24
        Me.ThermalConductivity.Text = "Thermal Conductivity"
        Me.InputthTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputthTxt.Name = "InputthTxt"
        Me.InputthTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputthTxt.TabIndex = 31
        Me.InputthTxt.Text = ""
        Me.GroupBox51.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputthLis})
        Me.GroupBox51.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox51.TabIndex = 30
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Output"
        Me.OutputthLis.AllowDrop = True
        Me.OutputthLis.Items.AddRange(New Object() {"Btu/(h.ft^2F/ft)", "Btu/(h.ft^2 F/in)", "Btu/(s.ft^2 F/ft)", "MW/(m^2 K/m)", "kW/(m^2 K/m)", "W/(m^2 K/m)", "W/(m^2 K/cm)", "W/(cm^2 C/cm)", "W/(in^2 F/in)", "kJ/(h.m^2.K/m)", "J/(s.m^2 C/m)", "kcal/(h.m^2 C/m)", "cal/(s.cm^2 C/cm)"})
        Me.OutputthLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputthLis.Name = "OutputthLis"
        Me.OutputthLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputthLis.TabIndex = 0
        Me.GroupBox52.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputthLis})
        Me.GroupBox52.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox52.TabIndex = 29
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Input"
        Me.InputthLis.Items.AddRange(New Object() {"Btu/(h.ft^2F/ft)", "Btu/(h.ft^2 F/in)", "Btu/(s.ft^2 F/ft)", "MW/(m^2 K/m)", "kW/(m^2 K/m)", "W/(m^2 K/m)", "W/(m^2 K/cm)", "W/(cm^2 C/cm)", "W/(in^2 F/in)", "kJ/(h.m^2.K/m)", "J/(s.m^2 C/m)", "kcal/(h.m^2 C/m)", "cal/(s.cm^2 C/cm)"})
        Me.InputthLis.Location = New System.Drawing.Point(8, 16)
        Me.InputthLis.Name = "InputthLis"
        Me.InputthLis.Size = New System.Drawing.Size(150, 147)
        Me.InputthLis.TabIndex = 0
        Me.OutputthLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputthLb.Name = "OutputthLb"
        Me.OutputthLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputthLb.TabIndex = 35
        Me.InputthLb.Location = New System.Drawing.Point(136, 200)
        Me.InputthLb.Name = "InputthLb"
        Me.InputthLb.Size = New System.Drawing.Size(56, 23)
        Me.InputthLb.TabIndex = 34
        Me.Button26.Location = New System.Drawing.Point(160, 240)
        Me.Button26.Name = "Button26"
        Me.Button26.TabIndex = 33
        Me.Button26.Text = "Convert"
        Me.OutputthTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputthTxt.Name = "OutputthTxt"
        Me.OutputthTxt.ReadOnly = True
        Me.OutputthTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputthTxt.TabIndex = 32
        Me.OutputthTxt.Text = ""
        Me.Torque.AutoScroll = True
        Me.Torque.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputtoTxt, Me.GroupBox53, Me.GroupBox54, Me.OutputtoLb, Me.InputtoLb, Me.Button27, Me.OutputtoTxt})
        Me.Torque.Location = New System.Drawing.Point(4, 94)
        Me.Torque.Name = "Torque"
        Me.Torque.Size = New System.Drawing.Size(402, 322)
        Me.Torque.TabIndex = 25
        Me.Torque.Text = "Torque"
        Me.InputtoTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputtoTxt.Name = "InputtoTxt"
        Me.InputtoTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputtoTxt.TabIndex = 38
        Me.InputtoTxt.Text = ""
        Me.GroupBox53.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputtoLis})
        Me.GroupBox53.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox53.TabIndex = 37
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Output"
        Me.OutputtoLis.AllowDrop = True
        Me.OutputtoLis.Items.AddRange(New Object() {"lbf.ft", "lbf.in", "kN.m", "N.m", "N.cm", "N.mm", "kgf.m", "dyne.cm"})
        Me.OutputtoLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputtoLis.Name = "OutputtoLis"
        Me.OutputtoLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputtoLis.TabIndex = 0
        Me.GroupBox54.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputtoLis})
        Me.GroupBox54.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox54.TabIndex = 36
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Input"
        Me.InputtoLis.Items.AddRange(New Object() {"lbf.ft", "lbf.in", "kN.m", "N.m", "N.cm", "N.mm", "kgf.m", "dyne.cm"})
        Me.InputtoLis.Location = New System.Drawing.Point(8, 16)
        Me.InputtoLis.Name = "InputtoLis"
        Me.InputtoLis.Size = New System.Drawing.Size(150, 147)
        Me.InputtoLis.TabIndex = 0
        Me.OutputtoLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputtoLb.Name = "OutputtoLb"
        Me.OutputtoLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputtoLb.TabIndex = 42
        Me.InputtoLb.Location = New System.Drawing.Point(136, 200)
        Me.InputtoLb.Name = "InputtoLb"
        Me.InputtoLb.Size = New System.Drawing.Size(56, 23)
        Me.InputtoLb.TabIndex = 41
        Me.Button27.Location = New System.Drawing.Point(160, 240)
        Me.Button27.Name = "Button27"
        Me.Button27.TabIndex = 40
        Me.Button27.Text = "Convert"
        Me.OutputtoTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputtoTxt.Name = "OutputtoTxt"
        Me.OutputtoTxt.ReadOnly = True
        Me.OutputtoTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputtoTxt.TabIndex = 39
        Me.OutputtoTxt.Text = ""
        Me.VelocityAngular.AutoScroll = True
        Me.VelocityAngular.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputvaLb, Me.OutputvaTxt, Me.GroupBox12, Me.InputvaLb, Me.Button6, Me.InputvaTxt, Me.GroupBox11})
        Me.VelocityAngular.Location = New System.Drawing.Point(4, 112)
        Me.VelocityAngular.Name = "VelocityAngular"
        Me.VelocityAngular.Size = New System.Drawing.Size(402, 304)
        Me.VelocityAngular.TabIndex = 26
        Me.VelocityAngular.Text = "Velocity (Angular)"
        Me.OutputvaLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputvaLb.Name = "OutputvaLb"
        Me.OutputvaLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputvaLb.TabIndex = 54
        Me.OutputvaTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputvaTxt.Name = "OutputvaTxt"
        Me.OutputvaTxt.ReadOnly = True
        Me.OutputvaTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputvaTxt.TabIndex = 51
        Me.OutputvaTxt.Text = ""
        Me.GroupBox12.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputvaLis})
        Me.GroupBox12.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox12.TabIndex = 49
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Output"
        Me.OutputvaLis.Items.AddRange(New Object() {"RPM", "RPS", "rad/min", "rad/s", "deg/min", "deg/s"})
        Me.OutputvaLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputvaLis.Name = "OutputvaLis"
        Me.OutputvaLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputvaLis.TabIndex = 0
        Me.InputvaLb.Location = New System.Drawing.Point(136, 200)
        Me.InputvaLb.Name = "InputvaLb"
        Me.InputvaLb.Size = New System.Drawing.Size(56, 23)
        Me.InputvaLb.TabIndex = 53
        Me.Button6.Location = New System.Drawing.Point(160, 240)
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 52
        Me.Button6.Text = "Convert"
        Me.InputvaTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputvaTxt.Name = "InputvaTxt"
        Me.InputvaTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputvaTxt.TabIndex = 50
        Me.InputvaTxt.Text = ""
        Me.GroupBox11.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputvaLis})
        Me.GroupBox11.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox11.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox11.TabIndex = 48
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Input"
        Me.InputvaLis.Items.AddRange(New Object() {"RPM", "RPS", "rad/min", "rad/s", "deg/min", "deg/s", ""})
        Me.InputvaLis.Location = New System.Drawing.Point(8, 16)
        Me.InputvaLis.Name = "InputvaLis"
        Me.InputvaLis.Size = New System.Drawing.Size(150, 147)
        Me.InputvaLis.TabIndex = 0
        Me.VelocityLinear.AutoScroll = True
        Me.VelocityLinear.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputvlLb, Me.InputvlLb, Me.Button5, Me.OutputvlTxt, Me.InputvlTxt, Me.GroupBox9, Me.GroupBox10})
        Me.VelocityLinear.Location = New System.Drawing.Point(4, 112)
        Me.VelocityLinear.Name = "VelocityLinear"
        Me.VelocityLinear.Size = New System.Drawing.Size(402, 304)
        Me.VelocityLinear.TabIndex = 27
        Me.VelocityLinear.Text = "Velocity (Linear)"
        Me.OutputvlLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputvlLb.Name = "OutputvlLb"
        Me.OutputvlLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputvlLb.TabIndex = 40
        Me.InputvlLb.Location = New System.Drawing.Point(136, 200)
        Me.InputvlLb.Name = "InputvlLb"
        Me.InputvlLb.Size = New System.Drawing.Size(56, 23)
        Me.InputvlLb.TabIndex = 39
        Me.Button5.Location = New System.Drawing.Point(160, 240)
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 38
        Me.Button5.Text = "Convert"
        Me.OutputvlTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputvlTxt.Name = "OutputvlTxt"
        Me.OutputvlTxt.ReadOnly = True
        Me.OutputvlTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputvlTxt.TabIndex = 37
        Me.OutputvlTxt.Text = ""
        Me.InputvlTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputvlTxt.Name = "InputvlTxt"
        Me.InputvlTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputvlTxt.TabIndex = 36
        Me.InputvlTxt.Text = ""
        Me.GroupBox9.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputvlLis})
        Me.GroupBox9.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox9.TabIndex = 34
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Input"
        Me.InputvlLis.Items.AddRange(New Object() {"ft/s", "ft/min", "ft/h", "in/s", "in/min", "in/h", "m/s", "m/min", "m/h", "cm/s", "cm/min", "cm/h", "mm/s", "mile/h", "km/h", ""})
        Me.InputvlLis.Location = New System.Drawing.Point(8, 16)
        Me.InputvlLis.Name = "InputvlLis"
        Me.InputvlLis.Size = New System.Drawing.Size(150, 147)
        Me.InputvlLis.TabIndex = 0
        Me.GroupBox10.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputvlLis})
        Me.GroupBox10.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox10.TabIndex = 35
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Output"
        Me.OutputvlLis.Items.AddRange(New Object() {"ft/s", "ft/min", "ft/h", "in/s", "in/min", "in/h", "m/s", "m/min", "m/h", "cm/s", "cm/min", "cm/h", "mm/s", "mile/h", "km/h"})
        Me.OutputvlLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputvlLis.Name = "OutputvlLis"
        Me.OutputvlLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputvlLis.TabIndex = 0
        Me.ViscosityAbsolute.AutoScroll = True
        Me.ViscosityAbsolute.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button29, Me.OutputvisaTxt, Me.GroupBox57, Me.OutputvisaLb, Me.InputvisaLb, Me.InputvisaTxt, Me.GroupBox58})
        Me.ViscosityAbsolute.Location = New System.Drawing.Point(4, 112)
        Me.ViscosityAbsolute.Name = "ViscosityAbsolute"
        Me.ViscosityAbsolute.Size = New System.Drawing.Size(402, 304)
        Me.ViscosityAbsolute.TabIndex = 32
        Me.ViscosityAbsolute.Text = "Viscosity(dynamic)"
        Me.Button29.Location = New System.Drawing.Point(160, 240)
        Me.Button29.Name = "Button29"
        Me.Button29.TabIndex = 12
        Me.Button29.Text = "Convert"
        Me.OutputvisaTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputvisaTxt.Name = "OutputvisaTxt"
        Me.OutputvisaTxt.ReadOnly = True
        Me.OutputvisaTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputvisaTxt.TabIndex = 11
        Me.OutputvisaTxt.Text = ""
        Me.GroupBox57.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputvisaLis})
        Me.GroupBox57.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox57.TabIndex = 8
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Input"
        Me.InputvisaLis.Items.AddRange(New Object() {"lb/(ft.s)", "lb/(ft.h)", "slugs/(ft.s)", "lbf.s/ft^2", "lbf.s/in^2", "Pa.s", "N.s/m^2 ", "g/(cm.s)", "dyne.s/cm^2 ", "kg/(m.h)", "kg/(m.s)", "kgf.s/m^2"})
        Me.InputvisaLis.Location = New System.Drawing.Point(8, 16)
        Me.InputvisaLis.Name = "InputvisaLis"
        Me.InputvisaLis.Size = New System.Drawing.Size(150, 147)
        Me.InputvisaLis.TabIndex = 0
        Me.OutputvisaLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputvisaLb.Name = "OutputvisaLb"
        Me.OutputvisaLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputvisaLb.TabIndex = 14
        Me.InputvisaLb.Location = New System.Drawing.Point(136, 200)
        Me.InputvisaLb.Name = "InputvisaLb"
        Me.InputvisaLb.Size = New System.Drawing.Size(56, 23)
        Me.InputvisaLb.TabIndex = 13
        Me.InputvisaTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputvisaTxt.Name = "InputvisaTxt"
        Me.InputvisaTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputvisaTxt.TabIndex = 10
        Me.InputvisaTxt.Text = ""
        Me.GroupBox58.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputvisaLis})
        Me.GroupBox58.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox58.TabIndex = 9
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Output"
        Me.OutputvisaLis.AllowDrop = True
        Me.OutputvisaLis.Items.AddRange(New Object() {"lb/(ft.s)", "lb/(ft.h)", "slugs/(ft.s)", "lbf.s/ft^2", "lbf.s/in^2", "Pa.s", "N.s/m^2 ", "g/(cm.s)", "dyne.s/cm^2 ", "kg/(m.h)", "kg/(m.s)", "kgf.s/m^2"})
        Me.OutputvisaLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputvisaLis.Name = "OutputvisaLis"
        Me.OutputvisaLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputvisaLis.TabIndex = 0
        Me.ViscosityKinematic.AutoScroll = True
        Me.ViscosityKinematic.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button30, Me.OutputviskTxt, Me.GroupBox59, Me.OutputviskLb, Me.InputviskLb, Me.InputviskTxt, Me.GroupBox60})
        Me.ViscosityKinematic.Location = New System.Drawing.Point(4, 112)
        Me.ViscosityKinematic.Name = "ViscosityKinematic"
        Me.ViscosityKinematic.Size = New System.Drawing.Size(402, 304)
        Me.ViscosityKinematic.TabIndex = 29
        Me.ViscosityKinematic.Text = "Viscosity (kinematic)"
        Me.Button30.Location = New System.Drawing.Point(160, 240)
        Me.Button30.Name = "Button30"
        Me.Button30.TabIndex = 19
        Me.Button30.Text = "Convert"
        Me.OutputviskTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputviskTxt.Name = "OutputviskTxt"
        Me.OutputviskTxt.ReadOnly = True
        Me.OutputviskTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputviskTxt.TabIndex = 18
        Me.OutputviskTxt.Text = ""
        Me.GroupBox59.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputviskLis})
        Me.GroupBox59.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox59.TabIndex = 15
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "Input"
        Me.InputviskLis.Items.AddRange(New Object() {"ft^2/h", "ft^2/s", "in^2/s", "m^2/s", "m^2/h", "cm^2/s", "mm^2/s"})
        Me.InputviskLis.Location = New System.Drawing.Point(8, 16)
        Me.InputviskLis.Name = "InputviskLis"
        Me.InputviskLis.Size = New System.Drawing.Size(150, 147)
        Me.InputviskLis.TabIndex = 0
        Me.OutputviskLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputviskLb.Name = "OutputviskLb"
        Me.OutputviskLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputviskLb.TabIndex = 21
        Me.InputviskLb.Location = New System.Drawing.Point(136, 200)
        Me.InputviskLb.Name = "InputviskLb"
        Me.InputviskLb.Size = New System.Drawing.Size(56, 23)
        Me.InputviskLb.TabIndex = 20
        Me.InputviskTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputviskTxt.Name = "InputviskTxt"
        Me.InputviskTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputviskTxt.TabIndex = 17
        Me.InputviskTxt.Text = ""
        Me.GroupBox60.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputviskLis})
        Me.GroupBox60.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox60.TabIndex = 16
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "Output"
    End Sub

#End Region

End Class
