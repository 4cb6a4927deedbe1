Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Me.BenefitPanel.Controls.Add(Me.cBenefitYears6)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears6Label)
        Me.BenefitPanel.Controls.Add(Me.sBenefitYears5)
        Me.BenefitPanel.Controls.Add(Me.cBenefitYears5)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears5Label)
        Me.BenefitPanel.Controls.Add(Me.sBenefitYears4)
        Me.BenefitPanel.Controls.Add(Me.cBenefitYears4)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears4Label)
        Me.BenefitPanel.Controls.Add(Me.sBenefitYears3)
        Me.BenefitPanel.Controls.Add(Me.cBenefitYears3)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears3Label)
        Me.BenefitPanel.Controls.Add(Me.sBenefitYears2)
        Me.BenefitPanel.Controls.Add(Me.cBenefitYears2)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears2Label)
        Me.BenefitPanel.Controls.Add(Me.sBenefitImage)
        Me.BenefitPanel.Controls.Add(Me.cBenefitImage)
        Me.BenefitPanel.Controls.Add(Me.BenefitGridButton)
        Me.BenefitPanel.Location = New System.Drawing.Point(207, 97)
        Me.BenefitPanel.Name = "BenefitPanel"
        Me.BenefitPanel.Size = New System.Drawing.Size(100, 167)
        Me.BenefitPanel.TabIndex = 276
        Me.BenefitPanel.Text = "Benefit"
        '
        'BenefitUnlimitedLabel
        '
        Me.BenefitUnlimitedLabel.BackColor = System.Drawing.Color.Transparent
        Me.BenefitUnlimitedLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BenefitUnlimitedLabel.Location = New System.Drawing.Point(2, 111)
        Me.BenefitUnlimitedLabel.Name = "BenefitUnlimitedLabel"
        Me.BenefitUnlimitedLabel.Size = New System.Drawing.Size(64, 15)
        Me.BenefitUnlimitedLabel.TabIndex = 247
        Me.BenefitUnlimitedLabel.Text = "Unlimited"
        Me.BenefitUnlimitedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBenefitUnlimited
        '
        Me.sBenefitUnlimited.Location = New System.Drawing.Point(81, 111)
        Me.sBenefitUnlimited.Name = "sBenefitUnlimited"
        Me.sBenefitUnlimited.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sBenefitUnlimited.Properties.Appearance.Options.UseBackColor = True
        Me.sBenefitUnlimited.Properties.AutoHeight = False
        Me.sBenefitUnlimited.Properties.Caption = ""
        Me.sBenefitUnlimited.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sBenefitUnlimited.Properties.PictureChecked = CType(resources.GetObject("sBenefitUnlimited.Properties.PictureChecked"), System.Drawing.Image)
        Me.sBenefitUnlimited.Properties.PictureUnchecked = CType(resources.GetObject("sBenefitUnlimited.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sBenefitUnlimited.Properties.RadioGroupIndex = 2
        Me.sBenefitUnlimited.Size = New System.Drawing.Size(17, 17)
        Me.sBenefitUnlimited.TabIndex = 80
        Me.sBenefitUnlimited.TabStop = False
        '
        'cBenefitUnlimited
        '
        Me.cBenefitUnlimited.Location = New System.Drawing.Point(66, 111)
        Me.cBenefitUnlimited.Name = "cBenefitUnlimited"
        Me.cBenefitUnlimited.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cBenefitUnlimited.Properties.Appearance.Options.UseBackColor = True
        Me.cBenefitUnlimited.Properties.AutoHeight = False
        Me.cBenefitUnlimited.Properties.Caption = ""
        Me.cBenefitUnlimited.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cBenefitUnlimited.Properties.PictureChecked = CType(resources.GetObject("cBenefitUnlimited.Properties.PictureChecked"), System.Drawing.Image)
        Me.cBenefitUnlimited.Properties.PictureUnchecked = CType(resources.GetObject("cBenefitUnlimited.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cBenefitUnlimited.Properties.RadioGroupIndex = 1
        Me.cBenefitUnlimited.Size = New System.Drawing.Size(17, 17)
        Me.cBenefitUnlimited.TabIndex = 73
        Me.cBenefitUnlimited.TabStop = False
        '
        'sBenefitYears8
        '
        Me.sBenefitYears8.Location = New System.Drawing.Point(81, 96)
        Me.sBenefitYears8.Name = "sBenefitYears8"
        Me.sBenefitYears8.Properties.AutoHeight = False
        Me.sBenefitYears8.Properties.Caption = ""
        Me.sBenefitYears8.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sBenefitYears8.Properties.PictureChecked = CType(resources.GetObject("sBenefitYears8.Properties.PictureChecked"), System.Drawing.Image)
        Me.sBenefitYears8.Properties.PictureUnchecked = CType(resources.GetObject("sBenefitYears8.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sBenefitYears8.Properties.RadioGroupIndex = 2
        Me.sBenefitYears8.Size = New System.Drawing.Size(17, 17)
        Me.sBenefitYears8.TabIndex = 79
        Me.sBenefitYears8.TabStop = False
        '
        'cBenefitYears8
        '
        Me.cBenefitYears8.Location = New System.Drawing.Point(66, 96)
        Me.cBenefitYears8.Name = "cBenefitYears8"
        Me.cBenefitYears8.Properties.AutoHeight = False
        Me.cBenefitYears8.Properties.Caption = ""
        Me.cBenefitYears8.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cBenefitYears8.Properties.PictureChecked = CType(resources.GetObject("cBenefitYears8.Properties.PictureChecked"), System.Drawing.Image)
        Me.cBenefitYears8.Properties.PictureUnchecked = CType(resources.GetObject("cBenefitYears8.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cBenefitYears8.Properties.RadioGroupIndex = 1
        Me.cBenefitYears8.Size = New System.Drawing.Size(17, 17)
        Me.cBenefitYears8.TabIndex = 72
        Me.cBenefitYears8.TabStop = False
        '
        'BenefitYears8Label
        '
        Me.BenefitYears8Label.BackColor = System.Drawing.Color.Transparent
        Me.BenefitYears8Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BenefitYears8Label.Location = New System.Drawing.Point(2, 96)
        Me.BenefitYears8Label.Name = "BenefitYears8Label"
        Me.BenefitYears8Label.Size = New System.Drawing.Size(64, 15)
        Me.BenefitYears8Label.TabIndex = 244
        Me.BenefitYears8Label.Text = "8 Years"
        Me.BenefitYears8Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBenefitYears6
        '
        Me.sBenefitYears6.Location = New System.Drawing.Point(81, 81)
        Me.sBenefitYears6.Name = "sBenefitYears6"
        Me.sBenefitYears6.Properties.AutoHeight = False
        Me.sBenefitYears6.Properties.Caption = ""
        Me.sBenefitYears6.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sBenefitYears6.Properties.PictureChecked = CType(resources.GetObject("sBenefitYears6.Properties.PictureChecked"), System.Drawing.Image)
        Me.sBenefitYears6.Properties.PictureUnchecked = CType(resources.GetObject("sBenefitYears6.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sBenefitYears6.Properties.RadioGroupIndex = 2
        Me.sBenefitYears6.Size = New System.Drawing.Size(17, 17)
        Me.sBenefitYears6.TabIndex = 78
        Me.sBenefitYears6.TabStop = False
        '
        'cBenefitYears6
        '
        Me.cBenefitYears6.Location = New System.Drawing.Point(66, 81)
        Me.cBenefitYears6.Name = "cBenefitYears6"
        Me.cBenefitYears6.Properties.AutoHeight = False
        Me.cBenefitYears6.Properties.Caption = ""
        Me.cBenefitYears6.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cBenefitYears6.Properties.PictureChecked = CType(resources.GetObject("cBenefitYears6.Properties.PictureChecked"), System.Drawing.Image)
        Me.cBenefitYears6.Properties.PictureUnchecked = CType(resources.GetObject("cBenefitYears6.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cBenefitYears6.Properties.RadioGroupIndex = 1
        Me.cBenefitYears6.Size = New System.Drawing.Size(17, 17)
        Me.cBenefitYears6.TabIndex = 71
        Me.cBenefitYears6.TabStop = False
        '
        'BenefitYears6Label
        '
        Me.BenefitYears6Label.BackColor = System.Drawing.Color.Transparent
        Me.BenefitYears6Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BenefitYears6Label.Location = New System.Drawing.Point(2, 81)
        Me.BenefitYears6Label.Name = "BenefitYears6Label"
        Me.BenefitYears6Label.Size = New System.Drawing.Size(64, 15)
        Me.BenefitYears6Label.TabIndex = 241
        Me.BenefitYears6Label.Text = "6 Years"
        Me.BenefitYears6Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBenefitYears5
        '
        Me.sBenefitYears5.Location = New System.Drawing.Point(81, 66)
        Me.sBenefitYears5.Name = "sBenefitYears5"
        Me.sBenefitYears5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sBenefitYears5.Properties.Appearance.Options.UseBackColor = True
        Me.sBenefitYears5.Properties.AutoHeight = False
        Me.sBenefitYears5.Properties.Caption = ""
        Me.sBenefitYears5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sBenefitYears5.Properties.PictureChecked = CType(resources.GetObject("sBenefitYears5.Properties.PictureChecked"), System.Drawing.Image)
        Me.sBenefitYears5.Properties.PictureUnchecked = CType(resources.GetObject("sBenefitYears5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sBenefitYears5.Properties.RadioGroupIndex = 2
        Me.sBenefitYears5.Size = New System.Drawing.Size(17, 17)
        Me.sBenefitYears5.TabIndex = 77
        Me.sBenefitYears5.TabStop = False
        '
        'cBenefitYears5
        '
        Me.cBenefitYears5.Location = New System.Drawing.Point(66, 66)
        Me.cBenefitYears5.Name = "cBenefitYears5"
        Me.cBenefitYears5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cBenefitYears5.Properties.Appearance.Options.UseBackColor = True
        Me.cBenefitYears5.Properties.AutoHeight = False
        Me.cBenefitYears5.Properties.Caption = ""
        Me.cBenefitYears5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cBenefitYears5.Properties.PictureChecked = CType(resources.GetObject("cBenefitYears5.Properties.PictureChecked"), System.Drawing.Image)
        Me.cBenefitYears5.Properties.PictureUnchecked = CType(resources.GetObject("cBenefitYears5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cBenefitYears5.Properties.RadioGroupIndex = 1
        Me.cBenefitYears5.Size = New System.Drawing.Size(17, 17)
        Me.cBenefitYears5.TabIndex = 70
        Me.cBenefitYears5.TabStop = False
        '
        'BenefitYears5Label
        '
        Me.BenefitYears5Label.BackColor = System.Drawing.Color.Transparent
        Me.BenefitYears5Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BenefitYears5Label.Location = New System.Drawing.Point(2, 66)
        Me.BenefitYears5Label.Name = "BenefitYears5Label"
        Me.BenefitYears5Label.Size = New System.Drawing.Size(64, 15)
        Me.BenefitYears5Label.TabIndex = 235
        Me.BenefitYears5Label.Text = "5 Years"
        Me.BenefitYears5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBenefitYears4
        '
        Me.sBenefitYears4.Location = New System.Drawing.Point(81, 51)
        Me.sBenefitYears4.Name = "sBenefitYears4"
        Me.sBenefitYears4.Properties.AutoHeight = False
        Me.sBenefitYears4.Properties.Caption = ""
        Me.sBenefitYears4.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sBenefitYears4.Properties.PictureChecked = CType(resources.GetObject("sBenefitYears4.Properties.PictureChecked"), System.Drawing.Image)
        Me.sBenefitYears4.Properties.PictureUnchecked = CType(resources.GetObject("sBenefitYears4.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sBenefitYears4.Properties.RadioGroupIndex = 2
        Me.sBenefitYears4.Size = New System.Drawing.Size(17, 17)
        Me.sBenefitYears4.TabIndex = 76
        Me.sBenefitYears4.TabStop = False
        '
        'cBenefitYears4
        '
        Me.cBenefitYears4.Location = New System.Drawing.Point(66, 51)
        Me.cBenefitYears4.Name = "cBenefitYears4"
        Me.cBenefitYears4.Properties.AutoHeight = False
        Me.cBenefitYears4.Properties.Caption = ""
        Me.cBenefitYears4.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cBenefitYears4.Properties.PictureChecked = CType(resources.GetObject("cBenefitYears4.Properties.PictureChecked"), System.Drawing.Image)
        Me.cBenefitYears4.Properties.PictureUnchecked = CType(resources.GetObject("cBenefitYears4.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cBenefitYears4.Properties.RadioGroupIndex = 1
        Me.cBenefitYears4.Size = New System.Drawing.Size(17, 17)
        Me.cBenefitYears4.TabIndex = 69
        Me.cBenefitYears4.TabStop = False
        '
        'BenefitYears4Label
        '
        Me.BenefitYears4Label.BackColor = System.Drawing.Color.Transparent
        Me.BenefitYears4Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BenefitYears4Label.Location = New System.Drawing.Point(2, 51)
        Me.BenefitYears4Label.Name = "BenefitYears4Label"
        Me.BenefitYears4Label.Size = New System.Drawing.Size(64, 15)
        Me.BenefitYears4Label.TabIndex = 232
        Me.BenefitYears4Label.Text = "4 Years"
        Me.BenefitYears4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBenefitYears3
        '
        Me.sBenefitYears3.Location = New System.Drawing.Point(81, 36)
        Me.sBenefitYears3.Name = "sBenefitYears3"
        Me.sBenefitYears3.Properties.AutoHeight = False
        Me.sBenefitYears3.Properties.Caption = ""
        Me.sBenefitYears3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sBenefitYears3.Properties.PictureChecked = CType(resources.GetObject("sBenefitYears3.Properties.PictureChecked"), System.Drawing.Image)
        Me.sBenefitYears3.Properties.PictureUnchecked = CType(resources.GetObject("sBenefitYears3.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sBenefitYears3.Properties.RadioGroupIndex = 2
        Me.sBenefitYears3.Size = New System.Drawing.Size(17, 17)
        Me.sBenefitYears3.TabIndex = 75
        Me.sBenefitYears3.TabStop = False
        '
        'cBenefitYears3
        '
        Me.cBenefitYears3.Location = New System.Drawing.Point(66, 36)
        Me.cBenefitYears3.Name = "cBenefitYears3"
        Me.cBenefitYears3.Properties.AutoHeight = False
        Me.cBenefitYears3.Properties.Caption = ""
        Me.cBenefitYears3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cBenefitYears3.Properties.PictureChecked = CType(resources.GetObject("cBenefitYears3.Properties.PictureChecked"), System.Drawing.Image)
        Me.cBenefitYears3.Properties.PictureUnchecked = CType(resources.GetObject("cBenefitYears3.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cBenefitYears3.Properties.RadioGroupIndex = 1
        Me.cBenefitYears3.Size = New System.Drawing.Size(17, 17)
        Me.cBenefitYears3.TabIndex = 68
        Me.cBenefitYears3.TabStop = False
        '
        'BenefitYears3Label
        '
        Me.BenefitYears3Label.BackColor = System.Drawing.Color.Transparent
        Me.BenefitYears3Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BenefitYears3Label.Location = New System.Drawing.Point(2, 36)
        Me.BenefitYears3Label.Name = "BenefitYears3Label"
        Me.BenefitYears3Label.Size = New System.Drawing.Size(64, 15)
        Me.BenefitYears3Label.TabIndex = 229
        Me.BenefitYears3Label.Text = "3 Years"
        Me.BenefitYears3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBenefitYears2
        '
        Me.sBenefitYears2.EditValue = True
        Me.sBenefitYears2.Location = New System.Drawing.Point(81, 21)
        Me.sBenefitYears2.Name = "sBenefitYears2"
        Me.sBenefitYears2.Properties.AutoHeight = False
        Me.sBenefitYears2.Properties.Caption = ""
        Me.sBenefitYears2.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sBenefitYears2.Properties.PictureChecked = CType(resources.GetObject("sBenefitYears2.Properties.PictureChecked"), System.Drawing.Image)
        Me.sBenefitYears2.Properties.PictureUnchecked = CType(resources.GetObject("sBenefitYears2.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sBenefitYears2.Properties.RadioGroupIndex = 2
        Me.sBenefitYears2.Size = New System.Drawing.Size(17, 17)
        Me.sBenefitYears2.TabIndex = 74
        '
        'cBenefitYears2
        '
        Me.cBenefitYears2.EditValue = True
        Me.cBenefitYears2.Location = New System.Drawing.Point(66, 21)
        Me.cBenefitYears2.Name = "cBenefitYears2"
        Me.cBenefitYears2.Properties.AutoHeight = False
        Me.cBenefitYears2.Properties.Caption = ""
        Me.cBenefitYears2.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cBenefitYears2.Properties.PictureChecked = CType(resources.GetObject("cBenefitYears2.Properties.PictureChecked"), System.Drawing.Image)
        Me.cBenefitYears2.Properties.PictureUnchecked = CType(resources.GetObject("cBenefitYears2.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cBenefitYears2.Properties.RadioGroupIndex = 1
        Me.cBenefitYears2.Size = New System.Drawing.Size(17, 17)
        Me.cBenefitYears2.TabIndex = 67
        '
        'BenefitYears2Label
        '
        Me.BenefitYears2Label.BackColor = System.Drawing.Color.Transparent
        Me.BenefitYears2Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BenefitYears2Label.Location = New System.Drawing.Point(2, 21)
        Me.BenefitYears2Label.Name = "BenefitYears2Label"
        Me.BenefitYears2Label.Size = New System.Drawing.Size(64, 15)
        Me.BenefitYears2Label.TabIndex = 122
        Me.BenefitYears2Label.Text = "2 Years"
        Me.BenefitYears2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBenefitImage
        '
        Me.sBenefitImage.EditValue = resources.GetObject("sBenefitImage.EditValue")
        Me.sBenefitImage.Location = New System.Drawing.Point(82, 1)
        Me.sBenefitImage.Name = "sBenefitImage"
        Me.sBenefitImage.Properties.AllowFocused = False
        Me.sBenefitImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sBenefitImage.Properties.Appearance.Options.UseBackColor = True
        Me.sBenefitImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sBenefitImage.Size = New System.Drawing.Size(16, 16)
        Me.sBenefitImage.TabIndex = 109
        '
        'cBenefitImage
        '
        Me.cBenefitImage.EditValue = resources.GetObject("cBenefitImage.EditValue")
        Me.cBenefitImage.Location = New System.Drawing.Point(67, 1)
        Me.cBenefitImage.Name = "cBenefitImage"
        Me.cBenefitImage.Properties.AllowFocused = False
        Me.cBenefitImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cBenefitImage.Properties.Appearance.Options.UseBackColor = True
        Me.cBenefitImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cBenefitImage.Size = New System.Drawing.Size(16, 16)
        Me.cBenefitImage.TabIndex = 0
        '
        'BenefitGridButton
        '
        Me.BenefitGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BenefitGridButton.ImageIndex = 0
        Me.BenefitGridButton.ImageList = Me.ImageList1
        Me.BenefitGridButton.Location = New System.Drawing.Point(49, 2)
        Me.BenefitGridButton.Name = "BenefitGridButton"
        Me.BenefitGridButton.Size = New System.Drawing.Size(14, 14)
        Me.BenefitGridButton.TabIndex = 240
        Me.BenefitGridButton.TabStop = False
        Me.BenefitGridButton.Visible = False
        '
        'DailyBenefitPanel
        '
        Me.DailyBenefitPanel.Controls.Add(Me.sAlf)
        Me.DailyBenefitPanel.Controls.Add(Me.cAlf)
        Me.DailyBenefitPanel.Controls.Add(Me.AlfGridButton)
        Me.DailyBenefitPanel.Controls.Add(Me.AlfLabel)
        Me.DailyBenefitPanel.Controls.Add(Me.sHhc)
        Me.DailyBenefitPanel.Controls.Add(Me.cHhc)
        Me.DailyBenefitPanel.Controls.Add(Me.sNhf)
        Me.DailyBenefitPanel.Controls.Add(Me.cNhf)
        Me.DailyBenefitPanel.Controls.Add(Me.HhcGridButton)
        Me.DailyBenefitPanel.Controls.Add(Me.NhfGridButton)
        Me.DailyBenefitPanel.Controls.Add(Me.sDailyBenefitImage)
        Me.DailyBenefitPanel.Controls.Add(Me.cDailyBenefitImage)
        Me.DailyBenefitPanel.Controls.Add(Me.HhcLabel)
        Me.DailyBenefitPanel.Controls.Add(Me.NhfLabel)
        Me.DailyBenefitPanel.Location = New System.Drawing.Point(4, 97)
        Me.DailyBenefitPanel.Name = "DailyBenefitPanel"
        Me.DailyBenefitPanel.Size = New System.Drawing.Size(200, 98)
        Me.DailyBenefitPanel.TabIndex = 275
        Me.DailyBenefitPanel.Text = "Daily Benefit"
        '
        'sAlf
        '
        Me.sAlf.EditValue = "  50%"
        Me.sAlf.Location = New System.Drawing.Point(142, 48)
        Me.sAlf.Name = "sAlf"
        Me.sAlf.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sAlf.Properties.Appearance.Options.UseForeColor = True
        Me.sAlf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sAlf.Properties.DropDownRows = 6
        Me.sAlf.Properties.Items.AddRange(New Object() {"  50%", "  60%", "  70%", "  75%", "  80%", "100%"})
        Me.sAlf.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.sAlf.Size = New System.Drawing.Size(54, 20)
        Me.sAlf.TabIndex = 56
        '
        'cAlf
        '
        Me.cAlf.EditValue = "  50%"
        Me.cAlf.Location = New System.Drawing.Point(86, 48)
        Me.cAlf.Name = "cAlf"
        Me.cAlf.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cAlf.Properties.Appearance.Options.UseForeColor = True
        Me.cAlf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cAlf.Properties.DropDownRows = 6
        Me.cAlf.Properties.Items.AddRange(New Object() {"  50%", "  60%", "  70%", "  75%", "  80%", "100%"})
        Me.cAlf.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cAlf.Size = New System.Drawing.Size(54, 20)
        Me.cAlf.TabIndex = 55
        '
        'AlfGridButton
        '
        Me.AlfGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.AlfGridButton.ImageIndex = 0
        Me.AlfGridButton.ImageList = Me.ImageList1
        Me.AlfGridButton.Location = New System.Drawing.Point(2, 50)
        Me.AlfGridButton.Name = "AlfGridButton"
        Me.AlfGridButton.Size = New System.Drawing.Size(14, 14)
        Me.AlfGridButton.TabIndex = 249
        Me.AlfGridButton.TabStop = False
        Me.AlfGridButton.Visible = False
        '
        'AlfLabel
        '
        Me.AlfLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlfLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.AlfLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AlfLabel.Location = New System.Drawing.Point(2, 48)
        Me.AlfLabel.Name = "AlfLabel"
        Me.AlfLabel.Size = New System.Drawing.Size(82, 21)
        Me.AlfLabel.TabIndex = 252
        Me.AlfLabel.Text = "Assisted Living Facility"
        Me.AlfLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sHhc
        '
        Me.sHhc.EditValue = "  50%"
        Me.sHhc.Location = New System.Drawing.Point(142, 74)
        Me.sHhc.Name = "sHhc"
        Me.sHhc.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sHhc.Properties.Appearance.Options.UseForeColor = True
        Me.sHhc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sHhc.Properties.DropDownRows = 4
        Me.sHhc.Properties.Items.AddRange(New Object() {"  50%", "100%", "150%"})
        Me.sHhc.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.sHhc.Size = New System.Drawing.Size(54, 20)
        Me.sHhc.TabIndex = 58
        '
        'cHhc
        '
        Me.cHhc.EditValue = "  50%"
        Me.cHhc.Location = New System.Drawing.Point(86, 74)
        Me.cHhc.Name = "cHhc"
        Me.cHhc.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cHhc.Properties.Appearance.Options.UseForeColor = True
        Me.cHhc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cHhc.Properties.DropDownRows = 4
        Me.cHhc.Properties.Items.AddRange(New Object() {"  50%", "100%", "150%"})
        Me.cHhc.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cHhc.Size = New System.Drawing.Size(54, 20)
        Me.cHhc.TabIndex = 57
        '
        'sNhf
        '
        Me.sNhf.EditValue = "$50"
        Me.sNhf.Location = New System.Drawing.Point(142, 22)
        Me.sNhf.Name = "sNhf"
        Me.sNhf.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sNhf.Properties.Appearance.Options.UseForeColor = True
        Me.sNhf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sNhf.Properties.DisplayFormat.FormatString = "c0"
        Me.sNhf.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sNhf.Properties.DropDownRows = 20
        Me.sNhf.Properties.Items.AddRange(New Object() {"$  50", "$  60", "$  70", "$  80", "$  90", "$100", "$110", "$120", "$130", "$140", "$150", "$160", "$170", "$180", "$190", "$200", "$210", "$220", "$230", "$240", "$250", "$260", "$270", "$280", "$290", "$300", "$310", "$320", "$330", "$340", "$350", "$360", "$370", "$380", "$390", "$400", "$410", "$420", "$430", "$440", "$450", "$460", "$470", "$480", "$490", "$500"})
        Me.sNhf.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.sNhf.Size = New System.Drawing.Size(54, 20)
        Me.sNhf.TabIndex = 54
        '
        'cNhf
        '
        Me.cNhf.EditValue = "$50"
        Me.cNhf.Location = New System.Drawing.Point(86, 22)
        Me.cNhf.Name = "cNhf"
        Me.cNhf.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cNhf.Properties.Appearance.Options.UseForeColor = True
        Me.cNhf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cNhf.Properties.DisplayFormat.FormatString = "c0"
        Me.cNhf.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cNhf.Properties.DropDownRows = 20
        Me.cNhf.Properties.Items.AddRange(New Object() {"$  50", "$  60", "$  70", "$  80", "$  90", "$100", "$110", "$120", "$130", "$140", "$150", "$160", "$170", "$180", "$190", "$200", "$210", "$220", "$230", "$240", "$250", "$260", "$270", "$280", "$290", "$300", "$310", "$320", "$330", "$340", "$350", "$360", "$370", "$380", "$390", "$400", "$410", "$420", "$430", "$440", "$450", "$460", "$470", "$480", "$490", "$500"})
        Me.cNhf.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cNhf.Size = New System.Drawing.Size(54, 20)
        Me.cNhf.TabIndex = 53
        '
        'HhcGridButton
        '
        Me.HhcGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.HhcGridButton.ImageIndex = 0
        Me.HhcGridButton.ImageList = Me.ImageList1
        Me.HhcGridButton.Location = New System.Drawing.Point(2, 76)
        Me.HhcGridButton.Name = "HhcGridButton"
        Me.HhcGridButton.Size = New System.Drawing.Size(14, 14)
        Me.HhcGridButton.TabIndex = 245
        Me.HhcGridButton.TabStop = False
        Me.HhcGridButton.Visible = False
        '
        'NhfGridButton
        '
        Me.NhfGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.NhfGridButton.ImageIndex = 0
        Me.NhfGridButton.ImageList = Me.ImageList1
        Me.NhfGridButton.Location = New System.Drawing.Point(2, 24)
        Me.NhfGridButton.Name = "NhfGridButton"
        Me.NhfGridButton.Size = New System.Drawing.Size(14, 14)
        Me.NhfGridButton.TabIndex = 241
        Me.NhfGridButton.TabStop = False
        Me.NhfGridButton.Visible = False
        '
        'sDailyBenefitImage
        '
        Me.sDailyBenefitImage.EditValue = resources.GetObject("sDailyBenefitImage.EditValue")
        Me.sDailyBenefitImage.Location = New System.Drawing.Point(180, 1)
        Me.sDailyBenefitImage.Name = "sDailyBenefitImage"
        Me.sDailyBenefitImage.Properties.AllowFocused = False
        Me.sDailyBenefitImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sDailyBenefitImage.Properties.Appearance.Options.UseBackColor = True
        Me.sDailyBenefitImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sDailyBenefitImage.Size = New System.Drawing.Size(16, 16)
        Me.sDailyBenefitImage.TabIndex = 109
        '
        'cDailyBenefitImage
        '
        Me.cDailyBenefitImage.EditValue = resources.GetObject("cDailyBenefitImage.EditValue")
        Me.cDailyBenefitImage.Location = New System.Drawing.Point(124, 1)
        Me.cDailyBenefitImage.Name = "cDailyBenefitImage"
        Me.cDailyBenefitImage.Properties.AllowFocused = False
        Me.cDailyBenefitImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cDailyBenefitImage.Properties.Appearance.Options.UseBackColor = True
        Me.cDailyBenefitImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cDailyBenefitImage.Size = New System.Drawing.Size(16, 16)
        Me.cDailyBenefitImage.TabIndex = 0
        '
        'HhcLabel
        '
        Me.HhcLabel.BackColor = System.Drawing.Color.Transparent
        Me.HhcLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.HhcLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.HhcLabel.Location = New System.Drawing.Point(2, 74)
        Me.HhcLabel.Name = "HhcLabel"
        Me.HhcLabel.Size = New System.Drawing.Size(82, 21)
        Me.HhcLabel.TabIndex = 248
        Me.HhcLabel.Text = "Home Health Care (Professional)"
        Me.HhcLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NhfLabel
        '
        Me.NhfLabel.BackColor = System.Drawing.Color.Transparent
        Me.NhfLabel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.NhfLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.NhfLabel.Location = New System.Drawing.Point(2, 23)
        Me.NhfLabel.Name = "NhfLabel"
        Me.NhfLabel.Size = New System.Drawing.Size(82, 21)
        Me.NhfLabel.TabIndex = 244
        Me.NhfLabel.Text = "Nursing Home Facility"
        Me.NhfLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RateclassPanel
        '
        Me.RateclassPanel.Controls.Add(Me.sRateclassClassII)
        Me.RateclassPanel.Controls.Add(Me.cRateclassClassII)
        Me.RateclassPanel.Controls.Add(Me.RateclassClassIILabel)
        Me.RateclassPanel.Controls.Add(Me.sRateclassClassI)
        Me.RateclassPanel.Controls.Add(Me.cRateclassClassI)
        Me.RateclassPanel.Controls.Add(Me.RateclassClassILabel)
        Me.RateclassPanel.Controls.Add(Me.sRateclassClassSelect)
        Me.RateclassPanel.Controls.Add(Me.cRateclassClassSelect)
        Me.RateclassPanel.Controls.Add(Me.RateclassClassSelectLabel)
        Me.RateclassPanel.Controls.Add(Me.sRateclassClassPreferred)
        Me.RateclassPanel.Controls.Add(Me.cRateclassClassPreferred)
        Me.RateclassPanel.Controls.Add(Me.RateclassClassPreferredLabel)
        Me.RateclassPanel.Controls.Add(Me.sRateclassImage)
        Me.RateclassPanel.Controls.Add(Me.cRateclassImage)
        Me.RateclassPanel.Controls.Add(Me.RateclassGridButton)
        Me.RateclassPanel.Location = New System.Drawing.Point(414, 4)
        Me.RateclassPanel.Name = "RateclassPanel"
        Me.RateclassPanel.Size = New System.Drawing.Size(116, 90)
        Me.RateclassPanel.TabIndex = 274
        Me.RateclassPanel.Text = "Rate Class"
        '
        'sRateclassClassII
        '
        Me.sRateclassClassII.Location = New System.Drawing.Point(97, 66)
        Me.sRateclassClassII.Name = "sRateclassClassII"
        Me.sRateclassClassII.Properties.AutoHeight = False
        Me.sRateclassClassII.Properties.Caption = ""
        Me.sRateclassClassII.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sRateclassClassII.Properties.PictureChecked = CType(resources.GetObject("sRateclassClassII.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRateclassClassII.Properties.PictureUnchecked = CType(resources.GetObject("sRateclassClassII.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRateclassClassII.Properties.RadioGroupIndex = 2
        Me.sRateclassClassII.Size = New System.Drawing.Size(17, 17)
        Me.sRateclassClassII.TabIndex = 16
        Me.sRateclassClassII.TabStop = False
        '
        'cRateclassClassII
        '
        Me.cRateclassClassII.Location = New System.Drawing.Point(82, 66)
        Me.cRateclassClassII.Name = "cRateclassClassII"
        Me.cRateclassClassII.Properties.AutoHeight = False
        Me.cRateclassClassII.Properties.Caption = ""
        Me.cRateclassClassII.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cRateclassClassII.Properties.PictureChecked = CType(resources.GetObject("cRateclassClassII.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRateclassClassII.Properties.PictureUnchecked = CType(resources.GetObject("cRateclassClassII.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRateclassClassII.Properties.RadioGroupIndex = 1
        Me.cRateclassClassII.Size = New System.Drawing.Size(17, 17)
        Me.cRateclassClassII.TabIndex = 12
        Me.cRateclassClassII.TabStop = False
        '
        'RateclassClassIILabel
        '
        Me.RateclassClassIILabel.BackColor = System.Drawing.Color.Transparent
        Me.RateclassClassIILabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RateclassClassIILabel.Location = New System.Drawing.Point(2, 66)
        Me.RateclassClassIILabel.Name = "RateclassClassIILabel"
        Me.RateclassClassIILabel.Size = New System.Drawing.Size(80, 15)
        Me.RateclassClassIILabel.TabIndex = 235
        Me.RateclassClassIILabel.Text = "Class II"
        Me.RateclassClassIILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRateclassClassI
        '
        Me.sRateclassClassI.Location = New System.Drawing.Point(97, 51)
        Me.sRateclassClassI.Name = "sRateclassClassI"
        Me.sRateclassClassI.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sRateclassClassI.Properties.Appearance.Options.UseBackColor = True
        Me.sRateclassClassI.Properties.AutoHeight = False
        Me.sRateclassClassI.Properties.Caption = ""
        Me.sRateclassClassI.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sRateclassClassI.Properties.PictureChecked = CType(resources.GetObject("sRateclassClassI.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRateclassClassI.Properties.PictureUnchecked = CType(resources.GetObject("sRateclassClassI.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRateclassClassI.Properties.RadioGroupIndex = 2
        Me.sRateclassClassI.Size = New System.Drawing.Size(17, 17)
        Me.sRateclassClassI.TabIndex = 15
        Me.sRateclassClassI.TabStop = False
        '
        'cRateclassClassI
        '
        Me.cRateclassClassI.Location = New System.Drawing.Point(82, 51)
        Me.cRateclassClassI.Name = "cRateclassClassI"
        Me.cRateclassClassI.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRateclassClassI.Properties.Appearance.Options.UseBackColor = True
        Me.cRateclassClassI.Properties.AutoHeight = False
        Me.cRateclassClassI.Properties.Caption = ""
        Me.cRateclassClassI.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cRateclassClassI.Properties.PictureChecked = CType(resources.GetObject("cRateclassClassI.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRateclassClassI.Properties.PictureUnchecked = CType(resources.GetObject("cRateclassClassI.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRateclassClassI.Properties.RadioGroupIndex = 1
        Me.cRateclassClassI.Size = New System.Drawing.Size(17, 17)
        Me.cRateclassClassI.TabIndex = 11
        Me.cRateclassClassI.TabStop = False
        '
        'RateclassClassILabel
        '
        Me.RateclassClassILabel.BackColor = System.Drawing.Color.Transparent
        Me.RateclassClassILabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RateclassClassILabel.Location = New System.Drawing.Point(2, 51)
        Me.RateclassClassILabel.Name = "RateclassClassILabel"
        Me.RateclassClassILabel.Size = New System.Drawing.Size(80, 15)
        Me.RateclassClassILabel.TabIndex = 232
        Me.RateclassClassILabel.Text = "Class I"
        Me.RateclassClassILabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRateclassClassSelect
        '
        Me.sRateclassClassSelect.Location = New System.Drawing.Point(97, 36)
        Me.sRateclassClassSelect.Name = "sRateclassClassSelect"
        Me.sRateclassClassSelect.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sRateclassClassSelect.Properties.Appearance.Options.UseBackColor = True
        Me.sRateclassClassSelect.Properties.AutoHeight = False
        Me.sRateclassClassSelect.Properties.Caption = ""
        Me.sRateclassClassSelect.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sRateclassClassSelect.Properties.PictureChecked = CType(resources.GetObject("sRateclassClassSelect.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRateclassClassSelect.Properties.PictureUnchecked = CType(resources.GetObject("sRateclassClassSelect.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRateclassClassSelect.Properties.RadioGroupIndex = 2
        Me.sRateclassClassSelect.Size = New System.Drawing.Size(17, 17)
        Me.sRateclassClassSelect.TabIndex = 14
        Me.sRateclassClassSelect.TabStop = False
        '
        'cRateclassClassSelect
        '
        Me.cRateclassClassSelect.Location = New System.Drawing.Point(82, 36)
        Me.cRateclassClassSelect.Name = "cRateclassClassSelect"
        Me.cRateclassClassSelect.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRateclassClassSelect.Properties.Appearance.Options.UseBackColor = True
        Me.cRateclassClassSelect.Properties.AutoHeight = False
        Me.cRateclassClassSelect.Properties.Caption = ""
        Me.cRateclassClassSelect.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cRateclassClassSelect.Properties.PictureChecked = CType(resources.GetObject("cRateclassClassSelect.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRateclassClassSelect.Properties.PictureUnchecked = CType(resources.GetObject("cRateclassClassSelect.Properties.PictureUnchecked"), System.Drawing.Image)
    End Sub

End Class
