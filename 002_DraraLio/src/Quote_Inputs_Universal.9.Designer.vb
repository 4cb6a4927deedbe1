Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Me.cRopImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cRopImage.Size = New System.Drawing.Size(16, 16)
        Me.cRopImage.TabIndex = 0
        Me.RopGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RopGridButton.ImageIndex = 0
        Me.RopGridButton.ImageList = Me.ImageList1
        Me.RopGridButton.Location = New System.Drawing.Point(62, 2)
        Me.RopGridButton.Name = "RopGridButton"
        Me.RopGridButton.Size = New System.Drawing.Size(14, 14)
        Me.RopGridButton.TabIndex = 240
        Me.RopGridButton.TabStop = False
        Me.RopGridButton.Visible = False
        '
        'InflationPanel
        '
        Me.InflationPanel.Controls.Add(Me.sInflationNone)
        Me.InflationPanel.Controls.Add(Me.cInflationNone)
        Me.InflationPanel.Controls.Add(Me.sInflationGPO)
        Me.InflationPanel.Controls.Add(Me.cInflationGPO)
        Me.InflationPanel.Controls.Add(Me.sInflationSimple5)
        Me.InflationPanel.Controls.Add(Me.cInflationSimple5)
        Me.InflationPanel.Controls.Add(Me.sInflationCompound5)
        Me.InflationPanel.Controls.Add(Me.cInflationCompound5)
        Me.InflationPanel.Controls.Add(Me.sInflationCompound45)
        Me.InflationPanel.Controls.Add(Me.cInflationCompound45)
        Me.InflationPanel.Controls.Add(Me.sInflationCompound4)
        Me.InflationPanel.Controls.Add(Me.cInflationCompound4)
        Me.InflationPanel.Controls.Add(Me.sInflationCompound35)
        Me.InflationPanel.Controls.Add(Me.cInflationCompound35)
        Me.InflationPanel.Controls.Add(Me.sInflationCompound3)
        Me.InflationPanel.Controls.Add(Me.cInflationCompound3)
        Me.InflationPanel.Controls.Add(Me.sInflationCompound25)
        Me.InflationPanel.Controls.Add(Me.cInflationCompound25)
        Me.InflationPanel.Controls.Add(Me.sInflationYears10Compound5)
        Me.InflationPanel.Controls.Add(Me.cInflationYears10Compound5)
        Me.InflationPanel.Controls.Add(Me.sInflationYears20Compound5)
        Me.InflationPanel.Controls.Add(Me.cInflationYears20Compound5)
        Me.InflationPanel.Controls.Add(Me.sInflationStepRate5)
        Me.InflationPanel.Controls.Add(Me.cInflationStepRate5)
        Me.InflationPanel.Controls.Add(Me.sInflationStepRate4)
        Me.InflationPanel.Controls.Add(Me.cInflationStepRate4)
        Me.InflationPanel.Controls.Add(Me.sInflationStepRate3)
        Me.InflationPanel.Controls.Add(Me.cInflationStepRate3)
        Me.InflationPanel.Controls.Add(Me.InflationDivider2)
        Me.InflationPanel.Controls.Add(Me.InflationDivider1)
        Me.InflationPanel.Controls.Add(Me.InflationStepRate3Label)
        Me.InflationPanel.Controls.Add(Me.InflationStepRate4Label)
        Me.InflationPanel.Controls.Add(Me.InflationYears20Compound5Label)
        Me.InflationPanel.Controls.Add(Me.InflationYears10Compound5Label)
        Me.InflationPanel.Controls.Add(Me.InflationCompound25Label)
        Me.InflationPanel.Controls.Add(Me.InflationCompound3Label)
        Me.InflationPanel.Controls.Add(Me.InflationCompound35Label)
        Me.InflationPanel.Controls.Add(Me.InflationCompound4Label)
        Me.InflationPanel.Controls.Add(Me.InflationSimple5Label)
        Me.InflationPanel.Controls.Add(Me.InflationGPOLabel)
        Me.InflationPanel.Controls.Add(Me.InflationNoneLabel)
        Me.InflationPanel.Controls.Add(Me.sInflationImage)
        Me.InflationPanel.Controls.Add(Me.cInflationImage)
        Me.InflationPanel.Controls.Add(Me.InflationGridButton)
        Me.InflationPanel.Controls.Add(Me.InflationCompound45Label)
        Me.InflationPanel.Controls.Add(Me.InflationCompoundLabel)
        Me.InflationPanel.Controls.Add(Me.InflationCompound5Label)
        Me.InflationPanel.Controls.Add(Me.InflationStepRateLabel)
        Me.InflationPanel.Controls.Add(Me.InflationStepRate5Label)
        Me.InflationPanel.Location = New System.Drawing.Point(649, 4)
        Me.InflationPanel.Name = "InflationPanel"
        Me.InflationPanel.Size = New System.Drawing.Size(120, 261)
        Me.InflationPanel.TabIndex = 281
        Me.InflationPanel.Text = "Inflation"
        '
        'sInflationNone
        '
        Me.sInflationNone.EditValue = True
        Me.sInflationNone.Location = New System.Drawing.Point(100, 21)
        Me.sInflationNone.Name = "sInflationNone"
        Me.sInflationNone.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationNone.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationNone.Properties.AutoHeight = False
        Me.sInflationNone.Properties.Caption = ""
        Me.sInflationNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationNone.Properties.PictureChecked = CType(resources.GetObject("sInflationNone.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationNone.Properties.PictureUnchecked = CType(resources.GetObject("sInflationNone.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationNone.Properties.RadioGroupIndex = 2
        Me.sInflationNone.Size = New System.Drawing.Size(17, 17)
        Me.sInflationNone.TabIndex = 39
        '
        'cInflationNone
        '
        Me.cInflationNone.EditValue = True
        Me.cInflationNone.Location = New System.Drawing.Point(85, 21)
        Me.cInflationNone.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationNone.Name = "cInflationNone"
        Me.cInflationNone.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationNone.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationNone.Properties.AutoHeight = False
        Me.cInflationNone.Properties.Caption = ""
        Me.cInflationNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationNone.Properties.PictureChecked = CType(resources.GetObject("cInflationNone.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationNone.Properties.PictureUnchecked = CType(resources.GetObject("cInflationNone.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationNone.Properties.RadioGroupIndex = 1
        Me.cInflationNone.Size = New System.Drawing.Size(17, 17)
        Me.cInflationNone.TabIndex = 25
        '
        'sInflationGPO
        '
        Me.sInflationGPO.Location = New System.Drawing.Point(100, 36)
        Me.sInflationGPO.Name = "sInflationGPO"
        Me.sInflationGPO.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationGPO.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationGPO.Properties.AutoHeight = False
        Me.sInflationGPO.Properties.Caption = ""
        Me.sInflationGPO.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationGPO.Properties.PictureChecked = CType(resources.GetObject("sInflationGPO.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationGPO.Properties.PictureUnchecked = CType(resources.GetObject("sInflationGPO.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationGPO.Properties.RadioGroupIndex = 2
        Me.sInflationGPO.Size = New System.Drawing.Size(17, 17)
        Me.sInflationGPO.TabIndex = 40
        Me.sInflationGPO.TabStop = False
        '
        'cInflationGPO
        '
        Me.cInflationGPO.Location = New System.Drawing.Point(85, 36)
        Me.cInflationGPO.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationGPO.Name = "cInflationGPO"
        Me.cInflationGPO.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationGPO.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationGPO.Properties.AutoHeight = False
        Me.cInflationGPO.Properties.Caption = ""
        Me.cInflationGPO.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationGPO.Properties.PictureChecked = CType(resources.GetObject("cInflationGPO.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationGPO.Properties.PictureUnchecked = CType(resources.GetObject("cInflationGPO.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationGPO.Properties.RadioGroupIndex = 1
        Me.cInflationGPO.Size = New System.Drawing.Size(17, 17)
        Me.cInflationGPO.TabIndex = 26
        Me.cInflationGPO.TabStop = False
        '
        'sInflationSimple5
        '
        Me.sInflationSimple5.Location = New System.Drawing.Point(100, 51)
        Me.sInflationSimple5.Name = "sInflationSimple5"
        Me.sInflationSimple5.Properties.AutoHeight = False
        Me.sInflationSimple5.Properties.Caption = ""
        Me.sInflationSimple5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationSimple5.Properties.PictureChecked = CType(resources.GetObject("sInflationSimple5.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationSimple5.Properties.PictureUnchecked = CType(resources.GetObject("sInflationSimple5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationSimple5.Properties.RadioGroupIndex = 2
        Me.sInflationSimple5.Size = New System.Drawing.Size(17, 17)
        Me.sInflationSimple5.TabIndex = 41
        Me.sInflationSimple5.TabStop = False
        '
        'cInflationSimple5
        '
        Me.cInflationSimple5.Location = New System.Drawing.Point(85, 51)
        Me.cInflationSimple5.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationSimple5.Name = "cInflationSimple5"
        Me.cInflationSimple5.Properties.AutoHeight = False
        Me.cInflationSimple5.Properties.Caption = ""
        Me.cInflationSimple5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationSimple5.Properties.PictureChecked = CType(resources.GetObject("cInflationSimple5.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationSimple5.Properties.PictureUnchecked = CType(resources.GetObject("cInflationSimple5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationSimple5.Properties.RadioGroupIndex = 1
        Me.cInflationSimple5.Size = New System.Drawing.Size(17, 17)
        Me.cInflationSimple5.TabIndex = 27
        Me.cInflationSimple5.TabStop = False
        '
        'sInflationCompound5
        '
        Me.sInflationCompound5.Location = New System.Drawing.Point(100, 67)
        Me.sInflationCompound5.Name = "sInflationCompound5"
        Me.sInflationCompound5.Properties.AutoHeight = False
        Me.sInflationCompound5.Properties.Caption = ""
        Me.sInflationCompound5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationCompound5.Properties.PictureChecked = CType(resources.GetObject("sInflationCompound5.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationCompound5.Properties.PictureUnchecked = CType(resources.GetObject("sInflationCompound5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationCompound5.Properties.RadioGroupIndex = 2
        Me.sInflationCompound5.Size = New System.Drawing.Size(17, 17)
        Me.sInflationCompound5.TabIndex = 42
        Me.sInflationCompound5.TabStop = False
        '
        'cInflationCompound5
        '
        Me.cInflationCompound5.Location = New System.Drawing.Point(85, 67)
        Me.cInflationCompound5.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationCompound5.Name = "cInflationCompound5"
        Me.cInflationCompound5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationCompound5.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationCompound5.Properties.AutoHeight = False
        Me.cInflationCompound5.Properties.Caption = ""
        Me.cInflationCompound5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationCompound5.Properties.PictureChecked = CType(resources.GetObject("cInflationCompound5.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationCompound5.Properties.PictureUnchecked = CType(resources.GetObject("cInflationCompound5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationCompound5.Properties.RadioGroupIndex = 1
        Me.cInflationCompound5.Size = New System.Drawing.Size(17, 17)
        Me.cInflationCompound5.TabIndex = 28
        Me.cInflationCompound5.TabStop = False
        '
        'sInflationCompound45
        '
        Me.sInflationCompound45.Location = New System.Drawing.Point(100, 82)
        Me.sInflationCompound45.Name = "sInflationCompound45"
        Me.sInflationCompound45.Properties.AutoHeight = False
        Me.sInflationCompound45.Properties.Caption = ""
        Me.sInflationCompound45.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationCompound45.Properties.PictureChecked = CType(resources.GetObject("sInflationCompound45.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationCompound45.Properties.PictureUnchecked = CType(resources.GetObject("sInflationCompound45.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationCompound45.Properties.RadioGroupIndex = 2
        Me.sInflationCompound45.Size = New System.Drawing.Size(17, 17)
        Me.sInflationCompound45.TabIndex = 43
        Me.sInflationCompound45.TabStop = False
        '
        'cInflationCompound45
        '
        Me.cInflationCompound45.Location = New System.Drawing.Point(85, 82)
        Me.cInflationCompound45.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationCompound45.Name = "cInflationCompound45"
        Me.cInflationCompound45.Properties.AutoHeight = False
        Me.cInflationCompound45.Properties.Caption = ""
        Me.cInflationCompound45.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationCompound45.Properties.PictureChecked = CType(resources.GetObject("cInflationCompound45.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationCompound45.Properties.PictureUnchecked = CType(resources.GetObject("cInflationCompound45.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationCompound45.Properties.RadioGroupIndex = 1
        Me.cInflationCompound45.Size = New System.Drawing.Size(17, 17)
        Me.cInflationCompound45.TabIndex = 29
        Me.cInflationCompound45.TabStop = False
        '
        'sInflationCompound4
        '
        Me.sInflationCompound4.Location = New System.Drawing.Point(100, 97)
        Me.sInflationCompound4.Name = "sInflationCompound4"
        Me.sInflationCompound4.Properties.AutoHeight = False
        Me.sInflationCompound4.Properties.Caption = ""
        Me.sInflationCompound4.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationCompound4.Properties.PictureChecked = CType(resources.GetObject("sInflationCompound4.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationCompound4.Properties.PictureUnchecked = CType(resources.GetObject("sInflationCompound4.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationCompound4.Properties.RadioGroupIndex = 2
        Me.sInflationCompound4.Size = New System.Drawing.Size(17, 17)
        Me.sInflationCompound4.TabIndex = 44
        Me.sInflationCompound4.TabStop = False
        '
        'cInflationCompound4
        '
        Me.cInflationCompound4.Location = New System.Drawing.Point(85, 97)
        Me.cInflationCompound4.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationCompound4.Name = "cInflationCompound4"
        Me.cInflationCompound4.Properties.AutoHeight = False
        Me.cInflationCompound4.Properties.Caption = ""
        Me.cInflationCompound4.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationCompound4.Properties.PictureChecked = CType(resources.GetObject("cInflationCompound4.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationCompound4.Properties.PictureUnchecked = CType(resources.GetObject("cInflationCompound4.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationCompound4.Properties.RadioGroupIndex = 1
        Me.cInflationCompound4.Size = New System.Drawing.Size(17, 17)
        Me.cInflationCompound4.TabIndex = 30
        Me.cInflationCompound4.TabStop = False
        '
        'sInflationCompound35
        '
        Me.sInflationCompound35.Location = New System.Drawing.Point(100, 112)
        Me.sInflationCompound35.Name = "sInflationCompound35"
        Me.sInflationCompound35.Properties.AutoHeight = False
        Me.sInflationCompound35.Properties.Caption = ""
        Me.sInflationCompound35.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationCompound35.Properties.PictureChecked = CType(resources.GetObject("sInflationCompound35.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationCompound35.Properties.PictureUnchecked = CType(resources.GetObject("sInflationCompound35.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationCompound35.Properties.RadioGroupIndex = 2
        Me.sInflationCompound35.Size = New System.Drawing.Size(17, 17)
        Me.sInflationCompound35.TabIndex = 45
        Me.sInflationCompound35.TabStop = False
        '
        'cInflationCompound35
        '
        Me.cInflationCompound35.Location = New System.Drawing.Point(85, 112)
        Me.cInflationCompound35.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationCompound35.Name = "cInflationCompound35"
        Me.cInflationCompound35.Properties.AutoHeight = False
        Me.cInflationCompound35.Properties.Caption = ""
        Me.cInflationCompound35.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationCompound35.Properties.PictureChecked = CType(resources.GetObject("cInflationCompound35.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationCompound35.Properties.PictureUnchecked = CType(resources.GetObject("cInflationCompound35.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationCompound35.Properties.RadioGroupIndex = 1
        Me.cInflationCompound35.Size = New System.Drawing.Size(17, 17)
        Me.cInflationCompound35.TabIndex = 31
        Me.cInflationCompound35.TabStop = False
        '
        'sInflationCompound3
        '
        Me.sInflationCompound3.Location = New System.Drawing.Point(100, 127)
        Me.sInflationCompound3.Name = "sInflationCompound3"
        Me.sInflationCompound3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationCompound3.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationCompound3.Properties.AutoHeight = False
        Me.sInflationCompound3.Properties.Caption = ""
        Me.sInflationCompound3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationCompound3.Properties.PictureChecked = CType(resources.GetObject("sInflationCompound3.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationCompound3.Properties.PictureUnchecked = CType(resources.GetObject("sInflationCompound3.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationCompound3.Properties.RadioGroupIndex = 2
        Me.sInflationCompound3.Size = New System.Drawing.Size(17, 17)
        Me.sInflationCompound3.TabIndex = 46
        Me.sInflationCompound3.TabStop = False
        '
        'cInflationCompound3
        '
        Me.cInflationCompound3.Location = New System.Drawing.Point(85, 127)
        Me.cInflationCompound3.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationCompound3.Name = "cInflationCompound3"
        Me.cInflationCompound3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationCompound3.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationCompound3.Properties.AutoHeight = False
        Me.cInflationCompound3.Properties.Caption = ""
        Me.cInflationCompound3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationCompound3.Properties.PictureChecked = CType(resources.GetObject("cInflationCompound3.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationCompound3.Properties.PictureUnchecked = CType(resources.GetObject("cInflationCompound3.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationCompound3.Properties.RadioGroupIndex = 1
        Me.cInflationCompound3.Size = New System.Drawing.Size(17, 17)
        Me.cInflationCompound3.TabIndex = 32
        Me.cInflationCompound3.TabStop = False
        '
        'sInflationCompound25
        '
        Me.sInflationCompound25.Location = New System.Drawing.Point(100, 142)
        Me.sInflationCompound25.Name = "sInflationCompound25"
        Me.sInflationCompound25.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationCompound25.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationCompound25.Properties.AutoHeight = False
        Me.sInflationCompound25.Properties.Caption = ""
        Me.sInflationCompound25.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationCompound25.Properties.PictureChecked = CType(resources.GetObject("sInflationCompound25.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationCompound25.Properties.PictureUnchecked = CType(resources.GetObject("sInflationCompound25.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationCompound25.Properties.RadioGroupIndex = 2
        Me.sInflationCompound25.Size = New System.Drawing.Size(17, 17)
        Me.sInflationCompound25.TabIndex = 47
        Me.sInflationCompound25.TabStop = False
        '
        'cInflationCompound25
        '
        Me.cInflationCompound25.Location = New System.Drawing.Point(85, 142)
        Me.cInflationCompound25.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationCompound25.Name = "cInflationCompound25"
        Me.cInflationCompound25.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationCompound25.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationCompound25.Properties.AutoHeight = False
        Me.cInflationCompound25.Properties.Caption = ""
        Me.cInflationCompound25.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationCompound25.Properties.PictureChecked = CType(resources.GetObject("cInflationCompound25.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationCompound25.Properties.PictureUnchecked = CType(resources.GetObject("cInflationCompound25.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationCompound25.Properties.RadioGroupIndex = 1
        Me.cInflationCompound25.Size = New System.Drawing.Size(17, 17)
        Me.cInflationCompound25.TabIndex = 33
        Me.cInflationCompound25.TabStop = False
        '
        'sInflationYears10Compound5
        '
        Me.sInflationYears10Compound5.Location = New System.Drawing.Point(100, 157)
        Me.sInflationYears10Compound5.Name = "sInflationYears10Compound5"
        Me.sInflationYears10Compound5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationYears10Compound5.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationYears10Compound5.Properties.AutoHeight = False
        Me.sInflationYears10Compound5.Properties.Caption = ""
        Me.sInflationYears10Compound5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationYears10Compound5.Properties.PictureChecked = CType(resources.GetObject("sInflationYears10Compound5.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationYears10Compound5.Properties.PictureUnchecked = CType(resources.GetObject("sInflationYears10Compound5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationYears10Compound5.Properties.RadioGroupIndex = 2
        Me.sInflationYears10Compound5.Size = New System.Drawing.Size(17, 17)
        Me.sInflationYears10Compound5.TabIndex = 48
        Me.sInflationYears10Compound5.TabStop = False
        '
        'cInflationYears10Compound5
        '
        Me.cInflationYears10Compound5.Location = New System.Drawing.Point(85, 157)
        Me.cInflationYears10Compound5.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationYears10Compound5.Name = "cInflationYears10Compound5"
        Me.cInflationYears10Compound5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationYears10Compound5.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationYears10Compound5.Properties.AutoHeight = False
        Me.cInflationYears10Compound5.Properties.Caption = ""
        Me.cInflationYears10Compound5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationYears10Compound5.Properties.PictureChecked = CType(resources.GetObject("cInflationYears10Compound5.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationYears10Compound5.Properties.PictureUnchecked = CType(resources.GetObject("cInflationYears10Compound5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationYears10Compound5.Properties.RadioGroupIndex = 1
        Me.cInflationYears10Compound5.Size = New System.Drawing.Size(17, 17)
        Me.cInflationYears10Compound5.TabIndex = 34
        Me.cInflationYears10Compound5.TabStop = False
        '
        'sInflationYears20Compound5
        '
        Me.sInflationYears20Compound5.Location = New System.Drawing.Point(100, 172)
        Me.sInflationYears20Compound5.Name = "sInflationYears20Compound5"
        Me.sInflationYears20Compound5.Properties.AutoHeight = False
        Me.sInflationYears20Compound5.Properties.Caption = ""
        Me.sInflationYears20Compound5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationYears20Compound5.Properties.PictureChecked = CType(resources.GetObject("sInflationYears20Compound5.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationYears20Compound5.Properties.PictureUnchecked = CType(resources.GetObject("sInflationYears20Compound5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationYears20Compound5.Properties.RadioGroupIndex = 2
        Me.sInflationYears20Compound5.Size = New System.Drawing.Size(17, 17)
        Me.sInflationYears20Compound5.TabIndex = 49
        Me.sInflationYears20Compound5.TabStop = False
        '
        'cInflationYears20Compound5
        '
        Me.cInflationYears20Compound5.Location = New System.Drawing.Point(85, 172)
        Me.cInflationYears20Compound5.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationYears20Compound5.Name = "cInflationYears20Compound5"
        Me.cInflationYears20Compound5.Properties.AutoHeight = False
        Me.cInflationYears20Compound5.Properties.Caption = ""
        Me.cInflationYears20Compound5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationYears20Compound5.Properties.PictureChecked = CType(resources.GetObject("cInflationYears20Compound5.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationYears20Compound5.Properties.PictureUnchecked = CType(resources.GetObject("cInflationYears20Compound5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationYears20Compound5.Properties.RadioGroupIndex = 1
        Me.cInflationYears20Compound5.Size = New System.Drawing.Size(17, 17)
        Me.cInflationYears20Compound5.TabIndex = 35
        Me.cInflationYears20Compound5.TabStop = False
        '
        'sInflationStepRate5
        '
        Me.sInflationStepRate5.Location = New System.Drawing.Point(100, 188)
        Me.sInflationStepRate5.Name = "sInflationStepRate5"
        Me.sInflationStepRate5.Properties.AutoHeight = False
        Me.sInflationStepRate5.Properties.Caption = ""
        Me.sInflationStepRate5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationStepRate5.Properties.PictureChecked = CType(resources.GetObject("sInflationStepRate5.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationStepRate5.Properties.PictureUnchecked = CType(resources.GetObject("sInflationStepRate5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationStepRate5.Properties.RadioGroupIndex = 2
        Me.sInflationStepRate5.Size = New System.Drawing.Size(17, 17)
        Me.sInflationStepRate5.TabIndex = 50
        Me.sInflationStepRate5.TabStop = False
        '
        'cInflationStepRate5
        '
        Me.cInflationStepRate5.Location = New System.Drawing.Point(85, 188)
        Me.cInflationStepRate5.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationStepRate5.Name = "cInflationStepRate5"
        Me.cInflationStepRate5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationStepRate5.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationStepRate5.Properties.AutoHeight = False
        Me.cInflationStepRate5.Properties.Caption = ""
        Me.cInflationStepRate5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationStepRate5.Properties.PictureChecked = CType(resources.GetObject("cInflationStepRate5.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationStepRate5.Properties.PictureUnchecked = CType(resources.GetObject("cInflationStepRate5.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationStepRate5.Properties.RadioGroupIndex = 1
        Me.cInflationStepRate5.Size = New System.Drawing.Size(17, 17)
        Me.cInflationStepRate5.TabIndex = 36
        Me.cInflationStepRate5.TabStop = False
        '
        'sInflationStepRate4
        '
        Me.sInflationStepRate4.Location = New System.Drawing.Point(100, 203)
        Me.sInflationStepRate4.Name = "sInflationStepRate4"
        Me.sInflationStepRate4.Properties.AutoHeight = False
        Me.sInflationStepRate4.Properties.Caption = ""
        Me.sInflationStepRate4.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationStepRate4.Properties.PictureChecked = CType(resources.GetObject("sInflationStepRate4.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationStepRate4.Properties.PictureUnchecked = CType(resources.GetObject("sInflationStepRate4.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationStepRate4.Properties.RadioGroupIndex = 2
        Me.sInflationStepRate4.Size = New System.Drawing.Size(17, 17)
        Me.sInflationStepRate4.TabIndex = 51
        Me.sInflationStepRate4.TabStop = False
        '
        'cInflationStepRate4
        '
        Me.cInflationStepRate4.Location = New System.Drawing.Point(85, 203)
        Me.cInflationStepRate4.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationStepRate4.Name = "cInflationStepRate4"
        Me.cInflationStepRate4.Properties.AutoHeight = False
        Me.cInflationStepRate4.Properties.Caption = ""
        Me.cInflationStepRate4.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationStepRate4.Properties.PictureChecked = CType(resources.GetObject("cInflationStepRate4.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationStepRate4.Properties.PictureUnchecked = CType(resources.GetObject("cInflationStepRate4.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationStepRate4.Properties.RadioGroupIndex = 1
        Me.cInflationStepRate4.Size = New System.Drawing.Size(17, 17)
        Me.cInflationStepRate4.TabIndex = 37
        Me.cInflationStepRate4.TabStop = False
        '
        'sInflationStepRate3
        '
        Me.sInflationStepRate3.Location = New System.Drawing.Point(100, 218)
        Me.sInflationStepRate3.Name = "sInflationStepRate3"
        Me.sInflationStepRate3.Properties.AutoHeight = False
        Me.sInflationStepRate3.Properties.Caption = ""
        Me.sInflationStepRate3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.sInflationStepRate3.Properties.PictureChecked = CType(resources.GetObject("sInflationStepRate3.Properties.PictureChecked"), System.Drawing.Image)
        Me.sInflationStepRate3.Properties.PictureUnchecked = CType(resources.GetObject("sInflationStepRate3.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sInflationStepRate3.Properties.RadioGroupIndex = 2
        Me.sInflationStepRate3.Size = New System.Drawing.Size(17, 17)
        Me.sInflationStepRate3.TabIndex = 52
        Me.sInflationStepRate3.TabStop = False
        '
        'cInflationStepRate3
        '
        Me.cInflationStepRate3.Location = New System.Drawing.Point(85, 218)
        Me.cInflationStepRate3.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationStepRate3.Name = "cInflationStepRate3"
        Me.cInflationStepRate3.Properties.AutoHeight = False
        Me.cInflationStepRate3.Properties.Caption = ""
        Me.cInflationStepRate3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.cInflationStepRate3.Properties.PictureChecked = CType(resources.GetObject("cInflationStepRate3.Properties.PictureChecked"), System.Drawing.Image)
        Me.cInflationStepRate3.Properties.PictureUnchecked = CType(resources.GetObject("cInflationStepRate3.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cInflationStepRate3.Properties.RadioGroupIndex = 1
        Me.cInflationStepRate3.Size = New System.Drawing.Size(17, 17)
        Me.cInflationStepRate3.TabIndex = 38
        Me.cInflationStepRate3.TabStop = False
        '
        'InflationDivider2
        '
        Me.InflationDivider2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.InflationDivider2.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.InflationDivider2.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationDivider2.Appearance.Options.UseBackColor = True
        Me.InflationDivider2.Appearance.Options.UseForeColor = True
        Me.InflationDivider2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.InflationDivider2.Location = New System.Drawing.Point(4, 187)
        Me.InflationDivider2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InflationDivider2.Name = "InflationDivider2"
        Me.InflationDivider2.Size = New System.Drawing.Size(112, 1)
        Me.InflationDivider2.TabIndex = 274
        '
        'InflationDivider1
        '
        Me.InflationDivider1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.InflationDivider1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.InflationDivider1.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationDivider1.Appearance.Options.UseBackColor = True
        Me.InflationDivider1.Appearance.Options.UseForeColor = True
        Me.InflationDivider1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.InflationDivider1.Location = New System.Drawing.Point(4, 66)
        Me.InflationDivider1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InflationDivider1.Name = "InflationDivider1"
        Me.InflationDivider1.Size = New System.Drawing.Size(112, 1)
        Me.InflationDivider1.TabIndex = 273
        '
        'InflationStepRate3Label
        '
        Me.InflationStepRate3Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationStepRate3Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationStepRate3Label.Location = New System.Drawing.Point(2, 218)
        Me.InflationStepRate3Label.Name = "InflationStepRate3Label"
        Me.InflationStepRate3Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationStepRate3Label.TabIndex = 270
        Me.InflationStepRate3Label.Text = "3.0%"
        Me.InflationStepRate3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InflationStepRate4Label
        '
        Me.InflationStepRate4Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationStepRate4Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationStepRate4Label.Location = New System.Drawing.Point(2, 203)
        Me.InflationStepRate4Label.Name = "InflationStepRate4Label"
        Me.InflationStepRate4Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationStepRate4Label.TabIndex = 266
        Me.InflationStepRate4Label.Text = "4.0%"
        Me.InflationStepRate4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InflationYears20Compound5Label
        '
        Me.InflationYears20Compound5Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationYears20Compound5Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationYears20Compound5Label.Location = New System.Drawing.Point(2, 172)
        Me.InflationYears20Compound5Label.Name = "InflationYears20Compound5Label"
        Me.InflationYears20Compound5Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationYears20Compound5Label.TabIndex = 260
        Me.InflationYears20Compound5Label.Text = "20 Yrs - 5.0%"
        Me.InflationYears20Compound5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InflationYears10Compound5Label
        '
        Me.InflationYears10Compound5Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationYears10Compound5Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationYears10Compound5Label.Location = New System.Drawing.Point(2, 157)
        Me.InflationYears10Compound5Label.Name = "InflationYears10Compound5Label"
        Me.InflationYears10Compound5Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationYears10Compound5Label.TabIndex = 257
        Me.InflationYears10Compound5Label.Text = "10 Yrs - 5.0%"
        Me.InflationYears10Compound5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InflationCompound25Label
        '
        Me.InflationCompound25Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationCompound25Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationCompound25Label.Location = New System.Drawing.Point(2, 142)
        Me.InflationCompound25Label.Name = "InflationCompound25Label"
        Me.InflationCompound25Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationCompound25Label.TabIndex = 253
        Me.InflationCompound25Label.Text = "2.5%"
        Me.InflationCompound25Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InflationCompound3Label
        '
        Me.InflationCompound3Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationCompound3Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationCompound3Label.Location = New System.Drawing.Point(2, 127)
        Me.InflationCompound3Label.Name = "InflationCompound3Label"
        Me.InflationCompound3Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationCompound3Label.TabIndex = 250
        Me.InflationCompound3Label.Text = "3.0%"
        Me.InflationCompound3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InflationCompound35Label
        '
        Me.InflationCompound35Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationCompound35Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationCompound35Label.Location = New System.Drawing.Point(2, 112)
        Me.InflationCompound35Label.Name = "InflationCompound35Label"
        Me.InflationCompound35Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationCompound35Label.TabIndex = 247
        Me.InflationCompound35Label.Text = "3.5%"
        Me.InflationCompound35Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InflationCompound4Label
        '
        Me.InflationCompound4Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationCompound4Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationCompound4Label.Location = New System.Drawing.Point(2, 97)
        Me.InflationCompound4Label.Name = "InflationCompound4Label"
        Me.InflationCompound4Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationCompound4Label.TabIndex = 244
        Me.InflationCompound4Label.Text = "4.0%"
        Me.InflationCompound4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InflationSimple5Label
        '
        Me.InflationSimple5Label.BackColor = System.Drawing.Color.Transparent
        Me.InflationSimple5Label.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationSimple5Label.Location = New System.Drawing.Point(2, 51)
        Me.InflationSimple5Label.Name = "InflationSimple5Label"
        Me.InflationSimple5Label.Size = New System.Drawing.Size(83, 15)
        Me.InflationSimple5Label.TabIndex = 232
        Me.InflationSimple5Label.Text = "Simple 5%"
        Me.InflationSimple5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InflationGPOLabel
        '
        Me.InflationGPOLabel.BackColor = System.Drawing.Color.Transparent
        Me.InflationGPOLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationGPOLabel.Location = New System.Drawing.Point(2, 36)
        Me.InflationGPOLabel.Name = "InflationGPOLabel"
        Me.InflationGPOLabel.Size = New System.Drawing.Size(83, 15)
        Me.InflationGPOLabel.TabIndex = 229
        Me.InflationGPOLabel.Text = "GPO"
        Me.InflationGPOLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InflationNoneLabel
        '
        Me.InflationNoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.InflationNoneLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.InflationNoneLabel.Location = New System.Drawing.Point(2, 21)
        Me.InflationNoneLabel.Name = "InflationNoneLabel"
        Me.InflationNoneLabel.Size = New System.Drawing.Size(83, 15)
        Me.InflationNoneLabel.TabIndex = 122
        Me.InflationNoneLabel.Text = "None"
        Me.InflationNoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sInflationImage
        '
        Me.sInflationImage.EditValue = resources.GetObject("sInflationImage.EditValue")
        Me.sInflationImage.Location = New System.Drawing.Point(101, 1)
        Me.sInflationImage.Name = "sInflationImage"
        Me.sInflationImage.Properties.AllowFocused = False
        Me.sInflationImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationImage.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sInflationImage.Size = New System.Drawing.Size(16, 16)
        Me.sInflationImage.TabIndex = 109
        '
        'cInflationImage
        '
        Me.cInflationImage.EditValue = resources.GetObject("cInflationImage.EditValue")
        Me.cInflationImage.Location = New System.Drawing.Point(86, 1)
        Me.cInflationImage.Name = "cInflationImage"
        Me.cInflationImage.Properties.AllowFocused = False
        Me.cInflationImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationImage.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cInflationImage.Size = New System.Drawing.Size(16, 16)
        Me.cInflationImage.TabIndex = 0
        '
        'InflationGridButton
        '
        Me.InflationGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.InflationGridButton.ImageIndex = 0
        Me.InflationGridButton.ImageList = Me.ImageList1
        Me.InflationGridButton.Location = New System.Drawing.Point(68, 2)
        Me.InflationGridButton.Name = "InflationGridButton"
    End Sub

End Class
