Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Me.InflationGridButton.Size = New System.Drawing.Size(14, 14)
        Me.InflationGridButton.TabIndex = 240
        Me.InflationGridButton.TabStop = False
        Me.InflationGridButton.Visible = False
        Me.InflationCompound45Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationCompound45Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationCompound45Label.Location = New System.Drawing.Point(2, 82)
        Me.InflationCompound45Label.Name = "InflationCompound45Label"
        Me.InflationCompound45Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationCompound45Label.TabIndex = 241
        Me.InflationCompound45Label.Text = "4.5%"
        Me.InflationCompound45Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InflationCompoundLabel.BackColor = System.Drawing.Color.Transparent
        Me.InflationCompoundLabel.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InflationCompoundLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationCompoundLabel.Location = New System.Drawing.Point(2, 67)
        Me.InflationCompoundLabel.Name = "InflationCompoundLabel"
        Me.InflationCompoundLabel.Size = New System.Drawing.Size(51, 15)
        Me.InflationCompoundLabel.TabIndex = 278
        Me.InflationCompoundLabel.Text = "Compound"
        Me.InflationCompoundLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InflationCompound5Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationCompound5Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationCompound5Label.Location = New System.Drawing.Point(2, 67)
        Me.InflationCompound5Label.Name = "InflationCompound5Label"
        Me.InflationCompound5Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationCompound5Label.TabIndex = 277
        Me.InflationCompound5Label.Text = "5.0%"
        Me.InflationCompound5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InflationStepRateLabel.BackColor = System.Drawing.Color.Transparent
        Me.InflationStepRateLabel.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InflationStepRateLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationStepRateLabel.Location = New System.Drawing.Point(2, 188)
        Me.InflationStepRateLabel.Name = "InflationStepRateLabel"
        Me.InflationStepRateLabel.Size = New System.Drawing.Size(52, 15)
        Me.InflationStepRateLabel.TabIndex = 279
        Me.InflationStepRateLabel.Text = "Step Rated"
        Me.InflationStepRateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InflationStepRate5Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationStepRate5Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationStepRate5Label.Location = New System.Drawing.Point(2, 188)
        Me.InflationStepRate5Label.Name = "InflationStepRate5Label"
        Me.InflationStepRate5Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationStepRate5Label.TabIndex = 263
        Me.InflationStepRate5Label.Text = "5.0%"
        Me.InflationStepRate5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PayPeriodPanel.Controls.Add(Me.sPayPeriodPayto65)
        Me.PayPeriodPanel.Controls.Add(Me.cPayPeriodPayto65)
        Me.PayPeriodPanel.Controls.Add(Me.PayPeriodPayto65Label)
        Me.PayPeriodPanel.Controls.Add(Me.sPayPeriodPay20)
        Me.PayPeriodPanel.Controls.Add(Me.cPayPeriodPay20)
        Me.PayPeriodPanel.Controls.Add(Me.PayPeriodPay20Label)
        Me.PayPeriodPanel.Controls.Add(Me.sPayPeriodPay10)
        Me.PayPeriodPanel.Controls.Add(Me.cPayPeriodPay10)
        Me.PayPeriodPanel.Controls.Add(Me.PayPeriodPay10Label)
        Me.PayPeriodPanel.Controls.Add(Me.sPayPeriodLifetime)
        Me.PayPeriodPanel.Controls.Add(Me.cPayPeriodLifetime)
        Me.PayPeriodPanel.Controls.Add(Me.PayPeriodLifetimeLabel)
        Me.PayPeriodPanel.Controls.Add(Me.sPayPeriodImage)
        Me.PayPeriodPanel.Controls.Add(Me.cPayPeriodImage)
        Me.PayPeriodPanel.Controls.Add(Me.PayPeriodGridButton)
        Me.PayPeriodPanel.Location = New System.Drawing.Point(533, 4)
        Me.PayPeriodPanel.Name = "PayPeriodPanel"
        Me.PayPeriodPanel.Size = New System.Drawing.Size(113, 90)
        Me.PayPeriodPanel.TabIndex = 280
        Me.PayPeriodPanel.Text = "Pay Period"
        Me.sPayPeriodPayto65.Location = New System.Drawing.Point(94, 66)
        Me.sPayPeriodPayto65.Name = "sPayPeriodPayto65"
        Me.sPayPeriodPayto65.Properties.AutoHeight = False
        Me.sPayPeriodPayto65.Properties.Caption = ""
        Me.sPayPeriodPayto65.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sPayPeriodPayto65.Properties.PictureChecked = CType(resources.GetObject("sPayPeriodPayto65.Properties.PictureChecked"), System.Drawing.Image)
        Me.sPayPeriodPayto65.Properties.PictureUnchecked = CType(resources.GetObject("sPayPeriodPayto65.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sPayPeriodPayto65.Properties.RadioGroupIndex = 2
        Me.sPayPeriodPayto65.Size = New System.Drawing.Size(17, 17)
        Me.sPayPeriodPayto65.TabIndex = 24
        Me.sPayPeriodPayto65.TabStop = False
        Me.cPayPeriodPayto65.Location = New System.Drawing.Point(79, 66)
        Me.cPayPeriodPayto65.Name = "cPayPeriodPayto65"
        Me.cPayPeriodPayto65.Properties.AutoHeight = False
        Me.cPayPeriodPayto65.Properties.Caption = ""
        Me.cPayPeriodPayto65.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cPayPeriodPayto65.Properties.PictureChecked = CType(resources.GetObject("cPayPeriodPayto65.Properties.PictureChecked"), System.Drawing.Image)
        Me.cPayPeriodPayto65.Properties.PictureUnchecked = CType(resources.GetObject("cPayPeriodPayto65.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cPayPeriodPayto65.Properties.RadioGroupIndex = 1
        Me.cPayPeriodPayto65.Size = New System.Drawing.Size(17, 17)
        Me.cPayPeriodPayto65.TabIndex = 20
        Me.cPayPeriodPayto65.TabStop = False
        Me.PayPeriodPayto65Label.BackColor = System.Drawing.Color.Transparent
        Me.PayPeriodPayto65Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.PayPeriodPayto65Label.Location = New System.Drawing.Point(2, 66)
        Me.PayPeriodPayto65Label.Name = "PayPeriodPayto65Label"
        Me.PayPeriodPayto65Label.Size = New System.Drawing.Size(77, 15)
        Me.PayPeriodPayto65Label.TabIndex = 235
        Me.PayPeriodPayto65Label.Text = "Pay to 65"
        Me.PayPeriodPayto65Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sPayPeriodPay20.Location = New System.Drawing.Point(94, 51)
        Me.sPayPeriodPay20.Name = "sPayPeriodPay20"
        Me.sPayPeriodPay20.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPayPeriodPay20.Properties.Appearance.Options.UseBackColor = True
        Me.sPayPeriodPay20.Properties.AutoHeight = False
        Me.sPayPeriodPay20.Properties.Caption = ""
        Me.sPayPeriodPay20.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sPayPeriodPay20.Properties.PictureChecked = CType(resources.GetObject("sPayPeriodPay20.Properties.PictureChecked"), System.Drawing.Image)
        Me.sPayPeriodPay20.Properties.PictureUnchecked = CType(resources.GetObject("sPayPeriodPay20.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sPayPeriodPay20.Properties.RadioGroupIndex = 2
        Me.sPayPeriodPay20.Size = New System.Drawing.Size(17, 17)
        Me.sPayPeriodPay20.TabIndex = 23
        Me.sPayPeriodPay20.TabStop = False
        Me.cPayPeriodPay20.Location = New System.Drawing.Point(79, 51)
        Me.cPayPeriodPay20.Name = "cPayPeriodPay20"
        Me.cPayPeriodPay20.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPayPeriodPay20.Properties.Appearance.Options.UseBackColor = True
        Me.cPayPeriodPay20.Properties.AutoHeight = False
        Me.cPayPeriodPay20.Properties.Caption = ""
        Me.cPayPeriodPay20.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cPayPeriodPay20.Properties.PictureChecked = CType(resources.GetObject("cPayPeriodPay20.Properties.PictureChecked"), System.Drawing.Image)
        Me.cPayPeriodPay20.Properties.PictureUnchecked = CType(resources.GetObject("cPayPeriodPay20.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cPayPeriodPay20.Properties.RadioGroupIndex = 1
        Me.cPayPeriodPay20.Size = New System.Drawing.Size(17, 17)
        Me.cPayPeriodPay20.TabIndex = 19
        Me.cPayPeriodPay20.TabStop = False
        Me.PayPeriodPay20Label.BackColor = System.Drawing.Color.Transparent
        Me.PayPeriodPay20Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.PayPeriodPay20Label.Location = New System.Drawing.Point(2, 51)
        Me.PayPeriodPay20Label.Name = "PayPeriodPay20Label"
        Me.PayPeriodPay20Label.Size = New System.Drawing.Size(77, 15)
        Me.PayPeriodPay20Label.TabIndex = 232
        Me.PayPeriodPay20Label.Text = "20 Pay"
        Me.PayPeriodPay20Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sPayPeriodPay10.Location = New System.Drawing.Point(94, 36)
        Me.sPayPeriodPay10.Name = "sPayPeriodPay10"
        Me.sPayPeriodPay10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPayPeriodPay10.Properties.Appearance.Options.UseBackColor = True
        Me.sPayPeriodPay10.Properties.AutoHeight = False
        Me.sPayPeriodPay10.Properties.Caption = ""
        Me.sPayPeriodPay10.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sPayPeriodPay10.Properties.PictureChecked = CType(resources.GetObject("sPayPeriodPay10.Properties.PictureChecked"), System.Drawing.Image)
        Me.sPayPeriodPay10.Properties.PictureUnchecked = CType(resources.GetObject("sPayPeriodPay10.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sPayPeriodPay10.Properties.RadioGroupIndex = 2
        Me.sPayPeriodPay10.Size = New System.Drawing.Size(17, 17)
        Me.sPayPeriodPay10.TabIndex = 22
        Me.sPayPeriodPay10.TabStop = False
        Me.cPayPeriodPay10.Location = New System.Drawing.Point(79, 36)
        Me.cPayPeriodPay10.Name = "cPayPeriodPay10"
        Me.cPayPeriodPay10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPayPeriodPay10.Properties.Appearance.Options.UseBackColor = True
        Me.cPayPeriodPay10.Properties.AutoHeight = False
        Me.cPayPeriodPay10.Properties.Caption = ""
        Me.cPayPeriodPay10.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cPayPeriodPay10.Properties.PictureChecked = CType(resources.GetObject("cPayPeriodPay10.Properties.PictureChecked"), System.Drawing.Image)
        Me.cPayPeriodPay10.Properties.PictureUnchecked = CType(resources.GetObject("cPayPeriodPay10.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cPayPeriodPay10.Properties.RadioGroupIndex = 1
        Me.cPayPeriodPay10.Size = New System.Drawing.Size(17, 17)
        Me.cPayPeriodPay10.TabIndex = 18
        Me.cPayPeriodPay10.TabStop = False
        Me.PayPeriodPay10Label.BackColor = System.Drawing.Color.Transparent
        Me.PayPeriodPay10Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.PayPeriodPay10Label.Location = New System.Drawing.Point(2, 36)
        Me.PayPeriodPay10Label.Name = "PayPeriodPay10Label"
        Me.PayPeriodPay10Label.Size = New System.Drawing.Size(77, 15)
        Me.PayPeriodPay10Label.TabIndex = 229
        Me.PayPeriodPay10Label.Text = "10 Pay"
        Me.PayPeriodPay10Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sPayPeriodLifetime.EditValue = True
        Me.sPayPeriodLifetime.Location = New System.Drawing.Point(94, 21)
        Me.sPayPeriodLifetime.Name = "sPayPeriodLifetime"
        Me.sPayPeriodLifetime.Properties.AutoHeight = False
        Me.sPayPeriodLifetime.Properties.Caption = ""
        Me.sPayPeriodLifetime.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sPayPeriodLifetime.Properties.PictureChecked = CType(resources.GetObject("sPayPeriodLifetime.Properties.PictureChecked"), System.Drawing.Image)
        Me.sPayPeriodLifetime.Properties.PictureUnchecked = CType(resources.GetObject("sPayPeriodLifetime.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sPayPeriodLifetime.Properties.RadioGroupIndex = 2
        Me.sPayPeriodLifetime.Size = New System.Drawing.Size(17, 17)
        Me.sPayPeriodLifetime.TabIndex = 21
        Me.cPayPeriodLifetime.EditValue = True
        Me.cPayPeriodLifetime.Location = New System.Drawing.Point(79, 21)
        Me.cPayPeriodLifetime.Name = "cPayPeriodLifetime"
        Me.cPayPeriodLifetime.Properties.AutoHeight = False
        Me.cPayPeriodLifetime.Properties.Caption = ""
        Me.cPayPeriodLifetime.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cPayPeriodLifetime.Properties.PictureChecked = CType(resources.GetObject("cPayPeriodLifetime.Properties.PictureChecked"), System.Drawing.Image)
        Me.cPayPeriodLifetime.Properties.PictureUnchecked = CType(resources.GetObject("cPayPeriodLifetime.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cPayPeriodLifetime.Properties.RadioGroupIndex = 1
        Me.cPayPeriodLifetime.Size = New System.Drawing.Size(17, 17)
        Me.cPayPeriodLifetime.TabIndex = 17
        Me.PayPeriodLifetimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.PayPeriodLifetimeLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.PayPeriodLifetimeLabel.Location = New System.Drawing.Point(2, 21)
        Me.PayPeriodLifetimeLabel.Name = "PayPeriodLifetimeLabel"
        Me.PayPeriodLifetimeLabel.Size = New System.Drawing.Size(77, 15)
        Me.PayPeriodLifetimeLabel.TabIndex = 122
        Me.PayPeriodLifetimeLabel.Text = "Lifetime"
        Me.PayPeriodLifetimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sPayPeriodImage.EditValue = resources.GetObject("sPayPeriodImage.EditValue")
        Me.sPayPeriodImage.Location = New System.Drawing.Point(95, 1)
        Me.sPayPeriodImage.Name = "sPayPeriodImage"
        Me.sPayPeriodImage.Properties.AllowFocused = False
        Me.sPayPeriodImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPayPeriodImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPayPeriodImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPayPeriodImage.Size = New System.Drawing.Size(16, 16)
        Me.sPayPeriodImage.TabIndex = 109
        Me.cPayPeriodImage.EditValue = resources.GetObject("cPayPeriodImage.EditValue")
        Me.cPayPeriodImage.Location = New System.Drawing.Point(80, 1)
        Me.cPayPeriodImage.Name = "cPayPeriodImage"
        Me.cPayPeriodImage.Properties.AllowFocused = False
        Me.cPayPeriodImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPayPeriodImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPayPeriodImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPayPeriodImage.Size = New System.Drawing.Size(16, 16)
        Me.cPayPeriodImage.TabIndex = 0
        Me.PayPeriodGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.PayPeriodGridButton.ImageIndex = 0
        Me.PayPeriodGridButton.ImageList = Me.ImageList1
        Me.PayPeriodGridButton.Location = New System.Drawing.Point(62, 2)
        Me.PayPeriodGridButton.Name = "PayPeriodGridButton"
        Me.PayPeriodGridButton.Size = New System.Drawing.Size(14, 14)
        Me.PayPeriodGridButton.TabIndex = 240
        Me.PayPeriodGridButton.TabStop = False
        Me.PayPeriodGridButton.Visible = False
        Me.RgPanel.Controls.Add(Me.sRgBuiltIn)
        Me.RgPanel.Controls.Add(Me.rgBuiltInLabel)
        Me.RgPanel.Controls.Add(Me.sRgYears10)
        Me.RgPanel.Controls.Add(Me.cRgYears10)
        Me.RgPanel.Controls.Add(Me.RgYears10Label)
        Me.RgPanel.Controls.Add(Me.sRgYears9)
        Me.RgPanel.Controls.Add(Me.cRgYears9)
        Me.RgPanel.Controls.Add(Me.RgYears9Label)
        Me.RgPanel.Controls.Add(Me.sRgYears8)
        Me.RgPanel.Controls.Add(Me.cRgYears8)
        Me.RgPanel.Controls.Add(Me.RgYears8Label)
        Me.RgPanel.Controls.Add(Me.sRgYears7)
        Me.RgPanel.Controls.Add(Me.cRgYears7)
        Me.RgPanel.Controls.Add(Me.RgYears7Label)
        Me.RgPanel.Controls.Add(Me.sRgYears6)
        Me.RgPanel.Controls.Add(Me.cRgYears6)
        Me.RgPanel.Controls.Add(Me.RgYears6Label)
        Me.RgPanel.Controls.Add(Me.sRgYears5)
        Me.RgPanel.Controls.Add(Me.cRgYears5)
        Me.RgPanel.Controls.Add(Me.RgYears5Label)
        Me.RgPanel.Controls.Add(Me.sRgNone)
        Me.RgPanel.Controls.Add(Me.cRgNone)
        Me.RgPanel.Controls.Add(Me.RgNoneLabel)
        Me.RgPanel.Controls.Add(Me.sRgImage)
        Me.RgPanel.Controls.Add(Me.cRgImage)
        Me.RgPanel.Controls.Add(Me.RgGridButton)
        Me.RgPanel.Controls.Add(Me.cRgBuiltIn)
        Me.RgPanel.Controls.Add(Me.sRgYears3)
        Me.RgPanel.Controls.Add(Me.cRgYears3)
        Me.RgPanel.Controls.Add(Me.RgYears3Label)
        Me.RgPanel.Location = New System.Drawing.Point(414, 97)
        Me.RgPanel.Name = "RgPanel"
        Me.RgPanel.Size = New System.Drawing.Size(116, 168)
        Me.RgPanel.TabIndex = 279
        Me.RgPanel.Text = "Rate Guar."
        Me.sRgBuiltIn.EditValue = True
        Me.sRgBuiltIn.Location = New System.Drawing.Point(97, 147)
        Me.sRgBuiltIn.Name = "sRgBuiltIn"
        Me.sRgBuiltIn.Properties.AutoHeight = False
        Me.sRgBuiltIn.Properties.Caption = ""
        Me.sRgBuiltIn.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sRgBuiltIn.Properties.PictureChecked = CType(resources.GetObject("sRgBuiltIn.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRgBuiltIn.Properties.PictureUnchecked = CType(resources.GetObject("sRgBuiltIn.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRgBuiltIn.Size = New System.Drawing.Size(17, 17)
        Me.sRgBuiltIn.TabIndex = 114
        Me.rgBuiltInLabel.BackColor = System.Drawing.Color.Transparent
        Me.rgBuiltInLabel.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgBuiltInLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rgBuiltInLabel.Location = New System.Drawing.Point(2, 147)
        Me.rgBuiltInLabel.Name = "rgBuiltInLabel"
        Me.rgBuiltInLabel.Size = New System.Drawing.Size(79, 15)
        Me.rgBuiltInLabel.TabIndex = 251
        Me.rgBuiltInLabel.Text = "Built-in Method"
        Me.rgBuiltInLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sRgYears10.Location = New System.Drawing.Point(97, 126)
        Me.sRgYears10.Name = "sRgYears10"
        Me.sRgYears10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sRgYears10.Properties.Appearance.Options.UseBackColor = True
        Me.sRgYears10.Properties.AutoHeight = False
        Me.sRgYears10.Properties.Caption = ""
        Me.sRgYears10.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sRgYears10.Properties.PictureChecked = CType(resources.GetObject("sRgYears10.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRgYears10.Properties.PictureUnchecked = CType(resources.GetObject("sRgYears10.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRgYears10.Properties.RadioGroupIndex = 2
        Me.sRgYears10.Size = New System.Drawing.Size(17, 17)
        Me.sRgYears10.TabIndex = 112
        Me.sRgYears10.TabStop = False
        Me.cRgYears10.Location = New System.Drawing.Point(82, 126)
        Me.cRgYears10.Name = "cRgYears10"
        Me.cRgYears10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRgYears10.Properties.Appearance.Options.UseBackColor = True
        Me.cRgYears10.Properties.AutoHeight = False
        Me.cRgYears10.Properties.Caption = ""
        Me.cRgYears10.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cRgYears10.Properties.PictureChecked = CType(resources.GetObject("cRgYears10.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRgYears10.Properties.PictureUnchecked = CType(resources.GetObject("cRgYears10.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRgYears10.Properties.RadioGroupIndex = 1
        Me.cRgYears10.Size = New System.Drawing.Size(17, 17)
        Me.cRgYears10.TabIndex = 105
        Me.cRgYears10.TabStop = False
        Me.RgYears10Label.BackColor = System.Drawing.Color.Transparent
        Me.RgYears10Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RgYears10Label.Location = New System.Drawing.Point(2, 126)
        Me.RgYears10Label.Name = "RgYears10Label"
        Me.RgYears10Label.Size = New System.Drawing.Size(80, 15)
        Me.RgYears10Label.TabIndex = 247
        Me.RgYears10Label.Text = "10 Years"
        Me.RgYears10Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sRgYears9.Location = New System.Drawing.Point(97, 111)
        Me.sRgYears9.Name = "sRgYears9"
        Me.sRgYears9.Properties.AutoHeight = False
        Me.sRgYears9.Properties.Caption = ""
        Me.sRgYears9.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sRgYears9.Properties.PictureChecked = CType(resources.GetObject("sRgYears9.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRgYears9.Properties.PictureUnchecked = CType(resources.GetObject("sRgYears9.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRgYears9.Properties.RadioGroupIndex = 2
        Me.sRgYears9.Size = New System.Drawing.Size(17, 17)
        Me.sRgYears9.TabIndex = 111
        Me.sRgYears9.TabStop = False
        Me.cRgYears9.Location = New System.Drawing.Point(82, 111)
        Me.cRgYears9.Name = "cRgYears9"
        Me.cRgYears9.Properties.AutoHeight = False
        Me.cRgYears9.Properties.Caption = ""
        Me.cRgYears9.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cRgYears9.Properties.PictureChecked = CType(resources.GetObject("cRgYears9.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRgYears9.Properties.PictureUnchecked = CType(resources.GetObject("cRgYears9.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRgYears9.Properties.RadioGroupIndex = 1
        Me.cRgYears9.Size = New System.Drawing.Size(17, 17)
        Me.cRgYears9.TabIndex = 104
        Me.cRgYears9.TabStop = False
        Me.RgYears9Label.BackColor = System.Drawing.Color.Transparent
        Me.RgYears9Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RgYears9Label.Location = New System.Drawing.Point(2, 111)
        Me.RgYears9Label.Name = "RgYears9Label"
        Me.RgYears9Label.Size = New System.Drawing.Size(80, 15)
        Me.RgYears9Label.TabIndex = 244
        Me.RgYears9Label.Text = "9 Years"
        Me.RgYears9Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sRgYears8.Location = New System.Drawing.Point(97, 96)
        Me.sRgYears8.Name = "sRgYears8"
        Me.sRgYears8.Properties.AutoHeight = False
        Me.sRgYears8.Properties.Caption = ""
        Me.sRgYears8.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sRgYears8.Properties.PictureChecked = CType(resources.GetObject("sRgYears8.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRgYears8.Properties.PictureUnchecked = CType(resources.GetObject("sRgYears8.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRgYears8.Properties.RadioGroupIndex = 2
        Me.sRgYears8.Size = New System.Drawing.Size(17, 17)
        Me.sRgYears8.TabIndex = 110
        Me.sRgYears8.TabStop = False
        Me.cRgYears8.Location = New System.Drawing.Point(82, 96)
        Me.cRgYears8.Name = "cRgYears8"
        Me.cRgYears8.Properties.AutoHeight = False
        Me.cRgYears8.Properties.Caption = ""
        Me.cRgYears8.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cRgYears8.Properties.PictureChecked = CType(resources.GetObject("cRgYears8.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRgYears8.Properties.PictureUnchecked = CType(resources.GetObject("cRgYears8.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRgYears8.Properties.RadioGroupIndex = 1
        Me.cRgYears8.Size = New System.Drawing.Size(17, 17)
        Me.cRgYears8.TabIndex = 103
        Me.cRgYears8.TabStop = False
        Me.RgYears8Label.BackColor = System.Drawing.Color.Transparent
        Me.RgYears8Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RgYears8Label.Location = New System.Drawing.Point(2, 96)
        Me.RgYears8Label.Name = "RgYears8Label"
        Me.RgYears8Label.Size = New System.Drawing.Size(80, 15)
        Me.RgYears8Label.TabIndex = 241
        Me.RgYears8Label.Text = "8 Years"
        Me.RgYears8Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sRgYears7.Location = New System.Drawing.Point(97, 81)
        Me.sRgYears7.Name = "sRgYears7"
        Me.sRgYears7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sRgYears7.Properties.Appearance.Options.UseBackColor = True
        Me.sRgYears7.Properties.AutoHeight = False
        Me.sRgYears7.Properties.Caption = ""
        Me.sRgYears7.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sRgYears7.Properties.PictureChecked = CType(resources.GetObject("sRgYears7.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRgYears7.Properties.PictureUnchecked = CType(resources.GetObject("sRgYears7.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRgYears7.Properties.RadioGroupIndex = 2
        Me.sRgYears7.Size = New System.Drawing.Size(17, 17)
        Me.sRgYears7.TabIndex = 109
        Me.sRgYears7.TabStop = False
        Me.cRgYears7.Location = New System.Drawing.Point(82, 81)
        Me.cRgYears7.Name = "cRgYears7"
        Me.cRgYears7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRgYears7.Properties.Appearance.Options.UseBackColor = True
        Me.cRgYears7.Properties.AutoHeight = False
        Me.cRgYears7.Properties.Caption = ""
        Me.cRgYears7.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cRgYears7.Properties.PictureChecked = CType(resources.GetObject("cRgYears7.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRgYears7.Properties.PictureUnchecked = CType(resources.GetObject("cRgYears7.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRgYears7.Properties.RadioGroupIndex = 1
        Me.cRgYears7.Size = New System.Drawing.Size(17, 17)
        Me.cRgYears7.TabIndex = 102
        Me.cRgYears7.TabStop = False
        Me.RgYears7Label.BackColor = System.Drawing.Color.Transparent
        Me.RgYears7Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RgYears7Label.Location = New System.Drawing.Point(2, 81)
        Me.RgYears7Label.Name = "RgYears7Label"
        Me.RgYears7Label.Size = New System.Drawing.Size(80, 15)
        Me.RgYears7Label.TabIndex = 235
        Me.RgYears7Label.Text = "7 Years"
        Me.RgYears7Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sRgYears6.Location = New System.Drawing.Point(97, 66)
        Me.sRgYears6.Name = "sRgYears6"
        Me.sRgYears6.Properties.AutoHeight = False
        Me.sRgYears6.Properties.Caption = ""
        Me.sRgYears6.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sRgYears6.Properties.PictureChecked = CType(resources.GetObject("sRgYears6.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRgYears6.Properties.PictureUnchecked = CType(resources.GetObject("sRgYears6.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRgYears6.Properties.RadioGroupIndex = 2
        Me.sRgYears6.Size = New System.Drawing.Size(17, 17)
        Me.sRgYears6.TabIndex = 108
        Me.sRgYears6.TabStop = False
        Me.cRgYears6.Location = New System.Drawing.Point(82, 66)
        Me.cRgYears6.Name = "cRgYears6"
        Me.cRgYears6.Properties.AutoHeight = False
        Me.cRgYears6.Properties.Caption = ""
        Me.cRgYears6.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cRgYears6.Properties.PictureChecked = CType(resources.GetObject("cRgYears6.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRgYears6.Properties.PictureUnchecked = CType(resources.GetObject("cRgYears6.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRgYears6.Properties.RadioGroupIndex = 1
        Me.cRgYears6.Size = New System.Drawing.Size(17, 17)
        Me.cRgYears6.TabIndex = 101
        Me.cRgYears6.TabStop = False
        Me.RgYears6Label.BackColor = System.Drawing.Color.Transparent
        Me.RgYears6Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RgYears6Label.Location = New System.Drawing.Point(2, 66)
        Me.RgYears6Label.Name = "RgYears6Label"
        Me.RgYears6Label.Size = New System.Drawing.Size(80, 15)
        Me.RgYears6Label.TabIndex = 232
        Me.RgYears6Label.Text = "6 Years"
        Me.RgYears6Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sRgYears5.Location = New System.Drawing.Point(97, 51)
        Me.sRgYears5.Name = "sRgYears5"
        Me.sRgYears5.Properties.AutoHeight = False
        Me.sRgYears5.Properties.Caption = ""
        Me.sRgYears5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sRgYears5.Properties.PictureChecked = CType(resources.GetObject("sRgYears5.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRgYears5.Properties.PictureUnchecked = CType(resources.GetObject("sRgYears5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRgYears5.Properties.RadioGroupIndex = 2
        Me.sRgYears5.Size = New System.Drawing.Size(17, 17)
        Me.sRgYears5.TabIndex = 107
        Me.sRgYears5.TabStop = False
        Me.cRgYears5.Location = New System.Drawing.Point(82, 51)
        Me.cRgYears5.Name = "cRgYears5"
        Me.cRgYears5.Properties.AutoHeight = False
        Me.cRgYears5.Properties.Caption = ""
        Me.cRgYears5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cRgYears5.Properties.PictureChecked = CType(resources.GetObject("cRgYears5.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRgYears5.Properties.PictureUnchecked = CType(resources.GetObject("cRgYears5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRgYears5.Properties.RadioGroupIndex = 1
        Me.cRgYears5.Size = New System.Drawing.Size(17, 17)
        Me.cRgYears5.TabIndex = 100
        Me.cRgYears5.TabStop = False
        Me.RgYears5Label.BackColor = System.Drawing.Color.Transparent
        Me.RgYears5Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RgYears5Label.Location = New System.Drawing.Point(2, 51)
        Me.RgYears5Label.Name = "RgYears5Label"
        Me.RgYears5Label.Size = New System.Drawing.Size(80, 15)
        Me.RgYears5Label.TabIndex = 229
        Me.RgYears5Label.Text = "5 Years"
        Me.RgYears5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sRgNone.EditValue = True
        Me.sRgNone.Location = New System.Drawing.Point(97, 21)
        Me.sRgNone.Name = "sRgNone"
        Me.sRgNone.Properties.AutoHeight = False
        Me.sRgNone.Properties.Caption = ""
        Me.sRgNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sRgNone.Properties.PictureChecked = CType(resources.GetObject("sRgNone.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRgNone.Properties.PictureUnchecked = CType(resources.GetObject("sRgNone.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRgNone.Properties.RadioGroupIndex = 2
        Me.sRgNone.Size = New System.Drawing.Size(17, 17)
        Me.sRgNone.TabIndex = 106
        Me.cRgNone.EditValue = True
        Me.cRgNone.Location = New System.Drawing.Point(82, 21)
        Me.cRgNone.Name = "cRgNone"
        Me.cRgNone.Properties.AutoHeight = False
        Me.cRgNone.Properties.Caption = ""
        Me.cRgNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cRgNone.Properties.PictureChecked = CType(resources.GetObject("cRgNone.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRgNone.Properties.PictureUnchecked = CType(resources.GetObject("cRgNone.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRgNone.Properties.RadioGroupIndex = 1
        Me.cRgNone.Size = New System.Drawing.Size(17, 17)
        Me.cRgNone.TabIndex = 99
        Me.RgNoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.RgNoneLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RgNoneLabel.Location = New System.Drawing.Point(2, 21)
        Me.RgNoneLabel.Name = "RgNoneLabel"
        Me.RgNoneLabel.Size = New System.Drawing.Size(80, 15)
        Me.RgNoneLabel.TabIndex = 122
        Me.RgNoneLabel.Text = "None"
        Me.RgNoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sRgImage.EditValue = resources.GetObject("sRgImage.EditValue")
        Me.sRgImage.Location = New System.Drawing.Point(98, 1)
        Me.sRgImage.Name = "sRgImage"
        Me.sRgImage.Properties.AllowFocused = False
        Me.sRgImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sRgImage.Properties.Appearance.Options.UseBackColor = True
        Me.sRgImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sRgImage.Size = New System.Drawing.Size(16, 16)
        Me.sRgImage.TabIndex = 109
        Me.cRgImage.EditValue = resources.GetObject("cRgImage.EditValue")
        Me.cRgImage.Location = New System.Drawing.Point(83, 1)
        Me.cRgImage.Name = "cRgImage"
        Me.cRgImage.Properties.AllowFocused = False
        Me.cRgImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRgImage.Properties.Appearance.Options.UseBackColor = True
        Me.cRgImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cRgImage.Size = New System.Drawing.Size(16, 16)
        Me.cRgImage.TabIndex = 0
        Me.RgGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.RgGridButton.ImageIndex = 0
        Me.RgGridButton.ImageList = Me.ImageList1
        Me.RgGridButton.Location = New System.Drawing.Point(65, 2)
        Me.RgGridButton.Name = "RgGridButton"
        Me.RgGridButton.Size = New System.Drawing.Size(14, 14)
        Me.RgGridButton.TabIndex = 240
        Me.RgGridButton.TabStop = False
        Me.RgGridButton.Visible = False
        Me.cRgBuiltIn.EditValue = True
        Me.cRgBuiltIn.Location = New System.Drawing.Point(82, 147)
        Me.cRgBuiltIn.Name = "cRgBuiltIn"
        Me.cRgBuiltIn.Properties.AutoHeight = False
        Me.cRgBuiltIn.Properties.Caption = ""
        Me.cRgBuiltIn.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cRgBuiltIn.Properties.PictureChecked = CType(resources.GetObject("cRgBuiltIn.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRgBuiltIn.Properties.PictureUnchecked = CType(resources.GetObject("cRgBuiltIn.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRgBuiltIn.Size = New System.Drawing.Size(17, 17)
        Me.cRgBuiltIn.TabIndex = 113
        Me.sRgYears3.Location = New System.Drawing.Point(97, 36)
        Me.sRgYears3.Name = "sRgYears3"
        Me.sRgYears3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sRgYears3.Properties.Appearance.Options.UseBackColor = True
        Me.sRgYears3.Properties.AutoHeight = False
        Me.sRgYears3.Properties.Caption = ""
        Me.sRgYears3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sRgYears3.Properties.PictureChecked = CType(resources.GetObject("sRgYears3.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRgYears3.Properties.PictureUnchecked = CType(resources.GetObject("sRgYears3.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRgYears3.Properties.RadioGroupIndex = 2
        Me.sRgYears3.Size = New System.Drawing.Size(17, 17)
        Me.sRgYears3.TabIndex = 112
        Me.sRgYears3.TabStop = False
        Me.cRgYears3.Location = New System.Drawing.Point(82, 36)
        Me.cRgYears3.Name = "cRgYears3"
        Me.cRgYears3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRgYears3.Properties.Appearance.Options.UseBackColor = True
        Me.cRgYears3.Properties.AutoHeight = False
        Me.cRgYears3.Properties.Caption = ""
        Me.cRgYears3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cRgYears3.Properties.PictureChecked = CType(resources.GetObject("cRgYears3.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRgYears3.Properties.PictureUnchecked = CType(resources.GetObject("cRgYears3.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRgYears3.Properties.RadioGroupIndex = 1
        Me.cRgYears3.Size = New System.Drawing.Size(17, 17)
        Me.cRgYears3.TabIndex = 105
        Me.cRgYears3.TabStop = False
        Me.RgYears3Label.BackColor = System.Drawing.Color.Transparent
        Me.RgYears3Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RgYears3Label.Location = New System.Drawing.Point(2, 36)
        Me.RgYears3Label.Name = "RgYears3Label"
        Me.RgYears3Label.Size = New System.Drawing.Size(80, 15)
        Me.RgYears3Label.TabIndex = 247
        Me.RgYears3Label.Text = "3 Years"
        Me.RgYears3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HhcPanel.Controls.Add(Me.sMonthlyHhc)
        Me.HhcPanel.Controls.Add(Me.cMonthlyHhc)
        Me.HhcPanel.Controls.Add(Me.sPsb)
        Me.HhcPanel.Controls.Add(Me.cPsb)
        Me.HhcPanel.Controls.Add(Me.PsbLabel)
        Me.HhcPanel.Controls.Add(Me.PsbGridButton)
        Me.HhcPanel.Controls.Add(Me.MonthlyHhcGridButton)
        Me.HhcPanel.Controls.Add(Me.MonthlyHhcLabel)
        Me.HhcPanel.Controls.Add(Me.ZeroDayLabel)
        Me.HhcPanel.Controls.Add(Me.sHhcImage)
        Me.HhcPanel.Controls.Add(Me.cHhcImage)
        Me.HhcPanel.Controls.Add(Me.ZeroDayGridButton)
        Me.HhcPanel.Controls.Add(Me.sZeroDay)
        Me.HhcPanel.Controls.Add(Me.sZeroDayAlways)
        Me.HhcPanel.Controls.Add(Me.cZeroDay)
        Me.HhcPanel.Controls.Add(Me.cZeroDayAlways)
        Me.HhcPanel.Controls.Add(Me.CashGridButton)
        Me.HhcPanel.Controls.Add(Me.CashLabel)
        Me.HhcPanel.Controls.Add(Me.sCFBI)
        Me.HhcPanel.Controls.Add(Me.cCFBI)
        Me.HhcPanel.Controls.Add(Me.CFBILabel)
        Me.HhcPanel.Controls.Add(Me.CFBIGridButton)
        Me.HhcPanel.Controls.Add(Me.sCashAlways)
        Me.HhcPanel.Controls.Add(Me.cCashAlways)
        Me.HhcPanel.Controls.Add(Me.sCash)
        Me.HhcPanel.Controls.Add(Me.cCash)
        Me.HhcPanel.Location = New System.Drawing.Point(4, 198)
        Me.HhcPanel.Name = "HhcPanel"
        Me.HhcPanel.Size = New System.Drawing.Size(200, 67)
        Me.HhcPanel.TabIndex = 278
        Me.HhcPanel.Text = "Home Health Care"
        Me.sMonthlyHhc.Location = New System.Drawing.Point(180, 36)
        Me.sMonthlyHhc.Name = "sMonthlyHhc"
        Me.sMonthlyHhc.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sMonthlyHhc.Properties.Appearance.Options.UseBackColor = True
        Me.sMonthlyHhc.Properties.AutoHeight = False
        Me.sMonthlyHhc.Properties.Caption = ""
        Me.sMonthlyHhc.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sMonthlyHhc.Properties.PictureChecked = CType(resources.GetObject("sMonthlyHhc.Properties.PictureChecked"), System.Drawing.Image)
        Me.sMonthlyHhc.Properties.PictureUnchecked = CType(resources.GetObject("sMonthlyHhc.Properties.PictureUnchecked"), System.Drawing.Image)
    End Sub

End Class
