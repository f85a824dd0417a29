Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.OutputviskLis.AllowDrop = True
        Me.OutputviskLis.Items.AddRange(New Object() {"ft^2/h", "ft^2/s", "in^2/s", "m^2/s", "m^2/h", "cm^2/s", "mm^2/s"})
        Me.OutputviskLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputviskLis.Name = "OutputviskLis"
        Me.OutputviskLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputviskLis.TabIndex = 0
        Me.Volume.AutoScroll = True
        Me.Volume.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button31, Me.OutputvolTxt, Me.GroupBox61, Me.OutputvolLb, Me.InputvolLb, Me.GroupBox62, Me.InputvolTxt})
        Me.Volume.Location = New System.Drawing.Point(4, 130)
        Me.Volume.Name = "Volume"
        Me.Volume.Size = New System.Drawing.Size(402, 286)
        Me.Volume.TabIndex = 30
        Me.Volume.Text = "Volume"
        Me.Button31.Location = New System.Drawing.Point(160, 240)
        Me.Button31.Name = "Button31"
        Me.Button31.TabIndex = 26
        Me.Button31.Text = "Convert"
        Me.OutputvolTxt.Location = New System.Drawing.Point(232, 200)
        Me.OutputvolTxt.Name = "OutputvolTxt"
        Me.OutputvolTxt.ReadOnly = True
        Me.OutputvolTxt.Size = New System.Drawing.Size(96, 20)
        Me.OutputvolTxt.TabIndex = 25
        Me.OutputvolTxt.Text = ""
        Me.GroupBox61.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputvolLis})
        Me.GroupBox61.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(170, 180)
        Me.GroupBox61.TabIndex = 22
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "Input"
        Me.InputvolLis.Items.AddRange(New Object() {"ft^3", "in^3", "m^3", "cm^3", "mm^3", "liter ", "US gal", "UK gal", "barrel (bbl)", "yd^3"})
        Me.InputvolLis.Location = New System.Drawing.Point(8, 16)
        Me.InputvolLis.Name = "InputvolLis"
        Me.InputvolLis.Size = New System.Drawing.Size(150, 147)
        Me.InputvolLis.TabIndex = 0
        Me.OutputvolLb.Location = New System.Drawing.Point(336, 200)
        Me.OutputvolLb.Name = "OutputvolLb"
        Me.OutputvolLb.Size = New System.Drawing.Size(64, 24)
        Me.OutputvolLb.TabIndex = 28
        Me.InputvolLb.Location = New System.Drawing.Point(136, 200)
        Me.InputvolLb.Name = "InputvolLb"
        Me.InputvolLb.Size = New System.Drawing.Size(56, 23)
        Me.InputvolLb.TabIndex = 27
        Me.GroupBox62.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputvolLis})
        Me.GroupBox62.Location = New System.Drawing.Point(224, 8)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(164, 180)
        Me.GroupBox62.TabIndex = 23
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "Output"
        Me.OutputvolLis.AllowDrop = True
        Me.OutputvolLis.Items.AddRange(New Object() {"ft^3", "in^3", "m^3", "cm^3", "mm^3", "liter ", "US gal", "UK gal", "barrel (bbl)", "yd^3"})
        Me.OutputvolLis.Location = New System.Drawing.Point(8, 20)
        Me.OutputvolLis.Name = "OutputvolLis"
        Me.OutputvolLis.Size = New System.Drawing.Size(150, 147)
        Me.OutputvolLis.TabIndex = 0
        Me.InputvolTxt.Location = New System.Drawing.Point(24, 200)
        Me.InputvolTxt.Name = "InputvolTxt"
        Me.InputvolTxt.Size = New System.Drawing.Size(104, 20)
        Me.InputvolTxt.TabIndex = 24
        Me.InputvolTxt.Text = ""
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(412, 426)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Convert"
        Me.TabControl1.ResumeLayout(False)
        Me.AccelerationTb.ResumeLayout(False)
        Me.OutputBx.ResumeLayout(False)
        Me.InputBx.ResumeLayout(False)
        Me.Pressure.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox46.ResumeLayout(False)
        Me.Angle.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Power.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox44.ResumeLayout(False)
        Me.Length.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.Mass.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.MassFlow.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.Momentum.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.MomentInertia.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.Area.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Density.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Energy.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.Enthalpy.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.EnthalpyVol.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.Entropy.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.Flow.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.Force.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.Frequency.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.HeatCapacity.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.HeatFlux.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.HeatTransferCoefficient.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.HeatRate.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.Stress.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox48.ResumeLayout(False)
        Me.SurfaceTension.ResumeLayout(False)
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox50.ResumeLayout(False)
        Me.Temperature.ResumeLayout(False)
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox56.ResumeLayout(False)
        Me.ThermalConductivity.ResumeLayout(False)
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox52.ResumeLayout(False)
        Me.Torque.ResumeLayout(False)
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox54.ResumeLayout(False)
        Me.VelocityAngular.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.VelocityLinear.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.ViscosityAbsolute.ResumeLayout(False)
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox58.ResumeLayout(False)
        Me.ViscosityKinematic.ResumeLayout(False)
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox60.ResumeLayout(False)
        Me.Volume.ResumeLayout(False)
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox62.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
