Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        '
        'sMonthlyHhc
        '
        Me.sMonthlyHhc.Size = New System.Drawing.Size(17, 17)
        Me.sMonthlyHhc.TabIndex = 65
        Me.sMonthlyHhc.TabStop = False
        '
        'cMonthlyHhc
        '
        Me.cMonthlyHhc.Location = New System.Drawing.Point(165, 36)
        Me.cMonthlyHhc.Name = "cMonthlyHhc"
        Me.cMonthlyHhc.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cMonthlyHhc.Properties.Appearance.Options.UseBackColor = True
        Me.cMonthlyHhc.Properties.AutoHeight = False
        Me.cMonthlyHhc.Properties.Caption = ""
        Me.cMonthlyHhc.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cMonthlyHhc.Properties.PictureChecked = CType(resources.GetObject("cMonthlyHhc.Properties.PictureChecked"), System.Drawing.Image)
        Me.cMonthlyHhc.Properties.PictureUnchecked = CType(resources.GetObject("cMonthlyHhc.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cMonthlyHhc.Size = New System.Drawing.Size(17, 17)
        Me.cMonthlyHhc.TabIndex = 61
        Me.cMonthlyHhc.TabStop = False
        '
        'sPsb
        '
        Me.sPsb.Location = New System.Drawing.Point(180, 78)
        Me.sPsb.Name = "sPsb"
        Me.sPsb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPsb.Properties.Appearance.Options.UseBackColor = True
        Me.sPsb.Properties.AutoHeight = False
        Me.sPsb.Properties.Caption = ""
        Me.sPsb.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sPsb.Properties.PictureChecked = CType(resources.GetObject("sPsb.Properties.PictureChecked"), System.Drawing.Image)
        Me.sPsb.Properties.PictureUnchecked = CType(resources.GetObject("sPsb.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sPsb.Size = New System.Drawing.Size(17, 15)
        Me.sPsb.TabIndex = 63
        Me.sPsb.TabStop = False
        '
        'cPsb
        '
        Me.cPsb.Location = New System.Drawing.Point(165, 78)
        Me.cPsb.Name = "cPsb"
        Me.cPsb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPsb.Properties.Appearance.Options.UseBackColor = True
        Me.cPsb.Properties.AutoHeight = False
        Me.cPsb.Properties.Caption = ""
        Me.cPsb.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cPsb.Properties.PictureChecked = CType(resources.GetObject("cPsb.Properties.PictureChecked"), System.Drawing.Image)
        Me.cPsb.Properties.PictureUnchecked = CType(resources.GetObject("cPsb.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cPsb.Size = New System.Drawing.Size(17, 15)
        Me.cPsb.TabIndex = 59
        Me.cPsb.TabStop = False
        '
        'PsbLabel
        '
        Me.PsbLabel.BackColor = System.Drawing.Color.Transparent
        Me.PsbLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.PsbLabel.Location = New System.Drawing.Point(18, 78)
        Me.PsbLabel.Name = "PsbLabel"
        Me.PsbLabel.Size = New System.Drawing.Size(147, 15)
        Me.PsbLabel.TabIndex = 243
        Me.PsbLabel.Text = "Professional HHC"
        Me.PsbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PsbGridButton
        '
        Me.PsbGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.PsbGridButton.ImageIndex = 0
        Me.PsbGridButton.ImageList = Me.ImageList1
        Me.PsbGridButton.Location = New System.Drawing.Point(2, 78)
        Me.PsbGridButton.Name = "PsbGridButton"
        Me.PsbGridButton.Size = New System.Drawing.Size(14, 14)
        Me.PsbGridButton.TabIndex = 246
        Me.PsbGridButton.TabStop = False
        Me.PsbGridButton.Visible = False
        '
        'MonthlyHhcGridButton
        '
        Me.MonthlyHhcGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.MonthlyHhcGridButton.ImageIndex = 0
        Me.MonthlyHhcGridButton.ImageList = Me.ImageList1
        Me.MonthlyHhcGridButton.Location = New System.Drawing.Point(2, 36)
        Me.MonthlyHhcGridButton.Name = "MonthlyHhcGridButton"
        Me.MonthlyHhcGridButton.Size = New System.Drawing.Size(14, 14)
        Me.MonthlyHhcGridButton.TabIndex = 241
        Me.MonthlyHhcGridButton.TabStop = False
        Me.MonthlyHhcGridButton.Visible = False
        '
        'MonthlyHhcLabel
        '
        Me.MonthlyHhcLabel.BackColor = System.Drawing.Color.Transparent
        Me.MonthlyHhcLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MonthlyHhcLabel.Location = New System.Drawing.Point(18, 36)
        Me.MonthlyHhcLabel.Name = "MonthlyHhcLabel"
        Me.MonthlyHhcLabel.Size = New System.Drawing.Size(147, 15)
        Me.MonthlyHhcLabel.TabIndex = 229
        Me.MonthlyHhcLabel.Text = "Monthly Benefit"
        Me.MonthlyHhcLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZeroDayLabel
        '
        Me.ZeroDayLabel.BackColor = System.Drawing.Color.Transparent
        Me.ZeroDayLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ZeroDayLabel.Location = New System.Drawing.Point(18, 21)
        Me.ZeroDayLabel.Name = "ZeroDayLabel"
        Me.ZeroDayLabel.Size = New System.Drawing.Size(147, 15)
        Me.ZeroDayLabel.TabIndex = 122
        Me.ZeroDayLabel.Text = "Waiver of Elimination"
        Me.ZeroDayLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sHhcImage
        '
        Me.sHhcImage.EditValue = resources.GetObject("sHhcImage.EditValue")
        Me.sHhcImage.Location = New System.Drawing.Point(181, 1)
        Me.sHhcImage.Name = "sHhcImage"
        Me.sHhcImage.Properties.AllowFocused = False
        Me.sHhcImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sHhcImage.Properties.Appearance.Options.UseBackColor = True
        Me.sHhcImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sHhcImage.Size = New System.Drawing.Size(16, 16)
        Me.sHhcImage.TabIndex = 109
        '
        'cHhcImage
        '
        Me.cHhcImage.EditValue = resources.GetObject("cHhcImage.EditValue")
        Me.cHhcImage.Location = New System.Drawing.Point(166, 1)
        Me.cHhcImage.Name = "cHhcImage"
        Me.cHhcImage.Properties.AllowFocused = False
        Me.cHhcImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cHhcImage.Properties.Appearance.Options.UseBackColor = True
        Me.cHhcImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cHhcImage.Size = New System.Drawing.Size(16, 16)
        Me.cHhcImage.TabIndex = 0
        '
        'ZeroDayGridButton
        '
        Me.ZeroDayGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.ZeroDayGridButton.ImageIndex = 0
        Me.ZeroDayGridButton.ImageList = Me.ImageList1
        Me.ZeroDayGridButton.Location = New System.Drawing.Point(2, 21)
        Me.ZeroDayGridButton.Name = "ZeroDayGridButton"
        Me.ZeroDayGridButton.Size = New System.Drawing.Size(14, 14)
        Me.ZeroDayGridButton.TabIndex = 240
        Me.ZeroDayGridButton.TabStop = False
        Me.ZeroDayGridButton.Visible = False
        '
        'sZeroDay
        '
        Me.sZeroDay.Location = New System.Drawing.Point(180, 21)
        Me.sZeroDay.Name = "sZeroDay"
        Me.sZeroDay.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sZeroDay.Properties.Appearance.Options.UseBackColor = True
        Me.sZeroDay.Properties.AutoHeight = False
        Me.sZeroDay.Properties.Caption = ""
        Me.sZeroDay.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sZeroDay.Properties.PictureChecked = CType(resources.GetObject("sZeroDay.Properties.PictureChecked"), System.Drawing.Image)
        Me.sZeroDay.Properties.PictureUnchecked = CType(resources.GetObject("sZeroDay.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sZeroDay.Size = New System.Drawing.Size(17, 17)
        Me.sZeroDay.TabIndex = 64
        Me.sZeroDay.TabStop = False
        '
        'sZeroDayAlways
        '
        Me.sZeroDayAlways.EditValue = True
        Me.sZeroDayAlways.Enabled = False
        Me.sZeroDayAlways.Location = New System.Drawing.Point(180, 36)
        Me.sZeroDayAlways.Name = "sZeroDayAlways"
        Me.sZeroDayAlways.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sZeroDayAlways.Properties.Appearance.Options.UseBackColor = True
        Me.sZeroDayAlways.Properties.AutoHeight = False
        Me.sZeroDayAlways.Properties.Caption = ""
        Me.sZeroDayAlways.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sZeroDayAlways.Properties.PictureChecked = CType(resources.GetObject("sZeroDayAlways.Properties.PictureChecked"), System.Drawing.Image)
        Me.sZeroDayAlways.Properties.PictureUnchecked = CType(resources.GetObject("sZeroDayAlways.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sZeroDayAlways.Size = New System.Drawing.Size(17, 15)
        Me.sZeroDayAlways.TabIndex = 248
        Me.sZeroDayAlways.TabStop = False
        Me.sZeroDayAlways.Visible = False
        '
        'cZeroDay
        '
        Me.cZeroDay.Location = New System.Drawing.Point(165, 21)
        Me.cZeroDay.Name = "cZeroDay"
        Me.cZeroDay.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cZeroDay.Properties.Appearance.Options.UseBackColor = True
        Me.cZeroDay.Properties.AutoHeight = False
        Me.cZeroDay.Properties.Caption = ""
        Me.cZeroDay.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cZeroDay.Properties.PictureChecked = CType(resources.GetObject("cZeroDay.Properties.PictureChecked"), System.Drawing.Image)
        Me.cZeroDay.Properties.PictureUnchecked = CType(resources.GetObject("cZeroDay.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cZeroDay.Size = New System.Drawing.Size(17, 17)
        Me.cZeroDay.TabIndex = 60
        Me.cZeroDay.TabStop = False
        '
        'cZeroDayAlways
        '
        Me.cZeroDayAlways.EditValue = True
        Me.cZeroDayAlways.Enabled = False
        Me.cZeroDayAlways.Location = New System.Drawing.Point(165, 36)
        Me.cZeroDayAlways.Name = "cZeroDayAlways"
        Me.cZeroDayAlways.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cZeroDayAlways.Properties.Appearance.Options.UseBackColor = True
        Me.cZeroDayAlways.Properties.AutoHeight = False
        Me.cZeroDayAlways.Properties.Caption = ""
        Me.cZeroDayAlways.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cZeroDayAlways.Properties.PictureChecked = CType(resources.GetObject("cZeroDayAlways.Properties.PictureChecked"), System.Drawing.Image)
        Me.cZeroDayAlways.Properties.PictureUnchecked = CType(resources.GetObject("cZeroDayAlways.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cZeroDayAlways.Size = New System.Drawing.Size(17, 15)
        Me.cZeroDayAlways.TabIndex = 247
        Me.cZeroDayAlways.TabStop = False
        Me.cZeroDayAlways.Visible = False
        '
        'CashGridButton
        '
        Me.CashGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.CashGridButton.ImageIndex = 0
        Me.CashGridButton.ImageList = Me.ImageList1
        Me.CashGridButton.Location = New System.Drawing.Point(2, 51)
        Me.CashGridButton.Name = "CashGridButton"
        Me.CashGridButton.Size = New System.Drawing.Size(14, 14)
        Me.CashGridButton.TabIndex = 242
        Me.CashGridButton.TabStop = False
        Me.CashGridButton.Visible = False
        '
        'CashLabel
        '
        Me.CashLabel.BackColor = System.Drawing.Color.Transparent
        Me.CashLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CashLabel.Location = New System.Drawing.Point(18, 51)
        Me.CashLabel.Name = "CashLabel"
        Me.CashLabel.Size = New System.Drawing.Size(68, 15)
        Me.CashLabel.TabIndex = 232
        Me.CashLabel.Text = "Cash Benefit"
        Me.CashLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCFBI
        '
        Me.sCFBI.Location = New System.Drawing.Point(180, 96)
        Me.sCFBI.Name = "sCFBI"
        Me.sCFBI.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sCFBI.Properties.Appearance.Options.UseBackColor = True
        Me.sCFBI.Properties.AutoHeight = False
        Me.sCFBI.Properties.Caption = ""
        Me.sCFBI.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sCFBI.Properties.PictureChecked = CType(resources.GetObject("sCFBI.Properties.PictureChecked"), System.Drawing.Image)
        Me.sCFBI.Properties.PictureUnchecked = CType(resources.GetObject("sCFBI.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sCFBI.Size = New System.Drawing.Size(17, 15)
        Me.sCFBI.TabIndex = 63
        Me.sCFBI.TabStop = False
        '
        'cCFBI
        '
        Me.cCFBI.Location = New System.Drawing.Point(165, 96)
        Me.cCFBI.Name = "cCFBI"
        Me.cCFBI.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cCFBI.Properties.Appearance.Options.UseBackColor = True
        Me.cCFBI.Properties.AutoHeight = False
        Me.cCFBI.Properties.Caption = ""
        Me.cCFBI.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cCFBI.Properties.PictureChecked = CType(resources.GetObject("cCFBI.Properties.PictureChecked"), System.Drawing.Image)
        Me.cCFBI.Properties.PictureUnchecked = CType(resources.GetObject("cCFBI.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cCFBI.Size = New System.Drawing.Size(17, 15)
        Me.cCFBI.TabIndex = 59
        Me.cCFBI.TabStop = False
        '
        'CFBILabel
        '
        Me.CFBILabel.BackColor = System.Drawing.Color.Transparent
        Me.CFBILabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CFBILabel.Location = New System.Drawing.Point(18, 96)
        Me.CFBILabel.Name = "CFBILabel"
        Me.CFBILabel.Size = New System.Drawing.Size(147, 15)
        Me.CFBILabel.TabIndex = 243
        Me.CFBILabel.Text = "Home Care Benefit Increase"
        Me.CFBILabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CFBIGridButton
        '
        Me.CFBIGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.CFBIGridButton.ImageIndex = 0
        Me.CFBIGridButton.ImageList = Me.ImageList1
        Me.CFBIGridButton.Location = New System.Drawing.Point(2, 96)
        Me.CFBIGridButton.Name = "CFBIGridButton"
        Me.CFBIGridButton.Size = New System.Drawing.Size(14, 14)
        Me.CFBIGridButton.TabIndex = 246
        Me.CFBIGridButton.TabStop = False
        Me.CFBIGridButton.Visible = False
        '
        'sCashAlways
        '
        Me.sCashAlways.EditValue = True
        Me.sCashAlways.Enabled = False
        Me.sCashAlways.Location = New System.Drawing.Point(180, 51)
        Me.sCashAlways.Name = "sCashAlways"
        Me.sCashAlways.Properties.AutoHeight = False
        Me.sCashAlways.Properties.Caption = ""
        Me.sCashAlways.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sCashAlways.Properties.PictureChecked = CType(resources.GetObject("sCashAlways.Properties.PictureChecked"), System.Drawing.Image)
        Me.sCashAlways.Properties.PictureUnchecked = CType(resources.GetObject("sCashAlways.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sCashAlways.Size = New System.Drawing.Size(17, 17)
        Me.sCashAlways.TabIndex = 250
        Me.sCashAlways.TabStop = False
        '
        'cCashAlways
        '
        Me.cCashAlways.EditValue = True
        Me.cCashAlways.Enabled = False
        Me.cCashAlways.Location = New System.Drawing.Point(165, 51)
        Me.cCashAlways.Name = "cCashAlways"
        Me.cCashAlways.Properties.AutoHeight = False
        Me.cCashAlways.Properties.Caption = ""
        Me.cCashAlways.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cCashAlways.Properties.PictureChecked = CType(resources.GetObject("cCashAlways.Properties.PictureChecked"), System.Drawing.Image)
        Me.cCashAlways.Properties.PictureUnchecked = CType(resources.GetObject("cCashAlways.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cCashAlways.Size = New System.Drawing.Size(17, 17)
        Me.cCashAlways.TabIndex = 249
        Me.cCashAlways.TabStop = False
        '
        'sCash
        '
        Me.sCash.Location = New System.Drawing.Point(180, 51)
        Me.sCash.Name = "sCash"
        Me.sCash.Properties.AutoHeight = False
        Me.sCash.Properties.Caption = ""
        Me.sCash.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sCash.Properties.PictureChecked = CType(resources.GetObject("sCash.Properties.PictureChecked"), System.Drawing.Image)
        Me.sCash.Properties.PictureUnchecked = CType(resources.GetObject("sCash.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sCash.Size = New System.Drawing.Size(17, 17)
        Me.sCash.TabIndex = 66
        Me.sCash.TabStop = False
        '
        'cCash
        '
        Me.cCash.Location = New System.Drawing.Point(165, 51)
        Me.cCash.Name = "cCash"
        Me.cCash.Properties.AutoHeight = False
        Me.cCash.Properties.Caption = ""
        Me.cCash.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cCash.Properties.PictureChecked = CType(resources.GetObject("cCash.Properties.PictureChecked"), System.Drawing.Image)
        Me.cCash.Properties.PictureUnchecked = CType(resources.GetObject("cCash.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cCash.Size = New System.Drawing.Size(17, 17)
        Me.cCash.TabIndex = 62
        Me.cCash.TabStop = False
        '
        'ElimPanel
        '
        Me.ElimPanel.Controls.Add(Me.sElimDays365)
        Me.ElimPanel.Controls.Add(Me.cElimDays365)
        Me.ElimPanel.Controls.Add(Me.ElimDays365Label)
        Me.ElimPanel.Controls.Add(Me.sElimDays180)
        Me.ElimPanel.Controls.Add(Me.cElimDays180)
        Me.ElimPanel.Controls.Add(Me.ElimDays180Label)
        Me.ElimPanel.Controls.Add(Me.sElimDays100)
        Me.ElimPanel.Controls.Add(Me.cElimDays100)
        Me.ElimPanel.Controls.Add(Me.ElimDays100Label)
        Me.ElimPanel.Controls.Add(Me.sElimDays90)
        Me.ElimPanel.Controls.Add(Me.cElimDays90)
        Me.ElimPanel.Controls.Add(Me.ElimDays90Label)
        Me.ElimPanel.Controls.Add(Me.sElimDays60)
        Me.ElimPanel.Controls.Add(Me.cElimDays60)
        Me.ElimPanel.Controls.Add(Me.ElimDays60Label)
        Me.ElimPanel.Controls.Add(Me.sElimDays30)
        Me.ElimPanel.Controls.Add(Me.cElimDays30)
        Me.ElimPanel.Controls.Add(Me.ElimDays30Label)
        Me.ElimPanel.Controls.Add(Me.sElimDays20)
        Me.ElimPanel.Controls.Add(Me.cElimDays20)
        Me.ElimPanel.Controls.Add(Me.ElimDays20Label)
        Me.ElimPanel.Controls.Add(Me.sElimDays15)
        Me.ElimPanel.Controls.Add(Me.cElimDays15)
        Me.ElimPanel.Controls.Add(Me.ElimDays15Label)
        Me.ElimPanel.Controls.Add(Me.sElimDays0)
        Me.ElimPanel.Controls.Add(Me.cElimDays0)
        Me.ElimPanel.Controls.Add(Me.ElimDays0Label)
        Me.ElimPanel.Controls.Add(Me.sElimImage)
        Me.ElimPanel.Controls.Add(Me.cElimImage)
        Me.ElimPanel.Controls.Add(Me.ElimGridButton)
        Me.ElimPanel.Location = New System.Drawing.Point(311, 97)
        Me.ElimPanel.Name = "ElimPanel"
        Me.ElimPanel.Size = New System.Drawing.Size(99, 168)
        Me.ElimPanel.TabIndex = 277
        Me.ElimPanel.Text = "Elim"
        '
        'sElimDays365
        '
        Me.sElimDays365.Location = New System.Drawing.Point(81, 141)
        Me.sElimDays365.Name = "sElimDays365"
        Me.sElimDays365.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sElimDays365.Properties.Appearance.Options.UseBackColor = True
        Me.sElimDays365.Properties.AutoHeight = False
        Me.sElimDays365.Properties.Caption = ""
        Me.sElimDays365.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sElimDays365.Properties.PictureChecked = CType(resources.GetObject("sElimDays365.Properties.PictureChecked"), System.Drawing.Image)
        Me.sElimDays365.Properties.PictureUnchecked = CType(resources.GetObject("sElimDays365.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sElimDays365.Properties.RadioGroupIndex = 2
        Me.sElimDays365.Size = New System.Drawing.Size(17, 17)
        Me.sElimDays365.TabIndex = 98
        Me.sElimDays365.TabStop = False
        '
        'cElimDays365
        '
        Me.cElimDays365.Location = New System.Drawing.Point(66, 141)
        Me.cElimDays365.Name = "cElimDays365"
        Me.cElimDays365.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cElimDays365.Properties.Appearance.Options.UseBackColor = True
        Me.cElimDays365.Properties.AutoHeight = False
        Me.cElimDays365.Properties.Caption = ""
        Me.cElimDays365.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cElimDays365.Properties.PictureChecked = CType(resources.GetObject("cElimDays365.Properties.PictureChecked"), System.Drawing.Image)
        Me.cElimDays365.Properties.PictureUnchecked = CType(resources.GetObject("cElimDays365.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cElimDays365.Properties.RadioGroupIndex = 1
        Me.cElimDays365.Size = New System.Drawing.Size(17, 17)
        Me.cElimDays365.TabIndex = 89
        Me.cElimDays365.TabStop = False
        '
        'ElimDays365Label
        '
        Me.ElimDays365Label.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays365Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ElimDays365Label.Location = New System.Drawing.Point(2, 141)
        Me.ElimDays365Label.Name = "ElimDays365Label"
        Me.ElimDays365Label.Size = New System.Drawing.Size(64, 15)
        Me.ElimDays365Label.TabIndex = 253
        Me.ElimDays365Label.Text = "365 Days"
        Me.ElimDays365Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sElimDays180
        '
        Me.sElimDays180.Location = New System.Drawing.Point(81, 126)
        Me.sElimDays180.Name = "sElimDays180"
        Me.sElimDays180.Properties.AutoHeight = False
        Me.sElimDays180.Properties.Caption = ""
        Me.sElimDays180.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sElimDays180.Properties.PictureChecked = CType(resources.GetObject("sElimDays180.Properties.PictureChecked"), System.Drawing.Image)
        Me.sElimDays180.Properties.PictureUnchecked = CType(resources.GetObject("sElimDays180.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sElimDays180.Properties.RadioGroupIndex = 2
        Me.sElimDays180.Size = New System.Drawing.Size(17, 17)
        Me.sElimDays180.TabIndex = 97
        Me.sElimDays180.TabStop = False
        '
        'cElimDays180
        '
        Me.cElimDays180.Location = New System.Drawing.Point(66, 126)
        Me.cElimDays180.Name = "cElimDays180"
        Me.cElimDays180.Properties.AutoHeight = False
        Me.cElimDays180.Properties.Caption = ""
        Me.cElimDays180.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cElimDays180.Properties.PictureChecked = CType(resources.GetObject("cElimDays180.Properties.PictureChecked"), System.Drawing.Image)
        Me.cElimDays180.Properties.PictureUnchecked = CType(resources.GetObject("cElimDays180.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cElimDays180.Properties.RadioGroupIndex = 1
        Me.cElimDays180.Size = New System.Drawing.Size(17, 17)
        Me.cElimDays180.TabIndex = 88
        Me.cElimDays180.TabStop = False
        '
        'ElimDays180Label
        '
        Me.ElimDays180Label.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays180Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ElimDays180Label.Location = New System.Drawing.Point(2, 126)
        Me.ElimDays180Label.Name = "ElimDays180Label"
        Me.ElimDays180Label.Size = New System.Drawing.Size(64, 15)
        Me.ElimDays180Label.TabIndex = 250
        Me.ElimDays180Label.Text = "180 Days"
        Me.ElimDays180Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sElimDays100
        '
        Me.sElimDays100.Location = New System.Drawing.Point(81, 111)
        Me.sElimDays100.Name = "sElimDays100"
        Me.sElimDays100.Properties.AutoHeight = False
        Me.sElimDays100.Properties.Caption = ""
        Me.sElimDays100.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sElimDays100.Properties.PictureChecked = CType(resources.GetObject("sElimDays100.Properties.PictureChecked"), System.Drawing.Image)
        Me.sElimDays100.Properties.PictureUnchecked = CType(resources.GetObject("sElimDays100.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sElimDays100.Properties.RadioGroupIndex = 2
        Me.sElimDays100.Size = New System.Drawing.Size(17, 17)
        Me.sElimDays100.TabIndex = 96
        Me.sElimDays100.TabStop = False
        '
        'cElimDays100
        '
        Me.cElimDays100.Location = New System.Drawing.Point(66, 111)
        Me.cElimDays100.Name = "cElimDays100"
        Me.cElimDays100.Properties.AutoHeight = False
        Me.cElimDays100.Properties.Caption = ""
        Me.cElimDays100.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cElimDays100.Properties.PictureChecked = CType(resources.GetObject("cElimDays100.Properties.PictureChecked"), System.Drawing.Image)
        Me.cElimDays100.Properties.PictureUnchecked = CType(resources.GetObject("cElimDays100.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cElimDays100.Properties.RadioGroupIndex = 1
        Me.cElimDays100.Size = New System.Drawing.Size(17, 17)
        Me.cElimDays100.TabIndex = 87
        Me.cElimDays100.TabStop = False
        '
        'ElimDays100Label
        '
        Me.ElimDays100Label.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays100Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ElimDays100Label.Location = New System.Drawing.Point(2, 111)
        Me.ElimDays100Label.Name = "ElimDays100Label"
        Me.ElimDays100Label.Size = New System.Drawing.Size(64, 15)
        Me.ElimDays100Label.TabIndex = 247
        Me.ElimDays100Label.Text = "100 Days"
        Me.ElimDays100Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sElimDays90
        '
        Me.sElimDays90.Location = New System.Drawing.Point(81, 96)
        Me.sElimDays90.Name = "sElimDays90"
        Me.sElimDays90.Properties.AutoHeight = False
        Me.sElimDays90.Properties.Caption = ""
        Me.sElimDays90.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sElimDays90.Properties.PictureChecked = CType(resources.GetObject("sElimDays90.Properties.PictureChecked"), System.Drawing.Image)
        Me.sElimDays90.Properties.PictureUnchecked = CType(resources.GetObject("sElimDays90.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sElimDays90.Properties.RadioGroupIndex = 2
        Me.sElimDays90.Size = New System.Drawing.Size(17, 17)
        Me.sElimDays90.TabIndex = 95
        Me.sElimDays90.TabStop = False
        '
        'cElimDays90
        '
        Me.cElimDays90.Location = New System.Drawing.Point(66, 96)
        Me.cElimDays90.Name = "cElimDays90"
        Me.cElimDays90.Properties.AutoHeight = False
        Me.cElimDays90.Properties.Caption = ""
        Me.cElimDays90.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cElimDays90.Properties.PictureChecked = CType(resources.GetObject("cElimDays90.Properties.PictureChecked"), System.Drawing.Image)
        Me.cElimDays90.Properties.PictureUnchecked = CType(resources.GetObject("cElimDays90.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cElimDays90.Properties.RadioGroupIndex = 1
        Me.cElimDays90.Size = New System.Drawing.Size(17, 17)
        Me.cElimDays90.TabIndex = 86
        Me.cElimDays90.TabStop = False
        '
        'ElimDays90Label
        '
        Me.ElimDays90Label.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays90Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ElimDays90Label.Location = New System.Drawing.Point(2, 96)
        Me.ElimDays90Label.Name = "ElimDays90Label"
        Me.ElimDays90Label.Size = New System.Drawing.Size(64, 15)
        Me.ElimDays90Label.TabIndex = 244
        Me.ElimDays90Label.Text = "90 Days"
        Me.ElimDays90Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sElimDays60
        '
        Me.sElimDays60.Location = New System.Drawing.Point(81, 81)
        Me.sElimDays60.Name = "sElimDays60"
        Me.sElimDays60.Properties.AutoHeight = False
        Me.sElimDays60.Properties.Caption = ""
        Me.sElimDays60.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sElimDays60.Properties.PictureChecked = CType(resources.GetObject("sElimDays60.Properties.PictureChecked"), System.Drawing.Image)
        Me.sElimDays60.Properties.PictureUnchecked = CType(resources.GetObject("sElimDays60.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sElimDays60.Properties.RadioGroupIndex = 2
        Me.sElimDays60.Size = New System.Drawing.Size(17, 17)
        Me.sElimDays60.TabIndex = 94
        Me.sElimDays60.TabStop = False
        '
        'cElimDays60
        '
        Me.cElimDays60.Location = New System.Drawing.Point(66, 81)
        Me.cElimDays60.Name = "cElimDays60"
        Me.cElimDays60.Properties.AutoHeight = False
        Me.cElimDays60.Properties.Caption = ""
        Me.cElimDays60.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cElimDays60.Properties.PictureChecked = CType(resources.GetObject("cElimDays60.Properties.PictureChecked"), System.Drawing.Image)
        Me.cElimDays60.Properties.PictureUnchecked = CType(resources.GetObject("cElimDays60.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cElimDays60.Properties.RadioGroupIndex = 1
        Me.cElimDays60.Size = New System.Drawing.Size(17, 17)
        Me.cElimDays60.TabIndex = 85
        Me.cElimDays60.TabStop = False
        '
        'ElimDays60Label
        '
        Me.ElimDays60Label.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays60Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ElimDays60Label.Location = New System.Drawing.Point(2, 81)
        Me.ElimDays60Label.Name = "ElimDays60Label"
        Me.ElimDays60Label.Size = New System.Drawing.Size(64, 15)
        Me.ElimDays60Label.TabIndex = 241
        Me.ElimDays60Label.Text = "60 Days"
        Me.ElimDays60Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sElimDays30
        '
        Me.sElimDays30.Location = New System.Drawing.Point(81, 66)
        Me.sElimDays30.Name = "sElimDays30"
        Me.sElimDays30.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sElimDays30.Properties.Appearance.Options.UseBackColor = True
        Me.sElimDays30.Properties.AutoHeight = False
        Me.sElimDays30.Properties.Caption = ""
        Me.sElimDays30.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sElimDays30.Properties.PictureChecked = CType(resources.GetObject("sElimDays30.Properties.PictureChecked"), System.Drawing.Image)
        Me.sElimDays30.Properties.PictureUnchecked = CType(resources.GetObject("sElimDays30.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sElimDays30.Properties.RadioGroupIndex = 2
        Me.sElimDays30.Size = New System.Drawing.Size(17, 17)
        Me.sElimDays30.TabIndex = 93
        Me.sElimDays30.TabStop = False
        '
        'cElimDays30
        '
        Me.cElimDays30.Location = New System.Drawing.Point(66, 66)
        Me.cElimDays30.Name = "cElimDays30"
        Me.cElimDays30.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cElimDays30.Properties.Appearance.Options.UseBackColor = True
        Me.cElimDays30.Properties.AutoHeight = False
        Me.cElimDays30.Properties.Caption = ""
        Me.cElimDays30.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cElimDays30.Properties.PictureChecked = CType(resources.GetObject("cElimDays30.Properties.PictureChecked"), System.Drawing.Image)
        Me.cElimDays30.Properties.PictureUnchecked = CType(resources.GetObject("cElimDays30.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cElimDays30.Properties.RadioGroupIndex = 1
        Me.cElimDays30.Size = New System.Drawing.Size(17, 17)
        Me.cElimDays30.TabIndex = 84
        Me.cElimDays30.TabStop = False
        '
        'ElimDays30Label
        '
        Me.ElimDays30Label.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays30Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ElimDays30Label.Location = New System.Drawing.Point(2, 66)
        Me.ElimDays30Label.Name = "ElimDays30Label"
        Me.ElimDays30Label.Size = New System.Drawing.Size(64, 15)
        Me.ElimDays30Label.TabIndex = 235
        Me.ElimDays30Label.Text = "30 Days"
        Me.ElimDays30Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sElimDays20
        '
        Me.sElimDays20.Location = New System.Drawing.Point(81, 51)
        Me.sElimDays20.Name = "sElimDays20"
        Me.sElimDays20.Properties.AutoHeight = False
        Me.sElimDays20.Properties.Caption = ""
        Me.sElimDays20.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sElimDays20.Properties.PictureChecked = CType(resources.GetObject("sElimDays20.Properties.PictureChecked"), System.Drawing.Image)
        Me.sElimDays20.Properties.PictureUnchecked = CType(resources.GetObject("sElimDays20.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sElimDays20.Properties.RadioGroupIndex = 2
        Me.sElimDays20.Size = New System.Drawing.Size(17, 17)
        Me.sElimDays20.TabIndex = 92
        Me.sElimDays20.TabStop = False
        '
        'cElimDays20
        '
        Me.cElimDays20.Location = New System.Drawing.Point(66, 51)
        Me.cElimDays20.Name = "cElimDays20"
        Me.cElimDays20.Properties.AutoHeight = False
        Me.cElimDays20.Properties.Caption = ""
        Me.cElimDays20.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cElimDays20.Properties.PictureChecked = CType(resources.GetObject("cElimDays20.Properties.PictureChecked"), System.Drawing.Image)
        Me.cElimDays20.Properties.PictureUnchecked = CType(resources.GetObject("cElimDays20.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cElimDays20.Properties.RadioGroupIndex = 1
        Me.cElimDays20.Size = New System.Drawing.Size(17, 17)
        Me.cElimDays20.TabIndex = 83
        Me.cElimDays20.TabStop = False
        '
        'ElimDays20Label
        '
        Me.ElimDays20Label.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays20Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ElimDays20Label.Location = New System.Drawing.Point(2, 51)
        Me.ElimDays20Label.Name = "ElimDays20Label"
        Me.ElimDays20Label.Size = New System.Drawing.Size(64, 15)
        Me.ElimDays20Label.TabIndex = 232
        Me.ElimDays20Label.Text = "20 Days"
        Me.ElimDays20Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sElimDays15
        '
        Me.sElimDays15.Location = New System.Drawing.Point(81, 36)
        Me.sElimDays15.Name = "sElimDays15"
        Me.sElimDays15.Properties.AutoHeight = False
        Me.sElimDays15.Properties.Caption = ""
        Me.sElimDays15.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sElimDays15.Properties.PictureChecked = CType(resources.GetObject("sElimDays15.Properties.PictureChecked"), System.Drawing.Image)
        Me.sElimDays15.Properties.PictureUnchecked = CType(resources.GetObject("sElimDays15.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sElimDays15.Properties.RadioGroupIndex = 2
        Me.sElimDays15.Size = New System.Drawing.Size(17, 17)
        Me.sElimDays15.TabIndex = 91
        Me.sElimDays15.TabStop = False
        '
        'cElimDays15
        '
        Me.cElimDays15.Location = New System.Drawing.Point(66, 36)
        Me.cElimDays15.Name = "cElimDays15"
        Me.cElimDays15.Properties.AutoHeight = False
        Me.cElimDays15.Properties.Caption = ""
        Me.cElimDays15.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cElimDays15.Properties.PictureChecked = CType(resources.GetObject("cElimDays15.Properties.PictureChecked"), System.Drawing.Image)
        Me.cElimDays15.Properties.PictureUnchecked = CType(resources.GetObject("cElimDays15.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cElimDays15.Properties.RadioGroupIndex = 1
        Me.cElimDays15.Size = New System.Drawing.Size(17, 17)
        Me.cElimDays15.TabIndex = 82
        Me.cElimDays15.TabStop = False
        '
        'ElimDays15Label
        '
        Me.ElimDays15Label.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays15Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ElimDays15Label.Location = New System.Drawing.Point(2, 36)
        Me.ElimDays15Label.Name = "ElimDays15Label"
        Me.ElimDays15Label.Size = New System.Drawing.Size(64, 15)
        Me.ElimDays15Label.TabIndex = 229
        Me.ElimDays15Label.Text = "15 Days"
        Me.ElimDays15Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sElimDays0
        '
        Me.sElimDays0.EditValue = True
        Me.sElimDays0.Location = New System.Drawing.Point(81, 21)
        Me.sElimDays0.Name = "sElimDays0"
        Me.sElimDays0.Properties.AutoHeight = False
        Me.sElimDays0.Properties.Caption = ""
        Me.sElimDays0.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.sElimDays0.Properties.PictureChecked = CType(resources.GetObject("sElimDays0.Properties.PictureChecked"), System.Drawing.Image)
        Me.sElimDays0.Properties.PictureUnchecked = CType(resources.GetObject("sElimDays0.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sElimDays0.Properties.RadioGroupIndex = 2
        Me.sElimDays0.Size = New System.Drawing.Size(17, 17)
        Me.sElimDays0.TabIndex = 90
        '
        'cElimDays0
        '
        Me.cElimDays0.EditValue = True
        Me.cElimDays0.Location = New System.Drawing.Point(66, 21)
        Me.cElimDays0.Name = "cElimDays0"
        Me.cElimDays0.Properties.AutoHeight = False
        Me.cElimDays0.Properties.Caption = ""
        Me.cElimDays0.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.cElimDays0.Properties.PictureChecked = CType(resources.GetObject("cElimDays0.Properties.PictureChecked"), System.Drawing.Image)
        Me.cElimDays0.Properties.PictureUnchecked = CType(resources.GetObject("cElimDays0.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cElimDays0.Properties.RadioGroupIndex = 1
        Me.cElimDays0.Size = New System.Drawing.Size(17, 17)
        Me.cElimDays0.TabIndex = 81
        '
        'ElimDays0Label
        '
        Me.ElimDays0Label.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays0Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ElimDays0Label.Location = New System.Drawing.Point(2, 21)
        Me.ElimDays0Label.Name = "ElimDays0Label"
        Me.ElimDays0Label.Size = New System.Drawing.Size(64, 15)
        Me.ElimDays0Label.TabIndex = 122
        Me.ElimDays0Label.Text = "0 Days"
        Me.ElimDays0Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sElimImage
        '
        Me.sElimImage.EditValue = resources.GetObject("sElimImage.EditValue")
        Me.sElimImage.Location = New System.Drawing.Point(82, 1)
        Me.sElimImage.Name = "sElimImage"
        Me.sElimImage.Properties.AllowFocused = False
        Me.sElimImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sElimImage.Properties.Appearance.Options.UseBackColor = True
        Me.sElimImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sElimImage.Size = New System.Drawing.Size(16, 16)
        Me.sElimImage.TabIndex = 109
        '
        'cElimImage
        '
        Me.cElimImage.EditValue = resources.GetObject("cElimImage.EditValue")
        Me.cElimImage.Location = New System.Drawing.Point(67, 1)
        Me.cElimImage.Name = "cElimImage"
        Me.cElimImage.Properties.AllowFocused = False
        Me.cElimImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cElimImage.Properties.Appearance.Options.UseBackColor = True
        Me.cElimImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cElimImage.Size = New System.Drawing.Size(16, 16)
        Me.cElimImage.TabIndex = 0
        '
        'ElimGridButton
        '
        Me.ElimGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.ElimGridButton.ImageIndex = 0
        Me.ElimGridButton.ImageList = Me.ImageList1
        Me.ElimGridButton.Location = New System.Drawing.Point(49, 2)
        Me.ElimGridButton.Name = "ElimGridButton"
        Me.ElimGridButton.Size = New System.Drawing.Size(14, 14)
        Me.ElimGridButton.TabIndex = 240
        Me.ElimGridButton.TabStop = False
        Me.ElimGridButton.Visible = False
        '
        'BenefitPanel
        '
        Me.BenefitPanel.Controls.Add(Me.BenefitUnlimitedLabel)
        Me.BenefitPanel.Controls.Add(Me.sBenefitUnlimited)
        Me.BenefitPanel.Controls.Add(Me.cBenefitUnlimited)
        Me.BenefitPanel.Controls.Add(Me.sBenefitYears8)
        Me.BenefitPanel.Controls.Add(Me.cBenefitYears8)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears8Label)
        Me.BenefitPanel.Controls.Add(Me.sBenefitYears6)
    End Sub

End Class
