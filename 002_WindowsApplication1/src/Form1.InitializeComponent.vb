Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.AccelerationTb = New System.Windows.Forms.TabPage
        Me.Accoutlb = New System.Windows.Forms.Label
        Me.Accinlb = New System.Windows.Forms.Label
        Me.ConvertBtn = New System.Windows.Forms.Button
        Me.OutputTxt = New System.Windows.Forms.TextBox
        Me.InputTxt = New System.Windows.Forms.TextBox
        Me.OutputBx = New System.Windows.Forms.GroupBox
        Me.OutputLis = New System.Windows.Forms.ListBox
        Me.InputBx = New System.Windows.Forms.GroupBox
        Me.InputLis = New System.Windows.Forms.ListBox
        Me.Pressure = New System.Windows.Forms.TabPage
        Me.OutputprLb = New System.Windows.Forms.Label
        Me.InputprLb = New System.Windows.Forms.Label
        Me.Button23 = New System.Windows.Forms.Button
        Me.OutputprTxt = New System.Windows.Forms.TextBox
        Me.InputprTxt = New System.Windows.Forms.TextBox
        Me.GroupBox45 = New System.Windows.Forms.GroupBox
        Me.OutputprLis = New System.Windows.Forms.ListBox
        Me.GroupBox46 = New System.Windows.Forms.GroupBox
        Me.InputprLis = New System.Windows.Forms.ListBox
        Me.Angle = New System.Windows.Forms.TabPage
        Me.AngoutLb = New System.Windows.Forms.Label
        Me.AnginLb = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.AngoutTxt = New System.Windows.Forms.TextBox
        Me.AnginTxt = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.OutputAng = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.InputAng = New System.Windows.Forms.ListBox
        Me.Power = New System.Windows.Forms.TabPage
        Me.OutputpoLb = New System.Windows.Forms.Label
        Me.InputpoLb = New System.Windows.Forms.Label
        Me.Button22 = New System.Windows.Forms.Button
        Me.OutputpoTxt = New System.Windows.Forms.TextBox
        Me.InputpoTxt = New System.Windows.Forms.TextBox
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.OutputpoLis = New System.Windows.Forms.ListBox
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.InputpoLis = New System.Windows.Forms.ListBox
        Me.Length = New System.Windows.Forms.TabPage
        Me.OutputlLb = New System.Windows.Forms.Label
        Me.InputlLb = New System.Windows.Forms.Label
        Me.Button18 = New System.Windows.Forms.Button
        Me.OutputlTxt = New System.Windows.Forms.TextBox
        Me.InputlTxt = New System.Windows.Forms.TextBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.OutputlLis = New System.Windows.Forms.ListBox
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.InputlLis = New System.Windows.Forms.ListBox
        Me.Mass = New System.Windows.Forms.TabPage
        Me.OutputmLb = New System.Windows.Forms.Label
        Me.InputmLb = New System.Windows.Forms.Label
        Me.Button19 = New System.Windows.Forms.Button
        Me.OutputmTxt = New System.Windows.Forms.TextBox
        Me.InputmTxt = New System.Windows.Forms.TextBox
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.OutputmLis = New System.Windows.Forms.ListBox
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.InputmLis = New System.Windows.Forms.ListBox
        Me.MassFlow = New System.Windows.Forms.TabPage
        Me.OutputmfLb = New System.Windows.Forms.Label
        Me.InputmfLb = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.OutputmfTxt = New System.Windows.Forms.TextBox
        Me.InputmfTxt = New System.Windows.Forms.TextBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.InputmfLis = New System.Windows.Forms.ListBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.OutputmfLis = New System.Windows.Forms.ListBox
        Me.Momentum = New System.Windows.Forms.TabPage
        Me.OutputmoLb = New System.Windows.Forms.Label
        Me.InputmoLb = New System.Windows.Forms.Label
        Me.Button20 = New System.Windows.Forms.Button
        Me.OutputmoTxt = New System.Windows.Forms.TextBox
        Me.InputmoTxt = New System.Windows.Forms.TextBox
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.InputmoLis = New System.Windows.Forms.ListBox
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.OutputmoLis = New System.Windows.Forms.ListBox
        Me.MomentInertia = New System.Windows.Forms.TabPage
        Me.OutputmiLb = New System.Windows.Forms.Label
        Me.InputmiLb = New System.Windows.Forms.Label
        Me.Button21 = New System.Windows.Forms.Button
        Me.OutputmiTxt = New System.Windows.Forms.TextBox
        Me.InputmiTxt = New System.Windows.Forms.TextBox
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.OutputmiLis = New System.Windows.Forms.ListBox
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.InputmiLis = New System.Windows.Forms.ListBox
        Me.Area = New System.Windows.Forms.TabPage
        Me.AreaoutLb = New System.Windows.Forms.Label
        Me.AreainLb = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.AreaoutTxt = New System.Windows.Forms.TextBox
        Me.AreainTxt = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.OutputArealis = New System.Windows.Forms.ListBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.InputArealis = New System.Windows.Forms.ListBox
        Me.Density = New System.Windows.Forms.TabPage
        Me.OutputdenLb = New System.Windows.Forms.Label
        Me.InputdenLb = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.OutputdenTxt = New System.Windows.Forms.TextBox
        Me.InputdenTxt = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.OutputdenLis = New System.Windows.Forms.ListBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.InputdenLis = New System.Windows.Forms.ListBox
        Me.Energy = New System.Windows.Forms.TabPage
        Me.OutputenLb = New System.Windows.Forms.Label
        Me.InputenLb = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.OutputenTxt = New System.Windows.Forms.TextBox
        Me.InputenTxt = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.InputenLis = New System.Windows.Forms.ListBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.OutputenLis = New System.Windows.Forms.ListBox
        Me.Enthalpy = New System.Windows.Forms.TabPage
        Me.OutputentmLb = New System.Windows.Forms.Label
        Me.InputentmLb = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.OutputentmTxt = New System.Windows.Forms.TextBox
        Me.InputentmTxt = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.InputentmLis = New System.Windows.Forms.ListBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.OutputentmLis = New System.Windows.Forms.ListBox
        Me.EnthalpyVol = New System.Windows.Forms.TabPage
        Me.OutputentvLb = New System.Windows.Forms.Label
        Me.InputentvLb = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.OutputentvTxt = New System.Windows.Forms.TextBox
        Me.InputentvTxt = New System.Windows.Forms.TextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.InputentvLis = New System.Windows.Forms.ListBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.OutputentvLis = New System.Windows.Forms.ListBox
        Me.Entropy = New System.Windows.Forms.TabPage
        Me.OutputentrLb = New System.Windows.Forms.Label
        Me.InputentrLb = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.OutputentrTxt = New System.Windows.Forms.TextBox
        Me.InputentrTxt = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.InputentrLis = New System.Windows.Forms.ListBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.OutputentrLis = New System.Windows.Forms.ListBox
        Me.Flow = New System.Windows.Forms.TabPage
        Me.OutputflLb = New System.Windows.Forms.Label
        Me.InputflLb = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.OutputflTxt = New System.Windows.Forms.TextBox
        Me.InputflTxt = New System.Windows.Forms.TextBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.InputflLis = New System.Windows.Forms.ListBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.OutputflLis = New System.Windows.Forms.ListBox
        Me.Force = New System.Windows.Forms.TabPage
        Me.OutputfoLb = New System.Windows.Forms.Label
        Me.InputfoLb = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.OutputfoTxt = New System.Windows.Forms.TextBox
        Me.InputfoTxt = New System.Windows.Forms.TextBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.InputfoLis = New System.Windows.Forms.ListBox
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.OutputfoLis = New System.Windows.Forms.ListBox
        Me.Frequency = New System.Windows.Forms.TabPage
        Me.OutputfrLb = New System.Windows.Forms.Label
        Me.InputfrLb = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.OutputfrTxt = New System.Windows.Forms.TextBox
        Me.InputfrTxt = New System.Windows.Forms.TextBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.InputfrLis = New System.Windows.Forms.ListBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.OutputfrLis = New System.Windows.Forms.ListBox
        Me.HeatCapacity = New System.Windows.Forms.TabPage
        Me.OutputhcLb = New System.Windows.Forms.Label
        Me.InputhcLb = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.OutputhcTxt = New System.Windows.Forms.TextBox
        Me.InputhcTxt = New System.Windows.Forms.TextBox
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.OutputhcLis = New System.Windows.Forms.ListBox
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.InputhcLis = New System.Windows.Forms.ListBox
        Me.HeatFlux = New System.Windows.Forms.TabPage
        Me.Button15 = New System.Windows.Forms.Button
        Me.OutputhfTxt = New System.Windows.Forms.TextBox
        Me.InputhfTxt = New System.Windows.Forms.TextBox
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.OutputhfLis = New System.Windows.Forms.ListBox
        Me.OutputhfLb = New System.Windows.Forms.Label
        Me.InputhfLb = New System.Windows.Forms.Label
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.InputhfLis = New System.Windows.Forms.ListBox
        Me.HeatTransferCoefficient = New System.Windows.Forms.TabPage
        Me.Button16 = New System.Windows.Forms.Button
        Me.OutputhtTxt = New System.Windows.Forms.TextBox
        Me.InputhtTxt = New System.Windows.Forms.TextBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.OutputhtLis = New System.Windows.Forms.ListBox
        Me.OutputhtLb = New System.Windows.Forms.Label
        Me.InputhtLb = New System.Windows.Forms.Label
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.InputhtLis = New System.Windows.Forms.ListBox
        Me.HeatRate = New System.Windows.Forms.TabPage
        Me.Button17 = New System.Windows.Forms.Button
        Me.OutputhrTxt = New System.Windows.Forms.TextBox
        Me.InputhrTxt = New System.Windows.Forms.TextBox
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.OutputhrLis = New System.Windows.Forms.ListBox
        Me.OutputhrLb = New System.Windows.Forms.Label
        Me.InputhrLb = New System.Windows.Forms.Label
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.InputhrLis = New System.Windows.Forms.ListBox
        Me.Stress = New System.Windows.Forms.TabPage
        Me.OutputstLb = New System.Windows.Forms.Label
        Me.InputstLb = New System.Windows.Forms.Label
        Me.Button24 = New System.Windows.Forms.Button
        Me.OutputstTxt = New System.Windows.Forms.TextBox
        Me.InputstTxt = New System.Windows.Forms.TextBox
        Me.GroupBox47 = New System.Windows.Forms.GroupBox
        Me.OutputstLis = New System.Windows.Forms.ListBox
        Me.GroupBox48 = New System.Windows.Forms.GroupBox
        Me.InputstLis = New System.Windows.Forms.ListBox
        Me.SurfaceTension = New System.Windows.Forms.TabPage
        Me.OutputsuLb = New System.Windows.Forms.Label
        Me.InputsuLb = New System.Windows.Forms.Label
        Me.Button25 = New System.Windows.Forms.Button
        Me.OutputsuTxt = New System.Windows.Forms.TextBox
        Me.InputsuTxt = New System.Windows.Forms.TextBox
        Me.GroupBox49 = New System.Windows.Forms.GroupBox
        Me.OutputsuLis = New System.Windows.Forms.ListBox
        Me.GroupBox50 = New System.Windows.Forms.GroupBox
        Me.InputsuLis = New System.Windows.Forms.ListBox
        Me.Temperature = New System.Windows.Forms.TabPage
        Me.OutputtmpLb = New System.Windows.Forms.Label
        Me.InputtmpLb = New System.Windows.Forms.Label
        Me.Button28 = New System.Windows.Forms.Button
        Me.OutputtmpTxt = New System.Windows.Forms.TextBox
        Me.InputtmpTxt = New System.Windows.Forms.TextBox
        Me.GroupBox55 = New System.Windows.Forms.GroupBox
        Me.OutputtmpLis = New System.Windows.Forms.ListBox
        Me.GroupBox56 = New System.Windows.Forms.GroupBox
        Me.InputtmpLis = New System.Windows.Forms.ListBox
        Me.ThermalConductivity = New System.Windows.Forms.TabPage
        Me.InputthTxt = New System.Windows.Forms.TextBox
        Me.GroupBox51 = New System.Windows.Forms.GroupBox
        Me.OutputthLis = New System.Windows.Forms.ListBox
        Me.GroupBox52 = New System.Windows.Forms.GroupBox
        Me.InputthLis = New System.Windows.Forms.ListBox
        Me.OutputthLb = New System.Windows.Forms.Label
        Me.InputthLb = New System.Windows.Forms.Label
        Me.Button26 = New System.Windows.Forms.Button
        Me.OutputthTxt = New System.Windows.Forms.TextBox
        Me.Torque = New System.Windows.Forms.TabPage
        Me.InputtoTxt = New System.Windows.Forms.TextBox
        Me.GroupBox53 = New System.Windows.Forms.GroupBox
        Me.OutputtoLis = New System.Windows.Forms.ListBox
        Me.GroupBox54 = New System.Windows.Forms.GroupBox
        Me.InputtoLis = New System.Windows.Forms.ListBox
        Me.OutputtoLb = New System.Windows.Forms.Label
        Me.InputtoLb = New System.Windows.Forms.Label
        Me.Button27 = New System.Windows.Forms.Button
        Me.OutputtoTxt = New System.Windows.Forms.TextBox
        Me.VelocityAngular = New System.Windows.Forms.TabPage
        Me.OutputvaLb = New System.Windows.Forms.Label
        Me.OutputvaTxt = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.OutputvaLis = New System.Windows.Forms.ListBox
        Me.InputvaLb = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.InputvaTxt = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.InputvaLis = New System.Windows.Forms.ListBox
        Me.VelocityLinear = New System.Windows.Forms.TabPage
        Me.OutputvlLb = New System.Windows.Forms.Label
        Me.InputvlLb = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.OutputvlTxt = New System.Windows.Forms.TextBox
        Me.InputvlTxt = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.InputvlLis = New System.Windows.Forms.ListBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.OutputvlLis = New System.Windows.Forms.ListBox
        Me.ViscosityAbsolute = New System.Windows.Forms.TabPage
        Me.Button29 = New System.Windows.Forms.Button
        Me.OutputvisaTxt = New System.Windows.Forms.TextBox
        Me.GroupBox57 = New System.Windows.Forms.GroupBox
        Me.InputvisaLis = New System.Windows.Forms.ListBox
        Me.OutputvisaLb = New System.Windows.Forms.Label
        Me.InputvisaLb = New System.Windows.Forms.Label
        Me.InputvisaTxt = New System.Windows.Forms.TextBox
        Me.GroupBox58 = New System.Windows.Forms.GroupBox
        Me.OutputvisaLis = New System.Windows.Forms.ListBox
        Me.ViscosityKinematic = New System.Windows.Forms.TabPage
        Me.Button30 = New System.Windows.Forms.Button
        Me.OutputviskTxt = New System.Windows.Forms.TextBox
        Me.GroupBox59 = New System.Windows.Forms.GroupBox
        Me.InputviskLis = New System.Windows.Forms.ListBox
        Me.OutputviskLb = New System.Windows.Forms.Label
        Me.InputviskLb = New System.Windows.Forms.Label
        Me.InputviskTxt = New System.Windows.Forms.TextBox
        Me.GroupBox60 = New System.Windows.Forms.GroupBox
        Me.OutputviskLis = New System.Windows.Forms.ListBox
        Me.Volume = New System.Windows.Forms.TabPage
        Me.Button31 = New System.Windows.Forms.Button
        Me.OutputvolTxt = New System.Windows.Forms.TextBox
        Me.GroupBox61 = New System.Windows.Forms.GroupBox
        Me.InputvolLis = New System.Windows.Forms.ListBox
        Me.OutputvolLb = New System.Windows.Forms.Label
        Me.InputvolLb = New System.Windows.Forms.Label
        Me.GroupBox62 = New System.Windows.Forms.GroupBox
        Me.OutputvolLis = New System.Windows.Forms.ListBox
        Me.InputvolTxt = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.AccelerationTb.SuspendLayout()
        Me.OutputBx.SuspendLayout()
        Me.InputBx.SuspendLayout()
        Me.Pressure.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.Angle.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Power.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.Length.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.Mass.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.MassFlow.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.Momentum.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.MomentInertia.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.Area.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Density.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Energy.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Enthalpy.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.EnthalpyVol.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.Entropy.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Flow.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Force.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.Frequency.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.HeatCapacity.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.HeatFlux.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.HeatTransferCoefficient.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.HeatRate.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.Stress.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.SurfaceTension.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.Temperature.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.ThermalConductivity.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.Torque.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.VelocityAngular.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.VelocityLinear.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.ViscosityAbsolute.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.ViscosityKinematic.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.Volume.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.AccelerationTb, Me.Angle, Me.Area, Me.Density, Me.Energy, Me.Enthalpy, Me.EnthalpyVol, Me.Entropy, Me.Length, Me.Mass, Me.MassFlow, Me.Momentum, Me.MomentInertia, Me.Pressure, Me.Power, Me.Flow, Me.Force, Me.Frequency, Me.HeatCapacity, Me.HeatFlux, Me.HeatTransferCoefficient, Me.HeatRate, Me.Stress, Me.SurfaceTension, Me.Temperature, Me.ThermalConductivity, Me.Torque, Me.VelocityAngular, Me.VelocityLinear, Me.ViscosityAbsolute, Me.ViscosityKinematic, Me.Volume})
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(410, 420)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 0
        '
        'AccelerationTb
        '
        Me.AccelerationTb.AutoScroll = True
        Me.AccelerationTb.Controls.AddRange(New System.Windows.Forms.Control() {Me.Accoutlb, Me.Accinlb, Me.ConvertBtn, Me.OutputTxt, Me.InputTxt, Me.OutputBx, Me.InputBx})
        Me.AccelerationTb.Location = New System.Drawing.Point(4, 130)
        Me.AccelerationTb.Name = "AccelerationTb"
        Me.AccelerationTb.Size = New System.Drawing.Size(402, 286)
        Me.AccelerationTb.TabIndex = 0
        Me.AccelerationTb.Text = "Acceleration"
        '
        'Accoutlb
        '
        Me.Accoutlb.Location = New System.Drawing.Point(328, 200)
        Me.Accoutlb.Name = "Accoutlb"
        Me.Accoutlb.Size = New System.Drawing.Size(64, 25)
        Me.Accoutlb.TabIndex = 7
        '
        'Accinlb
        '
        Me.Accinlb.Location = New System.Drawing.Point(128, 200)
        Me.Accinlb.Name = "Accinlb"
        Me.Accinlb.Size = New System.Drawing.Size(56, 25)
        Me.Accinlb.TabIndex = 6
        '
        'ConvertBtn
        '
        Me.ConvertBtn.Location = New System.Drawing.Point(160, 240)
        Me.ConvertBtn.Name = "ConvertBtn"
        Me.ConvertBtn.TabIndex = 5
        Me.ConvertBtn.Text = "Convert"
        '
        'OutputTxt
        '
        Me.OutputTxt.Location = New System.Drawing.Point(224, 200)
        Me.OutputTxt.Name = "OutputTxt"
        Me.OutputTxt.ReadOnly = True
        Me.OutputTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputTxt.TabIndex = 4
        Me.OutputTxt.Text = ""
        '
        'InputTxt
        '
        Me.InputTxt.Location = New System.Drawing.Point(16, 200)
        Me.InputTxt.Name = "InputTxt"
        Me.InputTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputTxt.TabIndex = 2
        Me.InputTxt.Text = ""
        '
        'OutputBx
        '
        Me.OutputBx.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputLis})
        Me.OutputBx.Location = New System.Drawing.Point(224, 8)
        Me.OutputBx.Name = "OutputBx"
        Me.OutputBx.Size = New System.Drawing.Size(170, 174)
        Me.OutputBx.TabIndex = 1
        Me.OutputBx.TabStop = False
        Me.OutputBx.Text = "Output"
        '
        'OutputLis
        '
        Me.OutputLis.AllowDrop = True
        Me.OutputLis.Items.AddRange(New Object() {"ft/h^2", "ft/min^2", "ft/s^2", "in/s^2", "km/h^2", "m/h^2", "m/min^2", "m/s^2", "cm/s^2", "mm/s^2"})
        Me.OutputLis.Location = New System.Drawing.Point(8, 16)
        Me.OutputLis.Name = "OutputLis"
        Me.OutputLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputLis.TabIndex = 0
        '
        'InputBx
        '
        Me.InputBx.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputLis})
        Me.InputBx.Location = New System.Drawing.Point(16, 8)
        Me.InputBx.Name = "InputBx"
        Me.InputBx.Size = New System.Drawing.Size(170, 174)
        Me.InputBx.TabIndex = 0
        Me.InputBx.TabStop = False
        Me.InputBx.Text = "Input"
        '
        'InputLis
        '
        Me.InputLis.Items.AddRange(New Object() {"ft/h^2", "ft/min^2", "ft/s^2", "in/s^2", "km/h^2", "m/h^2", "m/min^2", "m/s^2", "cm/s^2", "mm/s^2"})
        Me.InputLis.Location = New System.Drawing.Point(8, 16)
        Me.InputLis.Name = "InputLis"
        Me.InputLis.Size = New System.Drawing.Size(150, 147)
        Me.InputLis.TabIndex = 0
        '
        'Pressure
        '
        Me.Pressure.AutoScroll = True
        Me.Pressure.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputprLb, Me.InputprLb, Me.Button23, Me.OutputprTxt, Me.InputprTxt, Me.GroupBox45, Me.GroupBox46})
        Me.Pressure.Location = New System.Drawing.Point(4, 58)
        Me.Pressure.Name = "Pressure"
        Me.Pressure.Size = New System.Drawing.Size(402, 358)
        Me.Pressure.TabIndex = 21
        Me.Pressure.Text = "Pressure"
        '
        'OutputprLb
        '
        Me.OutputprLb.Location = New System.Drawing.Point(328, 200)
        Me.OutputprLb.Name = "OutputprLb"
        Me.OutputprLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputprLb.TabIndex = 28
        '
        'InputprLb
        '
        Me.InputprLb.Location = New System.Drawing.Point(128, 200)
        Me.InputprLb.Name = "InputprLb"
        Me.InputprLb.Size = New System.Drawing.Size(56, 23)
        Me.InputprLb.TabIndex = 27
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(160, 240)
        Me.Button23.Name = "Button23"
        Me.Button23.TabIndex = 26
        Me.Button23.Text = "Convert"
        '
        'OutputprTxt
        '
        Me.OutputprTxt.Location = New System.Drawing.Point(224, 200)
        Me.OutputprTxt.Name = "OutputprTxt"
        Me.OutputprTxt.ReadOnly = True
        Me.OutputprTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputprTxt.TabIndex = 25
        Me.OutputprTxt.Text = ""
        '
        'InputprTxt
        '
        Me.InputprTxt.Location = New System.Drawing.Point(16, 200)
        Me.InputprTxt.Name = "InputprTxt"
        Me.InputprTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputprTxt.TabIndex = 24
        Me.InputprTxt.Text = ""
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputprLis})
        Me.GroupBox45.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(170, 174)
        Me.GroupBox45.TabIndex = 23
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Output"
        '
        'OutputprLis
        '
        Me.OutputprLis.AllowDrop = True
        Me.OutputprLis.Items.AddRange(New Object() {"lbf/ft  (psf)", "lbf/in(psi)", "MPa", "kPa", "Pa", "N/m^2", "N/cm^2 ", "N/mm^2 ", "ft Hg", "in Hg", "m  Hg", "cm Hg", "mm Hg", "kgf/m^2 ", "kgf/cm^2 ", "dynes/cm^2 ", "atm", "bar", "mbar", "Torr"})
        Me.OutputprLis.Location = New System.Drawing.Point(8, 16)
        Me.OutputprLis.Name = "OutputprLis"
        Me.OutputprLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputprLis.TabIndex = 0
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputprLis})
        Me.GroupBox46.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(170, 174)
        Me.GroupBox46.TabIndex = 22
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Input"
        '
        'InputprLis
        '
        Me.InputprLis.Items.AddRange(New Object() {"lbf/ft  (psf)", "lbf/in(psi)", "MPa", "kPa", "Pa", "N/m^2", "N/cm^2 ", "N/mm^2 ", "ft Hg", "in Hg", "m  Hg", "cm Hg", "mm Hg", "kgf/m^2 ", "kgf/cm^2 ", "dynes/cm^2 ", "atm", "bar", "mbar", "Torr"})
        Me.InputprLis.Location = New System.Drawing.Point(8, 16)
        Me.InputprLis.Name = "InputprLis"
        Me.InputprLis.Size = New System.Drawing.Size(150, 147)
        Me.InputprLis.TabIndex = 0
        '
        'Angle
        '
        Me.Angle.AutoScroll = True
        Me.Angle.Controls.AddRange(New System.Windows.Forms.Control() {Me.AngoutLb, Me.AnginLb, Me.Button1, Me.AngoutTxt, Me.AnginTxt, Me.GroupBox2, Me.GroupBox1})
        Me.Angle.Location = New System.Drawing.Point(4, 22)
        Me.Angle.Name = "Angle"
        Me.Angle.Size = New System.Drawing.Size(402, 394)
        Me.Angle.TabIndex = 1
        Me.Angle.Text = "Angle"
        '
        'AngoutLb
        '
        Me.AngoutLb.Location = New System.Drawing.Point(328, 200)
        Me.AngoutLb.Name = "AngoutLb"
        Me.AngoutLb.Size = New System.Drawing.Size(64, 24)
        Me.AngoutLb.TabIndex = 12
        '
        'AnginLb
        '
        Me.AnginLb.Location = New System.Drawing.Point(128, 200)
        Me.AnginLb.Name = "AnginLb"
        Me.AnginLb.Size = New System.Drawing.Size(56, 23)
        Me.AnginLb.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(160, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Convert"
        '
        'AngoutTxt
        '
        Me.AngoutTxt.Location = New System.Drawing.Point(224, 200)
        Me.AngoutTxt.Name = "AngoutTxt"
        Me.AngoutTxt.ReadOnly = True
        Me.AngoutTxt.Size = New System.Drawing.Size(96, 20)
        Me.AngoutTxt.TabIndex = 9
        Me.AngoutTxt.Text = ""
        '
        'AnginTxt
        '
        Me.AnginTxt.Location = New System.Drawing.Point(16, 200)
        Me.AnginTxt.Name = "AnginTxt"
        Me.AnginTxt.Size = New System.Drawing.Size(104, 20)
        Me.AnginTxt.TabIndex = 8
        Me.AnginTxt.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputAng})
        Me.GroupBox2.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Output"
        '
        'OutputAng
        '
        Me.OutputAng.Items.AddRange(New Object() {"rad", "deg", "min", "sec", "grad"})
        Me.OutputAng.Location = New System.Drawing.Point(8, 20)
        Me.OutputAng.Name = "OutputAng"
        Me.OutputAng.Size = New System.Drawing.Size(150, 147)
        Me.OutputAng.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputAng})
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input"
        '
        'InputAng
        '
        Me.InputAng.Items.AddRange(New Object() {"rad", "deg", "min", "sec", "grad"})
        Me.InputAng.Location = New System.Drawing.Point(8, 16)
        Me.InputAng.Name = "InputAng"
        Me.InputAng.Size = New System.Drawing.Size(150, 147)
        Me.InputAng.TabIndex = 0
        '
        'Power
        '
        Me.Power.AutoScroll = True
        Me.Power.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputpoLb, Me.InputpoLb, Me.Button22, Me.OutputpoTxt, Me.InputpoTxt, Me.GroupBox43, Me.GroupBox44})
        Me.Power.Location = New System.Drawing.Point(4, 58)
        Me.Power.Name = "Power"
        Me.Power.Size = New System.Drawing.Size(402, 358)
        Me.Power.TabIndex = 20
        Me.Power.Text = "Power"
        '
        'OutputpoLb
        '
        Me.OutputpoLb.Location = New System.Drawing.Point(328, 200)
        Me.OutputpoLb.Name = "OutputpoLb"
        Me.OutputpoLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputpoLb.TabIndex = 21
        '
        'InputpoLb
        '
        Me.InputpoLb.Location = New System.Drawing.Point(128, 200)
        Me.InputpoLb.Name = "InputpoLb"
        Me.InputpoLb.Size = New System.Drawing.Size(60, 23)
        Me.InputpoLb.TabIndex = 20
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(160, 240)
        Me.Button22.Name = "Button22"
        Me.Button22.TabIndex = 19
        Me.Button22.Text = "Convert"
        '
        'OutputpoTxt
        '
        Me.OutputpoTxt.Location = New System.Drawing.Point(224, 200)
        Me.OutputpoTxt.Name = "OutputpoTxt"
        Me.OutputpoTxt.ReadOnly = True
        Me.OutputpoTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputpoTxt.TabIndex = 18
        Me.OutputpoTxt.Text = ""
        '
        'InputpoTxt
        '
        Me.InputpoTxt.Location = New System.Drawing.Point(16, 200)
        Me.InputpoTxt.Name = "InputpoTxt"
        Me.InputpoTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputpoTxt.TabIndex = 17
        Me.InputpoTxt.Text = ""
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputpoLis})
        Me.GroupBox43.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(170, 174)
        Me.GroupBox43.TabIndex = 16
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Output"
        '
        'OutputpoLis
        '
        Me.OutputpoLis.AllowDrop = True
        Me.OutputpoLis.Items.AddRange(New Object() {"Btu/h", "Btu/min", "Btu/s", "MW", "kW", "W", "J/s", "kcal/h", "cal/s", "hp (Metric)", "ft.lbf/h", "ft.lbf/min", "ft.lbf/s"})
        Me.OutputpoLis.Location = New System.Drawing.Point(8, 16)
        Me.OutputpoLis.Name = "OutputpoLis"
        Me.OutputpoLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputpoLis.TabIndex = 0
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputpoLis})
        Me.GroupBox44.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(170, 174)
        Me.GroupBox44.TabIndex = 15
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Input"
        '
        'InputpoLis
        '
        Me.InputpoLis.Items.AddRange(New Object() {"Btu/h", "Btu/min", "Btu/s", "MW", "kW", "W", "J/s", "kcal/h", "cal/s", "hp (Metric)", "ft.lbf/h", "ft.lbf/min", "ft.lbf/s"})
        Me.InputpoLis.Location = New System.Drawing.Point(8, 16)
        Me.InputpoLis.Name = "InputpoLis"
        Me.InputpoLis.Size = New System.Drawing.Size(150, 147)
        Me.InputpoLis.TabIndex = 0
        '
        'Length
        '
        Me.Length.AutoScroll = True
        Me.Length.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputlLb, Me.InputlLb, Me.Button18, Me.OutputlTxt, Me.InputlTxt, Me.GroupBox35, Me.GroupBox36})
        Me.Length.Location = New System.Drawing.Point(4, 40)
        Me.Length.Name = "Length"
        Me.Length.Size = New System.Drawing.Size(402, 376)
        Me.Length.TabIndex = 16
        Me.Length.Text = "Length"
        '
        'OutputlLb
        '
        Me.OutputlLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputlLb.Name = "OutputlLb"
        Me.OutputlLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputlLb.TabIndex = 14
        '
        'InputlLb
        '
        Me.InputlLb.Location = New System.Drawing.Point(136, 200)
        Me.InputlLb.Name = "InputlLb"
        Me.InputlLb.Size = New System.Drawing.Size(56, 23)
        Me.InputlLb.TabIndex = 13
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(160, 240)
        Me.Button18.Name = "Button18"
        Me.Button18.TabIndex = 12
        Me.Button18.Text = "Convert"
        '
        'OutputlTxt
        '
        Me.OutputlTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputlTxt.Name = "OutputlTxt"
        Me.OutputlTxt.ReadOnly = True
        Me.OutputlTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputlTxt.TabIndex = 11
        Me.OutputlTxt.Text = ""
        '
        'InputlTxt
        '
        Me.InputlTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputlTxt.Name = "InputlTxt"
        Me.InputlTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputlTxt.TabIndex = 10
        Me.InputlTxt.Text = ""
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputlLis})
        Me.GroupBox35.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox35.TabIndex = 9
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Output"
        '
        'OutputlLis
        '
        Me.OutputlLis.AllowDrop = True
        Me.OutputlLis.Items.AddRange(New Object() {"mile", "yard", "ft", "in", "km", "m", "cm", "mm", "micron"})
        Me.OutputlLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputlLis.Name = "OutputlLis"
        Me.OutputlLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputlLis.TabIndex = 0
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputlLis})
        Me.GroupBox36.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox36.TabIndex = 8
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Input"
        '
        'InputlLis
        '
        Me.InputlLis.Items.AddRange(New Object() {"mile", "yard", "ft", "in", "km", "m", "cm", "mm", "micron"})
        Me.InputlLis.Location = New System.Drawing.Point(8, 16)
        Me.InputlLis.Name = "InputlLis"
        Me.InputlLis.Size = New System.Drawing.Size(150, 147)
        Me.InputlLis.TabIndex = 0
        '
        'Mass
        '
        Me.Mass.AutoScroll = True
        Me.Mass.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputmLb, Me.InputmLb, Me.Button19, Me.OutputmTxt, Me.InputmTxt, Me.GroupBox37, Me.GroupBox38})
        Me.Mass.Location = New System.Drawing.Point(4, 40)
        Me.Mass.Name = "Mass"
        Me.Mass.Size = New System.Drawing.Size(402, 376)
        Me.Mass.TabIndex = 17
        Me.Mass.Text = "Mass"
        '
        'OutputmLb
        '
        Me.OutputmLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputmLb.Name = "OutputmLb"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
#End Region

End Class
