Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl
#Region " Designer Code "

    <DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        cSsb.Properties.PictureUnchecked = CType(resources.GetObject("cSsb.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cSsb.Size = New System.Drawing.Size(17, 17)
        Me.cSsb.TabIndex = 139
        Me.cSsb.TabStop = False
        Me.SsbLabel.BackColor = System.Drawing.Color.Transparent
        Me.SsbLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SsbLabel.Location = New System.Drawing.Point(18, 21)
        Me.SsbLabel.Name = "SsbLabel"
        Me.SsbLabel.Size = New System.Drawing.Size(84, 15)
        Me.SsbLabel.TabIndex = 122
        Me.SsbLabel.Text = "Shared Benefit"
        Me.SsbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sSpouseBenefitsImage.EditValue = resources.GetObject("sSpouseBenefitsImage.EditValue")
        Me.sSpouseBenefitsImage.Location = New System.Drawing.Point(118, 1)
        Me.sSpouseBenefitsImage.Name = "sSpouseBenefitsImage"
        Me.sSpouseBenefitsImage.Properties.AllowFocused = False
        Me.sSpouseBenefitsImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sSpouseBenefitsImage.Properties.Appearance.Options.UseBackColor = True
        Me.sSpouseBenefitsImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sSpouseBenefitsImage.Size = New System.Drawing.Size(16, 16)
        Me.sSpouseBenefitsImage.TabIndex = 109
        Me.cSpouseBenefitsImage.EditValue = resources.GetObject("cSpouseBenefitsImage.EditValue")
        Me.cSpouseBenefitsImage.Location = New System.Drawing.Point(103, 1)
        Me.cSpouseBenefitsImage.Name = "cSpouseBenefitsImage"
        Me.cSpouseBenefitsImage.Properties.AllowFocused = False
        Me.cSpouseBenefitsImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cSpouseBenefitsImage.Properties.Appearance.Options.UseBackColor = True
        Me.cSpouseBenefitsImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cSpouseBenefitsImage.Size = New System.Drawing.Size(16, 16)
        Me.cSpouseBenefitsImage.TabIndex = 0
        '
        'IndemnityPanel
        '
        Me.IndemnityPanel.Controls.Add(Me.sIndemnityNhfAlfHhc)
        Me.IndemnityPanel.Controls.Add(Me.cIndemnityNhfAlfHhc)
        Me.IndemnityPanel.Controls.Add(Me.IndemnityNhfAlfHhcLabel)
        Me.IndemnityPanel.Controls.Add(Me.sIndemnityNhfAlf)
        Me.IndemnityPanel.Controls.Add(Me.cIndemnityNhfAlf)
        Me.IndemnityPanel.Controls.Add(Me.IndemnityNhfAlfLabel)
        Me.IndemnityPanel.Controls.Add(Me.sIndemnityNhfOnly)
        Me.IndemnityPanel.Controls.Add(Me.cIndemnityNhfOnly)
        Me.IndemnityPanel.Controls.Add(Me.IndemnityNhfOnlyLabel)
        Me.IndemnityPanel.Controls.Add(Me.sIndemnityNone)
        Me.IndemnityPanel.Controls.Add(Me.cIndemnityNone)
        Me.IndemnityPanel.Controls.Add(Me.IndemnityNoneLabel)
        Me.IndemnityPanel.Controls.Add(Me.sIndemnityImage)
        Me.IndemnityPanel.Controls.Add(Me.cIndemnityImage)
        Me.IndemnityPanel.Controls.Add(Me.IndemnityGridButton)
        Me.IndemnityPanel.Location = New System.Drawing.Point(6, 420)
        Me.IndemnityPanel.Name = "IndemnityPanel"
        Me.IndemnityPanel.Size = New System.Drawing.Size(113, 90)
        Me.IndemnityPanel.TabIndex = 284
        Me.IndemnityPanel.Text = "Indemnity"
        '
        'sIndemnityNhfAlfHhc
        '
        Me.sIndemnityNhfAlfHhc.Location = New System.Drawing.Point(94, 66)
        Me.sIndemnityNhfAlfHhc.Name = "sIndemnityNhfAlfHhc"
        Me.sIndemnityNhfAlfHhc.Properties.AutoHeight = False
        Me.sIndemnityNhfAlfHhc.Properties.Caption = ""
        Me.sIndemnityNhfAlfHhc.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sIndemnityNhfAlfHhc.Properties.PictureChecked = CType(resources.GetObject("sIndemnityNhfAlfHhc.Properties.PictureChecked"), System.Drawing.Image)
        Me.sIndemnityNhfAlfHhc.Properties.PictureUnchecked = CType(resources.GetObject("sIndemnityNhfAlfHhc.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sIndemnityNhfAlfHhc.Properties.RadioGroupIndex = 2
        Me.sIndemnityNhfAlfHhc.Size = New System.Drawing.Size(17, 15)
        Me.sIndemnityNhfAlfHhc.TabIndex = 122
        Me.sIndemnityNhfAlfHhc.TabStop = False
        '
        'cIndemnityNhfAlfHhc
        '
        Me.cIndemnityNhfAlfHhc.Location = New System.Drawing.Point(79, 66)
        Me.cIndemnityNhfAlfHhc.Name = "cIndemnityNhfAlfHhc"
        Me.cIndemnityNhfAlfHhc.Properties.AutoHeight = False
        Me.cIndemnityNhfAlfHhc.Properties.Caption = ""
        Me.cIndemnityNhfAlfHhc.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cIndemnityNhfAlfHhc.Properties.PictureChecked = CType(resources.GetObject("cIndemnityNhfAlfHhc.Properties.PictureChecked"), System.Drawing.Image)
        Me.cIndemnityNhfAlfHhc.Properties.PictureUnchecked = CType(resources.GetObject("cIndemnityNhfAlfHhc.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cIndemnityNhfAlfHhc.Properties.RadioGroupIndex = 1
        Me.cIndemnityNhfAlfHhc.Size = New System.Drawing.Size(17, 15)
        Me.cIndemnityNhfAlfHhc.TabIndex = 118
        Me.cIndemnityNhfAlfHhc.TabStop = False
        '
        'IndemnityNhfAlfHhcLabel
        '
        Me.IndemnityNhfAlfHhcLabel.BackColor = System.Drawing.Color.Transparent
        Me.IndemnityNhfAlfHhcLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IndemnityNhfAlfHhcLabel.Location = New System.Drawing.Point(2, 66)
        Me.IndemnityNhfAlfHhcLabel.Name = "IndemnityNhfAlfHhcLabel"
        Me.IndemnityNhfAlfHhcLabel.Size = New System.Drawing.Size(77, 15)
        Me.IndemnityNhfAlfHhcLabel.TabIndex = 235
        Me.IndemnityNhfAlfHhcLabel.Text = "Nhf, Alf && Hhc"
        Me.IndemnityNhfAlfHhcLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIndemnityNhfAlf
        '
        Me.sIndemnityNhfAlf.Location = New System.Drawing.Point(94, 51)
        Me.sIndemnityNhfAlf.Name = "sIndemnityNhfAlf"
        Me.sIndemnityNhfAlf.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sIndemnityNhfAlf.Properties.Appearance.Options.UseBackColor = True
        Me.sIndemnityNhfAlf.Properties.AutoHeight = False
        Me.sIndemnityNhfAlf.Properties.Caption = ""
        Me.sIndemnityNhfAlf.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sIndemnityNhfAlf.Properties.PictureChecked = CType(resources.GetObject("sIndemnityNhfAlf.Properties.PictureChecked"), System.Drawing.Image)
        Me.sIndemnityNhfAlf.Properties.PictureUnchecked = CType(resources.GetObject("sIndemnityNhfAlf.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sIndemnityNhfAlf.Properties.RadioGroupIndex = 2
        Me.sIndemnityNhfAlf.Size = New System.Drawing.Size(17, 15)
        Me.sIndemnityNhfAlf.TabIndex = 121
        Me.sIndemnityNhfAlf.TabStop = False
        '
        'cIndemnityNhfAlf
        '
        Me.cIndemnityNhfAlf.Location = New System.Drawing.Point(79, 51)
        Me.cIndemnityNhfAlf.Name = "cIndemnityNhfAlf"
        Me.cIndemnityNhfAlf.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cIndemnityNhfAlf.Properties.Appearance.Options.UseBackColor = True
        Me.cIndemnityNhfAlf.Properties.AutoHeight = False
        Me.cIndemnityNhfAlf.Properties.Caption = ""
        Me.cIndemnityNhfAlf.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cIndemnityNhfAlf.Properties.PictureChecked = CType(resources.GetObject("cIndemnityNhfAlf.Properties.PictureChecked"), System.Drawing.Image)
        Me.cIndemnityNhfAlf.Properties.PictureUnchecked = CType(resources.GetObject("cIndemnityNhfAlf.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cIndemnityNhfAlf.Properties.RadioGroupIndex = 1
        Me.cIndemnityNhfAlf.Size = New System.Drawing.Size(17, 15)
        Me.cIndemnityNhfAlf.TabIndex = 117
        Me.cIndemnityNhfAlf.TabStop = False
        '
        'IndemnityNhfAlfLabel
        '
        Me.IndemnityNhfAlfLabel.BackColor = System.Drawing.Color.Transparent
        Me.IndemnityNhfAlfLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IndemnityNhfAlfLabel.Location = New System.Drawing.Point(2, 51)
        Me.IndemnityNhfAlfLabel.Name = "IndemnityNhfAlfLabel"
        Me.IndemnityNhfAlfLabel.Size = New System.Drawing.Size(77, 15)
        Me.IndemnityNhfAlfLabel.TabIndex = 232
        Me.IndemnityNhfAlfLabel.Text = "Nhf && Alf"
        Me.IndemnityNhfAlfLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIndemnityNhfOnly
        '
        Me.sIndemnityNhfOnly.Location = New System.Drawing.Point(94, 36)
        Me.sIndemnityNhfOnly.Name = "sIndemnityNhfOnly"
        Me.sIndemnityNhfOnly.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sIndemnityNhfOnly.Properties.Appearance.Options.UseBackColor = True
        Me.sIndemnityNhfOnly.Properties.AutoHeight = False
        Me.sIndemnityNhfOnly.Properties.Caption = ""
        Me.sIndemnityNhfOnly.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sIndemnityNhfOnly.Properties.PictureChecked = CType(resources.GetObject("sIndemnityNhfOnly.Properties.PictureChecked"), System.Drawing.Image)
        Me.sIndemnityNhfOnly.Properties.PictureUnchecked = CType(resources.GetObject("sIndemnityNhfOnly.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sIndemnityNhfOnly.Properties.RadioGroupIndex = 2
        Me.sIndemnityNhfOnly.Size = New System.Drawing.Size(17, 15)
        Me.sIndemnityNhfOnly.TabIndex = 120
        Me.sIndemnityNhfOnly.TabStop = False
        '
        'cIndemnityNhfOnly
        '
        Me.cIndemnityNhfOnly.Location = New System.Drawing.Point(79, 36)
        Me.cIndemnityNhfOnly.Name = "cIndemnityNhfOnly"
        Me.cIndemnityNhfOnly.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cIndemnityNhfOnly.Properties.Appearance.Options.UseBackColor = True
        Me.cIndemnityNhfOnly.Properties.AutoHeight = False
        Me.cIndemnityNhfOnly.Properties.Caption = ""
        Me.cIndemnityNhfOnly.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cIndemnityNhfOnly.Properties.PictureChecked = CType(resources.GetObject("cIndemnityNhfOnly.Properties.PictureChecked"), System.Drawing.Image)
        Me.cIndemnityNhfOnly.Properties.PictureUnchecked = CType(resources.GetObject("cIndemnityNhfOnly.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cIndemnityNhfOnly.Properties.RadioGroupIndex = 1
        Me.cIndemnityNhfOnly.Size = New System.Drawing.Size(17, 15)
        Me.cIndemnityNhfOnly.TabIndex = 116
        Me.cIndemnityNhfOnly.TabStop = False
        '
        'IndemnityNhfOnlyLabel
        '
        Me.IndemnityNhfOnlyLabel.BackColor = System.Drawing.Color.Transparent
        Me.IndemnityNhfOnlyLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IndemnityNhfOnlyLabel.Location = New System.Drawing.Point(2, 36)
        Me.IndemnityNhfOnlyLabel.Name = "IndemnityNhfOnlyLabel"
        Me.IndemnityNhfOnlyLabel.Size = New System.Drawing.Size(77, 15)
        Me.IndemnityNhfOnlyLabel.TabIndex = 229
        Me.IndemnityNhfOnlyLabel.Text = "Nhf Only"
        Me.IndemnityNhfOnlyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIndemnityNone
        '
        Me.sIndemnityNone.EditValue = True
        Me.sIndemnityNone.Location = New System.Drawing.Point(94, 21)
        Me.sIndemnityNone.Name = "sIndemnityNone"
        Me.sIndemnityNone.Properties.AutoHeight = False
        Me.sIndemnityNone.Properties.Caption = ""
        Me.sIndemnityNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sIndemnityNone.Properties.PictureChecked = CType(resources.GetObject("sIndemnityNone.Properties.PictureChecked"), System.Drawing.Image)
        Me.sIndemnityNone.Properties.PictureUnchecked = CType(resources.GetObject("sIndemnityNone.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sIndemnityNone.Properties.RadioGroupIndex = 2
        Me.sIndemnityNone.Size = New System.Drawing.Size(17, 15)
        Me.sIndemnityNone.TabIndex = 119
        '
        'cIndemnityNone
        '
        Me.cIndemnityNone.EditValue = True
        Me.cIndemnityNone.Location = New System.Drawing.Point(79, 21)
        Me.cIndemnityNone.Name = "cIndemnityNone"
        Me.cIndemnityNone.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cIndemnityNone.Properties.Appearance.Options.UseBackColor = True
        Me.cIndemnityNone.Properties.AutoHeight = False
        Me.cIndemnityNone.Properties.Caption = ""
        Me.cIndemnityNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cIndemnityNone.Properties.PictureChecked = CType(resources.GetObject("cIndemnityNone.Properties.PictureChecked"), System.Drawing.Image)
        Me.cIndemnityNone.Properties.PictureUnchecked = CType(resources.GetObject("cIndemnityNone.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cIndemnityNone.Properties.RadioGroupIndex = 1
        Me.cIndemnityNone.Size = New System.Drawing.Size(17, 15)
        Me.cIndemnityNone.TabIndex = 115
        '
        'IndemnityNoneLabel
        '
        Me.IndemnityNoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.IndemnityNoneLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IndemnityNoneLabel.Location = New System.Drawing.Point(2, 21)
        Me.IndemnityNoneLabel.Name = "IndemnityNoneLabel"
        Me.IndemnityNoneLabel.Size = New System.Drawing.Size(77, 15)
        Me.IndemnityNoneLabel.TabIndex = 122
        Me.IndemnityNoneLabel.Text = "None"
        Me.IndemnityNoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIndemnityImage
        '
        Me.sIndemnityImage.EditValue = resources.GetObject("sIndemnityImage.EditValue")
        Me.sIndemnityImage.Location = New System.Drawing.Point(94, 1)
        Me.sIndemnityImage.Name = "sIndemnityImage"
        Me.sIndemnityImage.Properties.AllowFocused = False
        Me.sIndemnityImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sIndemnityImage.Properties.Appearance.Options.UseBackColor = True
        Me.sIndemnityImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sIndemnityImage.Size = New System.Drawing.Size(16, 16)
        Me.sIndemnityImage.TabIndex = 109
        '
        'cIndemnityImage
        '
        Me.cIndemnityImage.EditValue = resources.GetObject("cIndemnityImage.EditValue")
        Me.cIndemnityImage.Location = New System.Drawing.Point(79, 1)
        Me.cIndemnityImage.Name = "cIndemnityImage"
        Me.cIndemnityImage.Properties.AllowFocused = False
        Me.cIndemnityImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cIndemnityImage.Properties.Appearance.Options.UseBackColor = True
        Me.cIndemnityImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cIndemnityImage.Size = New System.Drawing.Size(16, 16)
        Me.cIndemnityImage.TabIndex = 0
        '
        'IndemnityGridButton
        '
        Me.IndemnityGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.IndemnityGridButton.ImageIndex = 0
        Me.IndemnityGridButton.ImageList = Me.ImageList1
        Me.IndemnityGridButton.Location = New System.Drawing.Point(62, 2)
        Me.IndemnityGridButton.Name = "IndemnityGridButton"
        Me.IndemnityGridButton.Size = New System.Drawing.Size(14, 14)
        Me.IndemnityGridButton.TabIndex = 240
        Me.IndemnityGridButton.TabStop = False
        Me.IndemnityGridButton.Visible = False
        '
        'ModePanel
        '
        Me.ModePanel.Controls.Add(Me.ModeOtherLabel)
        Me.ModePanel.Controls.Add(Me.modeOther)
        Me.ModePanel.Controls.Add(Me.sModeMonthly)
        Me.ModePanel.Controls.Add(Me.cModeMonthly)
        Me.ModePanel.Controls.Add(Me.ModeMonthlyLabel)
        Me.ModePanel.Controls.Add(Me.sModeQuarterly)
        Me.ModePanel.Controls.Add(Me.cModeQuarterly)
        Me.ModePanel.Controls.Add(Me.ModeQuarterlyLabel)
        Me.ModePanel.Controls.Add(Me.sModeSemiAnnual)
        Me.ModePanel.Controls.Add(Me.cModeSemiAnnual)
        Me.ModePanel.Controls.Add(Me.ModeSemiAnnualLabel)
        Me.ModePanel.Controls.Add(Me.sModeAnnual)
        Me.ModePanel.Controls.Add(Me.cModeAnnual)
        Me.ModePanel.Controls.Add(Me.ModeAnnualLabel)
        Me.ModePanel.Controls.Add(Me.sModeImage)
        Me.ModePanel.Controls.Add(Me.cModeImage)
        Me.ModePanel.Controls.Add(Me.ModeGridButton)
        Me.ModePanel.Location = New System.Drawing.Point(533, 278)
        Me.ModePanel.Name = "ModePanel"
        Me.ModePanel.Size = New System.Drawing.Size(113, 110)
        Me.ModePanel.TabIndex = 283
        Me.ModePanel.Text = "Mode"
        '
        'ModeOtherLabel
        '
        Me.ModeOtherLabel.BackColor = System.Drawing.Color.Transparent
        Me.ModeOtherLabel.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeOtherLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ModeOtherLabel.Location = New System.Drawing.Point(0, 84)
        Me.ModeOtherLabel.Name = "ModeOtherLabel"
        Me.ModeOtherLabel.Size = New System.Drawing.Size(28, 15)
        Me.ModeOtherLabel.TabIndex = 258
        Me.ModeOtherLabel.Text = "Other"
        Me.ModeOtherLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'modeOther
        '
        Me.modeOther.Location = New System.Drawing.Point(31, 82)
        Me.modeOther.Name = "modeOther"
        Me.modeOther.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.modeOther.Properties.Appearance.Options.UseFont = True
        Me.modeOther.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.modeOther.Properties.DropDownRows = 10
        Me.modeOther.Properties.Items.AddRange(New Object() {"Annual", "Semi Annual", "Quarterly", "Monthly", "9 Payments", "10 Payments", "11 Payments", "24 Payments", "26 Payments", "52 Payments"})
        Me.modeOther.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.modeOther.Size = New System.Drawing.Size(80, 18)
        Me.modeOther.TabIndex = 161
        '
        'sModeMonthly
        '
        Me.sModeMonthly.Location = New System.Drawing.Point(94, 66)
        Me.sModeMonthly.Name = "sModeMonthly"
        Me.sModeMonthly.Properties.AutoHeight = False
        Me.sModeMonthly.Properties.Caption = ""
        Me.sModeMonthly.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sModeMonthly.Properties.PictureChecked = CType(resources.GetObject("sModeMonthly.Properties.PictureChecked"), System.Drawing.Image)
        Me.sModeMonthly.Properties.PictureUnchecked = CType(resources.GetObject("sModeMonthly.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sModeMonthly.Properties.RadioGroupIndex = 2
        Me.sModeMonthly.Size = New System.Drawing.Size(17, 17)
        Me.sModeMonthly.TabIndex = 160
        Me.sModeMonthly.TabStop = False
        Me.sModeMonthly.ToolTip = "Monthly BSP/PRD"
        '
        'cModeMonthly
        '
        Me.cModeMonthly.Location = New System.Drawing.Point(79, 66)
        Me.cModeMonthly.Name = "cModeMonthly"
        Me.cModeMonthly.Properties.AutoHeight = False
        Me.cModeMonthly.Properties.Caption = ""
        Me.cModeMonthly.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cModeMonthly.Properties.PictureChecked = CType(resources.GetObject("cModeMonthly.Properties.PictureChecked"), System.Drawing.Image)
        Me.cModeMonthly.Properties.PictureUnchecked = CType(resources.GetObject("cModeMonthly.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cModeMonthly.Properties.RadioGroupIndex = 1
        Me.cModeMonthly.Size = New System.Drawing.Size(17, 17)
        Me.cModeMonthly.TabIndex = 156
        Me.cModeMonthly.TabStop = False
        Me.cModeMonthly.ToolTip = "Monthly BSP/PRD"
        '
        'ModeMonthlyLabel
        '
        Me.ModeMonthlyLabel.BackColor = System.Drawing.Color.Transparent
        Me.ModeMonthlyLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeMonthlyLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ModeMonthlyLabel.Location = New System.Drawing.Point(2, 66)
        Me.ModeMonthlyLabel.Name = "ModeMonthlyLabel"
        Me.ModeMonthlyLabel.Size = New System.Drawing.Size(77, 15)
        Me.ModeMonthlyLabel.TabIndex = 235
        Me.ModeMonthlyLabel.Text = "Monthly"
        Me.ModeMonthlyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sModeQuarterly
        '
        Me.sModeQuarterly.Location = New System.Drawing.Point(94, 51)
        Me.sModeQuarterly.Name = "sModeQuarterly"
        Me.sModeQuarterly.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sModeQuarterly.Properties.Appearance.Options.UseBackColor = True
        Me.sModeQuarterly.Properties.AutoHeight = False
        Me.sModeQuarterly.Properties.Caption = ""
        Me.sModeQuarterly.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sModeQuarterly.Properties.PictureChecked = CType(resources.GetObject("sModeQuarterly.Properties.PictureChecked"), System.Drawing.Image)
        Me.sModeQuarterly.Properties.PictureUnchecked = CType(resources.GetObject("sModeQuarterly.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sModeQuarterly.Properties.RadioGroupIndex = 2
        Me.sModeQuarterly.Size = New System.Drawing.Size(17, 17)
        Me.sModeQuarterly.TabIndex = 159
        Me.sModeQuarterly.TabStop = False
        '
        'cModeQuarterly
        '
        Me.cModeQuarterly.Location = New System.Drawing.Point(79, 51)
        Me.cModeQuarterly.Name = "cModeQuarterly"
        Me.cModeQuarterly.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cModeQuarterly.Properties.Appearance.Options.UseBackColor = True
        Me.cModeQuarterly.Properties.AutoHeight = False
        Me.cModeQuarterly.Properties.Caption = ""
        Me.cModeQuarterly.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cModeQuarterly.Properties.PictureChecked = CType(resources.GetObject("cModeQuarterly.Properties.PictureChecked"), System.Drawing.Image)
        Me.cModeQuarterly.Properties.PictureUnchecked = CType(resources.GetObject("cModeQuarterly.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cModeQuarterly.Properties.RadioGroupIndex = 1
        Me.cModeQuarterly.Size = New System.Drawing.Size(17, 17)
        Me.cModeQuarterly.TabIndex = 155
        Me.cModeQuarterly.TabStop = False
        '
        'ModeQuarterlyLabel
        '
        Me.ModeQuarterlyLabel.BackColor = System.Drawing.Color.Transparent
        Me.ModeQuarterlyLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ModeQuarterlyLabel.Location = New System.Drawing.Point(2, 51)
        Me.ModeQuarterlyLabel.Name = "ModeQuarterlyLabel"
        Me.ModeQuarterlyLabel.Size = New System.Drawing.Size(77, 15)
        Me.ModeQuarterlyLabel.TabIndex = 232
        Me.ModeQuarterlyLabel.Text = "Quarterly"
        Me.ModeQuarterlyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sModeSemiAnnual
        '
        Me.sModeSemiAnnual.Location = New System.Drawing.Point(94, 36)
        Me.sModeSemiAnnual.Name = "sModeSemiAnnual"
        Me.sModeSemiAnnual.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sModeSemiAnnual.Properties.Appearance.Options.UseBackColor = True
        Me.sModeSemiAnnual.Properties.AutoHeight = False
        Me.sModeSemiAnnual.Properties.Caption = ""
        Me.sModeSemiAnnual.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sModeSemiAnnual.Properties.PictureChecked = CType(resources.GetObject("sModeSemiAnnual.Properties.PictureChecked"), System.Drawing.Image)
        Me.sModeSemiAnnual.Properties.PictureUnchecked = CType(resources.GetObject("sModeSemiAnnual.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sModeSemiAnnual.Properties.RadioGroupIndex = 2
        Me.sModeSemiAnnual.Size = New System.Drawing.Size(17, 17)
        Me.sModeSemiAnnual.TabIndex = 158
        Me.sModeSemiAnnual.TabStop = False
        '
        'cModeSemiAnnual
        '
        Me.cModeSemiAnnual.Location = New System.Drawing.Point(79, 36)
        Me.cModeSemiAnnual.Name = "cModeSemiAnnual"
        Me.cModeSemiAnnual.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cModeSemiAnnual.Properties.Appearance.Options.UseBackColor = True
        Me.cModeSemiAnnual.Properties.AutoHeight = False
        Me.cModeSemiAnnual.Properties.Caption = ""
        Me.cModeSemiAnnual.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cModeSemiAnnual.Properties.PictureChecked = CType(resources.GetObject("cModeSemiAnnual.Properties.PictureChecked"), System.Drawing.Image)
        Me.cModeSemiAnnual.Properties.PictureUnchecked = CType(resources.GetObject("cModeSemiAnnual.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cModeSemiAnnual.Properties.RadioGroupIndex = 1
        Me.cModeSemiAnnual.Size = New System.Drawing.Size(17, 17)
        Me.cModeSemiAnnual.TabIndex = 154
        Me.cModeSemiAnnual.TabStop = False
        '
        'ModeSemiAnnualLabel
        '
        Me.ModeSemiAnnualLabel.BackColor = System.Drawing.Color.Transparent
        Me.ModeSemiAnnualLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ModeSemiAnnualLabel.Location = New System.Drawing.Point(2, 36)
        Me.ModeSemiAnnualLabel.Name = "ModeSemiAnnualLabel"
        Me.ModeSemiAnnualLabel.Size = New System.Drawing.Size(77, 15)
        Me.ModeSemiAnnualLabel.TabIndex = 229
        Me.ModeSemiAnnualLabel.Text = "Semi-Annual"
        Me.ModeSemiAnnualLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sModeAnnual
        '
        Me.sModeAnnual.EditValue = True
        Me.sModeAnnual.Location = New System.Drawing.Point(94, 21)
        Me.sModeAnnual.Name = "sModeAnnual"
        Me.sModeAnnual.Properties.AutoHeight = False
        Me.sModeAnnual.Properties.Caption = ""
        Me.sModeAnnual.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sModeAnnual.Properties.PictureChecked = CType(resources.GetObject("sModeAnnual.Properties.PictureChecked"), System.Drawing.Image)
        Me.sModeAnnual.Properties.PictureUnchecked = CType(resources.GetObject("sModeAnnual.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sModeAnnual.Properties.RadioGroupIndex = 2
        Me.sModeAnnual.Size = New System.Drawing.Size(17, 17)
        Me.sModeAnnual.TabIndex = 157
        '
        'cModeAnnual
        '
        Me.cModeAnnual.EditValue = True
        Me.cModeAnnual.Location = New System.Drawing.Point(79, 21)
        Me.cModeAnnual.Name = "cModeAnnual"
        Me.cModeAnnual.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cModeAnnual.Properties.Appearance.Options.UseBackColor = True
        Me.cModeAnnual.Properties.AutoHeight = False
        Me.cModeAnnual.Properties.Caption = ""
        Me.cModeAnnual.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cModeAnnual.Properties.PictureChecked = CType(resources.GetObject("cModeAnnual.Properties.PictureChecked"), System.Drawing.Image)
        Me.cModeAnnual.Properties.PictureUnchecked = CType(resources.GetObject("cModeAnnual.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cModeAnnual.Properties.RadioGroupIndex = 1
        Me.cModeAnnual.Size = New System.Drawing.Size(17, 17)
        Me.cModeAnnual.TabIndex = 153
        '
        'ModeAnnualLabel
        '
        Me.ModeAnnualLabel.BackColor = System.Drawing.Color.Transparent
        Me.ModeAnnualLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ModeAnnualLabel.Location = New System.Drawing.Point(2, 21)
        Me.ModeAnnualLabel.Name = "ModeAnnualLabel"
        Me.ModeAnnualLabel.Size = New System.Drawing.Size(77, 15)
        Me.ModeAnnualLabel.TabIndex = 122
        Me.ModeAnnualLabel.Text = "Annual"
        Me.ModeAnnualLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sModeImage
        '
        Me.sModeImage.EditValue = resources.GetObject("sModeImage.EditValue")
        Me.sModeImage.Location = New System.Drawing.Point(95, 1)
        Me.sModeImage.Name = "sModeImage"
        Me.sModeImage.Properties.AllowFocused = False
        Me.sModeImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sModeImage.Properties.Appearance.Options.UseBackColor = True
        Me.sModeImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sModeImage.Size = New System.Drawing.Size(16, 16)
        Me.sModeImage.TabIndex = 243
        '
        'cModeImage
        '
        Me.cModeImage.EditValue = resources.GetObject("cModeImage.EditValue")
        Me.cModeImage.Location = New System.Drawing.Point(80, 1)
        Me.cModeImage.Name = "cModeImage"
        Me.cModeImage.Properties.AllowFocused = False
        Me.cModeImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cModeImage.Properties.Appearance.Options.UseBackColor = True
        Me.cModeImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cModeImage.Size = New System.Drawing.Size(16, 16)
        Me.cModeImage.TabIndex = 242
        '
        'ModeGridButton
        '
        Me.ModeGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ModeGridButton.ImageIndex = 0
        Me.ModeGridButton.ImageList = Me.ImageList1
        Me.ModeGridButton.Location = New System.Drawing.Point(62, 2)
        Me.ModeGridButton.Name = "ModeGridButton"
        Me.ModeGridButton.Size = New System.Drawing.Size(14, 14)
        Me.ModeGridButton.TabIndex = 240
        Me.ModeGridButton.TabStop = False
        Me.ModeGridButton.Visible = False
        '
        'RopPanel
        '
        Me.RopPanel.Controls.Add(Me.sRopBeforeAge65)
        Me.RopPanel.Controls.Add(Me.cRopBeforeAge65)
        Me.RopPanel.Controls.Add(Me.RopBeforeAge65Label)
        Me.RopPanel.Controls.Add(Me.sRopLessClaims)
        Me.RopPanel.Controls.Add(Me.cRopLessClaims)
        Me.RopPanel.Controls.Add(Me.RopLessClaimsLabel)
        Me.RopPanel.Controls.Add(Me.sRopFull)
        Me.RopPanel.Controls.Add(Me.cRopFull)
        Me.RopPanel.Controls.Add(Me.RopFullLabel)
        Me.RopPanel.Controls.Add(Me.sRopNone)
        Me.RopPanel.Controls.Add(Me.cRopNone)
        Me.RopPanel.Controls.Add(Me.RopNoneLabel)
        Me.RopPanel.Controls.Add(Me.sRopImage)
        Me.RopPanel.Controls.Add(Me.cRopImage)
        Me.RopPanel.Controls.Add(Me.RopGridButton)
        Me.RopPanel.Location = New System.Drawing.Point(533, 97)
        Me.RopPanel.Name = "RopPanel"
        Me.RopPanel.Size = New System.Drawing.Size(113, 90)
        Me.RopPanel.TabIndex = 282
        Me.RopPanel.Text = "ROP"
        '
        'sRopBeforeAge65
        '
        Me.sRopBeforeAge65.Location = New System.Drawing.Point(94, 36)
        Me.sRopBeforeAge65.Name = "sRopBeforeAge65"
        Me.sRopBeforeAge65.Properties.AutoHeight = False
        Me.sRopBeforeAge65.Properties.Caption = ""
        Me.sRopBeforeAge65.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sRopBeforeAge65.Properties.PictureChecked = CType(resources.GetObject("sRopBeforeAge65.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRopBeforeAge65.Properties.PictureUnchecked = CType(resources.GetObject("sRopBeforeAge65.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRopBeforeAge65.Properties.RadioGroupIndex = 2
        Me.sRopBeforeAge65.Size = New System.Drawing.Size(17, 17)
        Me.sRopBeforeAge65.TabIndex = 128
        Me.sRopBeforeAge65.TabStop = False
        '
        'cRopBeforeAge65
        '
        Me.cRopBeforeAge65.Location = New System.Drawing.Point(79, 36)
        Me.cRopBeforeAge65.Name = "cRopBeforeAge65"
        Me.cRopBeforeAge65.Properties.AutoHeight = False
        Me.cRopBeforeAge65.Properties.Caption = ""
        Me.cRopBeforeAge65.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cRopBeforeAge65.Properties.PictureChecked = CType(resources.GetObject("cRopBeforeAge65.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRopBeforeAge65.Properties.PictureUnchecked = CType(resources.GetObject("cRopBeforeAge65.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRopBeforeAge65.Properties.RadioGroupIndex = 1
        Me.cRopBeforeAge65.Size = New System.Drawing.Size(17, 17)
        Me.cRopBeforeAge65.TabIndex = 124
        Me.cRopBeforeAge65.TabStop = False
        '
        'RopBeforeAge65Label
        '
        Me.RopBeforeAge65Label.BackColor = System.Drawing.Color.Transparent
        Me.RopBeforeAge65Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RopBeforeAge65Label.Location = New System.Drawing.Point(2, 36)
        Me.RopBeforeAge65Label.Name = "RopBeforeAge65Label"
        Me.RopBeforeAge65Label.Size = New System.Drawing.Size(77, 15)
        Me.RopBeforeAge65Label.TabIndex = 235
        Me.RopBeforeAge65Label.Text = "Before Age 65"
        Me.RopBeforeAge65Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRopLessClaims
        '
        Me.sRopLessClaims.Location = New System.Drawing.Point(94, 66)
        Me.sRopLessClaims.Name = "sRopLessClaims"
        Me.sRopLessClaims.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sRopLessClaims.Properties.Appearance.Options.UseBackColor = True
        Me.sRopLessClaims.Properties.AutoHeight = False
        Me.sRopLessClaims.Properties.Caption = ""
        Me.sRopLessClaims.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sRopLessClaims.Properties.PictureChecked = CType(resources.GetObject("sRopLessClaims.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRopLessClaims.Properties.PictureUnchecked = CType(resources.GetObject("sRopLessClaims.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRopLessClaims.Properties.RadioGroupIndex = 2
        Me.sRopLessClaims.Size = New System.Drawing.Size(17, 17)
        Me.sRopLessClaims.TabIndex = 130
        Me.sRopLessClaims.TabStop = False
        '
        'cRopLessClaims
        '
        Me.cRopLessClaims.Location = New System.Drawing.Point(79, 66)
        Me.cRopLessClaims.Name = "cRopLessClaims"
        Me.cRopLessClaims.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRopLessClaims.Properties.Appearance.Options.UseBackColor = True
        Me.cRopLessClaims.Properties.AutoHeight = False
        Me.cRopLessClaims.Properties.Caption = ""
        Me.cRopLessClaims.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cRopLessClaims.Properties.PictureChecked = CType(resources.GetObject("cRopLessClaims.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRopLessClaims.Properties.PictureUnchecked = CType(resources.GetObject("cRopLessClaims.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRopLessClaims.Properties.RadioGroupIndex = 1
        Me.cRopLessClaims.Size = New System.Drawing.Size(17, 17)
        Me.cRopLessClaims.TabIndex = 126
        Me.cRopLessClaims.TabStop = False
        '
        'RopLessClaimsLabel
        '
        Me.RopLessClaimsLabel.BackColor = System.Drawing.Color.Transparent
        Me.RopLessClaimsLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RopLessClaimsLabel.Location = New System.Drawing.Point(2, 66)
        Me.RopLessClaimsLabel.Name = "RopLessClaimsLabel"
        Me.RopLessClaimsLabel.Size = New System.Drawing.Size(77, 15)
        Me.RopLessClaimsLabel.TabIndex = 232
        Me.RopLessClaimsLabel.Text = "Less Claims"
        Me.RopLessClaimsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRopFull
        '
        Me.sRopFull.Location = New System.Drawing.Point(94, 51)
        Me.sRopFull.Name = "sRopFull"
        Me.sRopFull.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sRopFull.Properties.Appearance.Options.UseBackColor = True
        Me.sRopFull.Properties.AutoHeight = False
        Me.sRopFull.Properties.Caption = ""
        Me.sRopFull.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sRopFull.Properties.PictureChecked = CType(resources.GetObject("sRopFull.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRopFull.Properties.PictureUnchecked = CType(resources.GetObject("sRopFull.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRopFull.Properties.RadioGroupIndex = 2
        Me.sRopFull.Size = New System.Drawing.Size(17, 17)
        Me.sRopFull.TabIndex = 129
        Me.sRopFull.TabStop = False
        '
        'cRopFull
        '
        Me.cRopFull.Location = New System.Drawing.Point(79, 51)
        Me.cRopFull.Name = "cRopFull"
        Me.cRopFull.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRopFull.Properties.Appearance.Options.UseBackColor = True
        Me.cRopFull.Properties.AutoHeight = False
        Me.cRopFull.Properties.Caption = ""
        Me.cRopFull.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cRopFull.Properties.PictureChecked = CType(resources.GetObject("cRopFull.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRopFull.Properties.PictureUnchecked = CType(resources.GetObject("cRopFull.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRopFull.Properties.RadioGroupIndex = 1
        Me.cRopFull.Size = New System.Drawing.Size(17, 17)
        Me.cRopFull.TabIndex = 125
        Me.cRopFull.TabStop = False
        '
        'RopFullLabel
        '
        Me.RopFullLabel.BackColor = System.Drawing.Color.Transparent
        Me.RopFullLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RopFullLabel.Location = New System.Drawing.Point(2, 51)
        Me.RopFullLabel.Name = "RopFullLabel"
        Me.RopFullLabel.Size = New System.Drawing.Size(77, 15)
        Me.RopFullLabel.TabIndex = 229
        Me.RopFullLabel.Text = "Full"
        Me.RopFullLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRopNone
        '
        Me.sRopNone.EditValue = True
        Me.sRopNone.Location = New System.Drawing.Point(94, 21)
        Me.sRopNone.Name = "sRopNone"
        Me.sRopNone.Properties.AutoHeight = False
        Me.sRopNone.Properties.Caption = ""
        Me.sRopNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sRopNone.Properties.PictureChecked = CType(resources.GetObject("sRopNone.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRopNone.Properties.PictureUnchecked = CType(resources.GetObject("sRopNone.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRopNone.Properties.RadioGroupIndex = 2
        Me.sRopNone.Size = New System.Drawing.Size(17, 17)
        Me.sRopNone.TabIndex = 127
        '
        'cRopNone
        '
        Me.cRopNone.EditValue = True
        Me.cRopNone.Location = New System.Drawing.Point(79, 21)
        Me.cRopNone.Name = "cRopNone"
        Me.cRopNone.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRopNone.Properties.Appearance.Options.UseBackColor = True
        Me.cRopNone.Properties.AutoHeight = False
        Me.cRopNone.Properties.Caption = ""
        Me.cRopNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cRopNone.Properties.PictureChecked = CType(resources.GetObject("cRopNone.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRopNone.Properties.PictureUnchecked = CType(resources.GetObject("cRopNone.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRopNone.Properties.RadioGroupIndex = 1
        Me.cRopNone.Size = New System.Drawing.Size(17, 17)
        Me.cRopNone.TabIndex = 123
        '
        'RopNoneLabel
        '
        Me.RopNoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.RopNoneLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RopNoneLabel.Location = New System.Drawing.Point(2, 21)
        Me.RopNoneLabel.Name = "RopNoneLabel"
        Me.RopNoneLabel.Size = New System.Drawing.Size(77, 15)
        Me.RopNoneLabel.TabIndex = 122
        Me.RopNoneLabel.Text = "None"
        Me.RopNoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRopImage
        '
        Me.sRopImage.EditValue = resources.GetObject("sRopImage.EditValue")
        Me.sRopImage.Location = New System.Drawing.Point(95, 1)
        Me.sRopImage.Name = "sRopImage"
        Me.sRopImage.Properties.AllowFocused = False
        Me.sRopImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sRopImage.Properties.Appearance.Options.UseBackColor = True
        Me.sRopImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sRopImage.Size = New System.Drawing.Size(16, 16)
        Me.sRopImage.TabIndex = 109
        '
        'cRopImage
        '
        Me.cRopImage.EditValue = resources.GetObject("cRopImage.EditValue")
        Me.cRopImage.Location = New System.Drawing.Point(80, 1)
        Me.cRopImage.Name = "cRopImage"
        Me.cRopImage.Properties.AllowFocused = False
        Me.cRopImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRopImage.Properties.Appearance.Options.UseBackColor = True
    End Sub

#End Region
    
End Class
