Imports System.ComponentModel

Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Me.cRateclassClassSelect.Properties.RadioGroupIndex = 1
        Me.cRateclassClassSelect.Size = New System.Drawing.Size(17, 17)
        Me.cRateclassClassSelect.TabIndex = 10
        Me.cRateclassClassSelect.TabStop = False
        Me.RateclassClassSelectLabel.BackColor = System.Drawing.Color.Transparent
        Me.RateclassClassSelectLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RateclassClassSelectLabel.Location = New System.Drawing.Point(2, 36)
        Me.RateclassClassSelectLabel.Name = "RateclassClassSelectLabel"
        Me.RateclassClassSelectLabel.Size = New System.Drawing.Size(80, 15)
        Me.RateclassClassSelectLabel.TabIndex = 229
        Me.RateclassClassSelectLabel.Text = "Select"
        Me.RateclassClassSelectLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sRateclassClassPreferred.EditValue = True
        Me.sRateclassClassPreferred.Location = New System.Drawing.Point(97, 21)
        Me.sRateclassClassPreferred.Name = "sRateclassClassPreferred"
        Me.sRateclassClassPreferred.Properties.AutoHeight = False
        Me.sRateclassClassPreferred.Properties.Caption = ""
        Me.sRateclassClassPreferred.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sRateclassClassPreferred.Properties.PictureChecked = CType(resources.GetObject("sRateclassClassPreferred.Properties.PictureChecked"), System.Drawing.Image)
        Me.sRateclassClassPreferred.Properties.PictureUnchecked = CType(resources.GetObject("sRateclassClassPreferred.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sRateclassClassPreferred.Properties.RadioGroupIndex = 2
        Me.sRateclassClassPreferred.Size = New System.Drawing.Size(17, 17)
        Me.sRateclassClassPreferred.TabIndex = 13
        Me.cRateclassClassPreferred.EditValue = True
        Me.cRateclassClassPreferred.Location = New System.Drawing.Point(82, 21)
        Me.cRateclassClassPreferred.Name = "cRateclassClassPreferred"
        Me.cRateclassClassPreferred.Properties.AutoHeight = False
        Me.cRateclassClassPreferred.Properties.Caption = ""
        Me.cRateclassClassPreferred.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cRateclassClassPreferred.Properties.PictureChecked = CType(resources.GetObject("cRateclassClassPreferred.Properties.PictureChecked"), System.Drawing.Image)
        Me.cRateclassClassPreferred.Properties.PictureUnchecked = CType(resources.GetObject("cRateclassClassPreferred.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cRateclassClassPreferred.Properties.RadioGroupIndex = 1
        Me.cRateclassClassPreferred.Size = New System.Drawing.Size(17, 17)
        Me.cRateclassClassPreferred.TabIndex = 9
        Me.RateclassClassPreferredLabel.BackColor = System.Drawing.Color.Transparent
        Me.RateclassClassPreferredLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RateclassClassPreferredLabel.Location = New System.Drawing.Point(2, 21)
        Me.RateclassClassPreferredLabel.Name = "RateclassClassPreferredLabel"
        Me.RateclassClassPreferredLabel.Size = New System.Drawing.Size(80, 15)
        Me.RateclassClassPreferredLabel.TabIndex = 122
        Me.RateclassClassPreferredLabel.Text = "Preferred"
        Me.RateclassClassPreferredLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sRateclassImage.EditValue = resources.GetObject("sRateclassImage.EditValue")
        Me.sRateclassImage.Location = New System.Drawing.Point(98, 1)
        Me.sRateclassImage.Name = "sRateclassImage"
        Me.sRateclassImage.Properties.AllowFocused = False
        Me.sRateclassImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sRateclassImage.Properties.Appearance.Options.UseBackColor = True
        Me.sRateclassImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sRateclassImage.Size = New System.Drawing.Size(16, 16)
        Me.sRateclassImage.TabIndex = 109
        Me.cRateclassImage.EditValue = resources.GetObject("cRateclassImage.EditValue")
        Me.cRateclassImage.Location = New System.Drawing.Point(83, 1)
        Me.cRateclassImage.Name = "cRateclassImage"
        Me.cRateclassImage.Properties.AllowFocused = False
        Me.cRateclassImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cRateclassImage.Properties.Appearance.Options.UseBackColor = True
        Me.cRateclassImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cRateclassImage.Size = New System.Drawing.Size(16, 16)
        Me.cRateclassImage.TabIndex = 0
        Me.RateclassGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RateclassGridButton.ImageIndex = 0
        Me.RateclassGridButton.ImageList = Me.ImageList1
        Me.RateclassGridButton.Location = New System.Drawing.Point(65, 2)
        Me.RateclassGridButton.Name = "RateclassGridButton"
        Me.RateclassGridButton.Size = New System.Drawing.Size(14, 14)
        Me.RateclassGridButton.TabIndex = 240
        Me.RateclassGridButton.TabStop = False
        Me.RateclassGridButton.Visible = False
        Me.ClientPanel.Controls.Add(Me.sAge)
        Me.ClientPanel.Controls.Add(Me.cAge)
        Me.ClientPanel.Controls.Add(Me.sClientImage)
        Me.ClientPanel.Controls.Add(Me.cClientImage)
        Me.ClientPanel.Controls.Add(Me.sName)
        Me.ClientPanel.Controls.Add(Me.NameLabel)
        Me.ClientPanel.Controls.Add(Me.cName)
        Me.ClientPanel.Controls.Add(Me.AgeLabel)
        Me.ClientPanel.Controls.Add(Me.MarriedLabel)
        Me.ClientPanel.Controls.Add(Me.Married)
        Me.ClientPanel.Controls.Add(Me.sApplyingLabel)
        Me.ClientPanel.Location = New System.Drawing.Point(207, 4)
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.Size = New System.Drawing.Size(204, 90)
        Me.ClientPanel.TabIndex = 273
        Me.ClientPanel.Text = "Client"
        Me.sAge.EditValue = "65"
        Me.sAge.Location = New System.Drawing.Point(116, 66)
        Me.sAge.Name = "sAge"
        Me.sAge.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sAge.Properties.Appearance.Options.UseForeColor = True
        Me.sAge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sAge.Properties.DropDownRows = 25
        Me.sAge.Properties.Items.AddRange(New Object() {"18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79"})
        Me.sAge.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.sAge.Size = New System.Drawing.Size(85, 20)
        Me.sAge.TabIndex = 8
        Me.cAge.EditValue = "65"
        Me.cAge.Location = New System.Drawing.Point(116, 44)
        Me.cAge.Name = "cAge"
        Me.cAge.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cAge.Properties.Appearance.Options.UseForeColor = True
        Me.cAge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cAge.Properties.DropDownRows = 25
        Me.cAge.Properties.Items.AddRange(New Object() {"18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79"})
        Me.cAge.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cAge.Size = New System.Drawing.Size(85, 20)
        Me.cAge.TabIndex = 7
        Me.sClientImage.EditValue = resources.GetObject("sClientImage.EditValue")
        Me.sClientImage.Location = New System.Drawing.Point(12, 68)
        Me.sClientImage.Name = "sClientImage"
        Me.sClientImage.Properties.AllowFocused = False
        Me.sClientImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sClientImage.Properties.Appearance.Options.UseBackColor = True
        Me.sClientImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sClientImage.Size = New System.Drawing.Size(16, 16)
        Me.sClientImage.TabIndex = 230
        Me.cClientImage.EditValue = resources.GetObject("cClientImage.EditValue")
        Me.cClientImage.Location = New System.Drawing.Point(12, 46)
        Me.cClientImage.Name = "cClientImage"
        Me.cClientImage.Properties.AllowFocused = False
        Me.cClientImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cClientImage.Properties.Appearance.Options.UseBackColor = True
        Me.cClientImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cClientImage.Size = New System.Drawing.Size(16, 16)
        Me.cClientImage.TabIndex = 229
        Me.sName.EditValue = ""
        Me.sName.Enabled = False
        Me.sName.Location = New System.Drawing.Point(38, 67)
        Me.sName.Name = "sName"
        Me.sName.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sName.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sName.Properties.Appearance.Options.UseBackColor = True
        Me.sName.Properties.Appearance.Options.UseForeColor = True
        Me.sName.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Transparent
        Me.sName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.sName.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.sName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.sName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sName.Properties.ReadOnly = True
        Me.sName.Size = New System.Drawing.Size(74, 18)
        Me.sName.TabIndex = 5
        Me.sName.TabStop = False
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.NameLabel.Location = New System.Drawing.Point(35, 2)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(61, 15)
        Me.NameLabel.TabIndex = 221
        Me.NameLabel.Text = " Name"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cName.EditValue = ""
        Me.cName.Enabled = False
        Me.cName.Location = New System.Drawing.Point(38, 45)
        Me.cName.Name = "cName"
        Me.cName.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cName.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cName.Properties.Appearance.Options.UseBackColor = True
        Me.cName.Properties.Appearance.Options.UseForeColor = True
        Me.cName.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Transparent
        Me.cName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cName.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cName.Properties.ReadOnly = True
        Me.cName.Size = New System.Drawing.Size(74, 18)
        Me.cName.TabIndex = 4
        Me.cName.TabStop = False
        Me.AgeLabel.BackColor = System.Drawing.Color.Transparent
        Me.AgeLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AgeLabel.Location = New System.Drawing.Point(114, 2)
        Me.AgeLabel.Name = "AgeLabel"
        Me.AgeLabel.Size = New System.Drawing.Size(86, 15)
        Me.AgeLabel.TabIndex = 217
        Me.AgeLabel.Text = " Age"
        Me.AgeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MarriedLabel.BackColor = System.Drawing.Color.Transparent
        Me.MarriedLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MarriedLabel.Location = New System.Drawing.Point(-6, 22)
        Me.MarriedLabel.Name = "MarriedLabel"
        Me.MarriedLabel.Size = New System.Drawing.Size(43, 20)
        Me.MarriedLabel.TabIndex = 231
        Me.MarriedLabel.Text = "Status"
        Me.MarriedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Married.EditValue = "Married, Both Insured"
        Me.Married.Location = New System.Drawing.Point(38, 22)
        Me.Married.Name = "Married"
        Me.Married.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Married.Properties.Appearance.Options.UseForeColor = True
        Me.Married.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Married.Properties.DropDownRows = 4
        Me.Married.Properties.Items.AddRange(New Object() {"Married, Both Insured", "Married, One Insured", "Two Person Household", "Single"})
        Me.Married.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Married.Size = New System.Drawing.Size(163, 20)
        Me.Married.TabIndex = 6
        Me.sApplyingLabel.Location = New System.Drawing.Point(38, 66)
        Me.sApplyingLabel.Name = "sApplyingLabel"
        Me.sApplyingLabel.Size = New System.Drawing.Size(163, 20)
        Me.sApplyingLabel.TabIndex = 232
        Me.StatePanel.Controls.Add(Me.Product)
        Me.StatePanel.Controls.Add(Me.StateLabel)
        Me.StatePanel.Controls.Add(Me.ProductLabel)
        Me.StatePanel.Controls.Add(Me.State)
        Me.StatePanel.Controls.Add(Me.NtqLabel)
        Me.StatePanel.Controls.Add(Me.NTQ)
        Me.StatePanel.Location = New System.Drawing.Point(4, 4)
        Me.StatePanel.Name = "StatePanel"
        Me.StatePanel.Size = New System.Drawing.Size(200, 90)
        Me.StatePanel.TabIndex = 272
        Me.StatePanel.Text = "Application State - Product"
        Me.Product.EditValue = "Universal"
        Me.Product.Location = New System.Drawing.Point(56, 44)
        Me.Product.Name = "Product"
        Me.Product.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Product.Properties.Appearance.Options.UseForeColor = True
        Me.Product.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Product.Properties.DropDownRows = 4
        Me.Product.Properties.Items.AddRange(New Object() {"Assured Solutions", "Assured Solutions Plus", "Universal"})
        Me.Product.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Product.Size = New System.Drawing.Size(140, 20)
        Me.Product.TabIndex = 236
        Me.StateLabel.BackColor = System.Drawing.Color.Transparent
        Me.StateLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.StateLabel.Location = New System.Drawing.Point(2, 22)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(52, 20)
        Me.StateLabel.TabIndex = 109
        Me.StateLabel.Text = "State"
        Me.StateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ProductLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProductLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ProductLabel.Location = New System.Drawing.Point(2, 44)
        Me.ProductLabel.Name = "ProductLabel"
        Me.ProductLabel.Size = New System.Drawing.Size(52, 20)
        Me.ProductLabel.TabIndex = 209
        Me.ProductLabel.Text = "Product"
        Me.ProductLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.State.EditValue = "Alabama"
        Me.State.Location = New System.Drawing.Point(56, 22)
        Me.State.Name = "State"
        Me.State.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.State.Properties.Appearance.Options.UseForeColor = True
        Me.State.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.State.Properties.DropDownRows = 25
        Me.State.Properties.Items.AddRange(New Object() {""})
        Me.State.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.State.Size = New System.Drawing.Size(140, 20)
        Me.State.TabIndex = 236
        Me.NTQ.EditValue = "Tax Qualified"
        Me.NTQ.Location = New System.Drawing.Point(56, 66)
        Me.NTQ.Name = "NTQ"
        Me.NTQ.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.NTQ.Properties.Appearance.Options.UseForeColor = True
        Me.NTQ.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.NTQ.Properties.DropDownRows = 4
        Me.NTQ.Properties.Items.AddRange(New Object() {"Tax Qualified", "Non-Tax Qualified"})
        Me.NTQ.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.NTQ.Size = New System.Drawing.Size(140, 20)
        Me.NTQ.TabIndex = 236
        Me.GroupPanel.Controls.Add(Me.sGroup15Percent)
        Me.GroupPanel.Controls.Add(Me.cGroup15Percent)
        Me.GroupPanel.Controls.Add(Me.Group15PercentLabel)
        Me.GroupPanel.Controls.Add(Me.sGroup10Percent)
        Me.GroupPanel.Controls.Add(Me.cGroup10Percent)
        Me.GroupPanel.Controls.Add(Me.Group10PercentLabel)
        Me.GroupPanel.Controls.Add(Me.sGroup5Percent)
        Me.GroupPanel.Controls.Add(Me.cGroup5Percent)
        Me.GroupPanel.Controls.Add(Me.Group5PercentLabel)
        Me.GroupPanel.Controls.Add(Me.sGroupNone)
        Me.GroupPanel.Controls.Add(Me.cGroupNone)
        Me.GroupPanel.Controls.Add(Me.GroupNoneLabel)
        Me.GroupPanel.Controls.Add(Me.sGroupImage)
        Me.GroupPanel.Controls.Add(Me.cGroupImage)
        Me.GroupPanel.Controls.Add(Me.GroupGridButton)
        Me.GroupPanel.Location = New System.Drawing.Point(533, 190)
        Me.GroupPanel.Name = "GroupPanel"
        Me.GroupPanel.Size = New System.Drawing.Size(113, 85)
        Me.GroupPanel.TabIndex = 284
        Me.GroupPanel.Text = "Association"
        Me.sGroup15Percent.Location = New System.Drawing.Point(94, 66)
        Me.sGroup15Percent.Name = "sGroup15Percent"
        Me.sGroup15Percent.Properties.AutoHeight = False
        Me.sGroup15Percent.Properties.Caption = ""
        Me.sGroup15Percent.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sGroup15Percent.Properties.PictureChecked = CType(resources.GetObject("sGroup15Percent.Properties.PictureChecked"), System.Drawing.Image)
        Me.sGroup15Percent.Properties.PictureUnchecked = CType(resources.GetObject("sGroup15Percent.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sGroup15Percent.Properties.RadioGroupIndex = 2
        Me.sGroup15Percent.Size = New System.Drawing.Size(17, 17)
        Me.sGroup15Percent.TabIndex = 122
        Me.sGroup15Percent.TabStop = False
        Me.cGroup15Percent.Location = New System.Drawing.Point(79, 66)
        Me.cGroup15Percent.Name = "cGroup15Percent"
        Me.cGroup15Percent.Properties.AutoHeight = False
        Me.cGroup15Percent.Properties.Caption = ""
        Me.cGroup15Percent.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cGroup15Percent.Properties.PictureChecked = CType(resources.GetObject("cGroup15Percent.Properties.PictureChecked"), System.Drawing.Image)
        Me.cGroup15Percent.Properties.PictureUnchecked = CType(resources.GetObject("cGroup15Percent.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cGroup15Percent.Properties.RadioGroupIndex = 1
        Me.cGroup15Percent.Size = New System.Drawing.Size(17, 17)
        Me.cGroup15Percent.TabIndex = 118
        Me.cGroup15Percent.TabStop = False
        Me.Group15PercentLabel.BackColor = System.Drawing.Color.Transparent
        Me.Group15PercentLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Group15PercentLabel.Location = New System.Drawing.Point(2, 66)
        Me.Group15PercentLabel.Name = "Group15PercentLabel"
        Me.Group15PercentLabel.Size = New System.Drawing.Size(77, 15)
        Me.Group15PercentLabel.TabIndex = 235
        Me.Group15PercentLabel.Text = "15% Discount"
        Me.Group15PercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sGroup10Percent.Location = New System.Drawing.Point(94, 51)
        Me.sGroup10Percent.Name = "sGroup10Percent"
        Me.sGroup10Percent.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sGroup10Percent.Properties.Appearance.Options.UseBackColor = True
        Me.sGroup10Percent.Properties.AutoHeight = False
        Me.sGroup10Percent.Properties.Caption = ""
        Me.sGroup10Percent.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sGroup10Percent.Properties.PictureChecked = CType(resources.GetObject("sGroup10Percent.Properties.PictureChecked"), System.Drawing.Image)
        Me.sGroup10Percent.Properties.PictureUnchecked = CType(resources.GetObject("sGroup10Percent.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sGroup10Percent.Properties.RadioGroupIndex = 2
        Me.sGroup10Percent.Size = New System.Drawing.Size(17, 17)
        Me.sGroup10Percent.TabIndex = 121
        Me.sGroup10Percent.TabStop = False
        Me.cGroup10Percent.Location = New System.Drawing.Point(79, 51)
        Me.cGroup10Percent.Name = "cGroup10Percent"
        Me.cGroup10Percent.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cGroup10Percent.Properties.Appearance.Options.UseBackColor = True
        Me.cGroup10Percent.Properties.AutoHeight = False
        Me.cGroup10Percent.Properties.Caption = ""
        Me.cGroup10Percent.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cGroup10Percent.Properties.PictureChecked = CType(resources.GetObject("cGroup10Percent.Properties.PictureChecked"), System.Drawing.Image)
        Me.cGroup10Percent.Properties.PictureUnchecked = CType(resources.GetObject("cGroup10Percent.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cGroup10Percent.Properties.RadioGroupIndex = 1
        Me.cGroup10Percent.Size = New System.Drawing.Size(17, 17)
        Me.cGroup10Percent.TabIndex = 117
        Me.cGroup10Percent.TabStop = False
        Me.Group10PercentLabel.BackColor = System.Drawing.Color.Transparent
        Me.Group10PercentLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Group10PercentLabel.Location = New System.Drawing.Point(2, 51)
        Me.Group10PercentLabel.Name = "Group10PercentLabel"
        Me.Group10PercentLabel.Size = New System.Drawing.Size(77, 15)
        Me.Group10PercentLabel.TabIndex = 232
        Me.Group10PercentLabel.Text = "10% Discount"
        Me.Group10PercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sGroup5Percent.Location = New System.Drawing.Point(94, 36)
        Me.sGroup5Percent.Name = "sGroup5Percent"
        Me.sGroup5Percent.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sGroup5Percent.Properties.Appearance.Options.UseBackColor = True
        Me.sGroup5Percent.Properties.AutoHeight = False
        Me.sGroup5Percent.Properties.Caption = ""
        Me.sGroup5Percent.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sGroup5Percent.Properties.PictureChecked = CType(resources.GetObject("sGroup5Percent.Properties.PictureChecked"), System.Drawing.Image)
        Me.sGroup5Percent.Properties.PictureUnchecked = CType(resources.GetObject("sGroup5Percent.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sGroup5Percent.Properties.RadioGroupIndex = 2
        Me.sGroup5Percent.Size = New System.Drawing.Size(17, 17)
        Me.sGroup5Percent.TabIndex = 120
        Me.sGroup5Percent.TabStop = False
        Me.cGroup5Percent.Location = New System.Drawing.Point(79, 36)
        Me.cGroup5Percent.Name = "cGroup5Percent"
        Me.cGroup5Percent.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cGroup5Percent.Properties.Appearance.Options.UseBackColor = True
        Me.cGroup5Percent.Properties.AutoHeight = False
        Me.cGroup5Percent.Properties.Caption = ""
        Me.cGroup5Percent.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cGroup5Percent.Properties.PictureChecked = CType(resources.GetObject("cGroup5Percent.Properties.PictureChecked"), System.Drawing.Image)
        Me.cGroup5Percent.Properties.PictureUnchecked = CType(resources.GetObject("cGroup5Percent.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cGroup5Percent.Properties.RadioGroupIndex = 1
        Me.cGroup5Percent.Size = New System.Drawing.Size(17, 17)
        Me.cGroup5Percent.TabIndex = 116
        Me.cGroup5Percent.TabStop = False
        Me.Group5PercentLabel.BackColor = System.Drawing.Color.Transparent
        Me.Group5PercentLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Group5PercentLabel.Location = New System.Drawing.Point(2, 36)
        Me.Group5PercentLabel.Name = "Group5PercentLabel"
        Me.Group5PercentLabel.Size = New System.Drawing.Size(77, 15)
        Me.Group5PercentLabel.TabIndex = 229
        Me.Group5PercentLabel.Text = "5% Discount"
        Me.Group5PercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sGroupNone.EditValue = True
        Me.sGroupNone.Location = New System.Drawing.Point(94, 21)
        Me.sGroupNone.Name = "sGroupNone"
        Me.sGroupNone.Properties.AutoHeight = False
        Me.sGroupNone.Properties.Caption = ""
        Me.sGroupNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sGroupNone.Properties.PictureChecked = CType(resources.GetObject("sGroupNone.Properties.PictureChecked"), System.Drawing.Image)
        Me.sGroupNone.Properties.PictureUnchecked = CType(resources.GetObject("sGroupNone.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.sGroupNone.Properties.RadioGroupIndex = 2
        Me.sGroupNone.Size = New System.Drawing.Size(17, 17)
        Me.sGroupNone.TabIndex = 119
        Me.cGroupNone.EditValue = True
        Me.cGroupNone.Location = New System.Drawing.Point(79, 21)
        Me.cGroupNone.Name = "cGroupNone"
        Me.cGroupNone.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cGroupNone.Properties.Appearance.Options.UseBackColor = True
        Me.cGroupNone.Properties.AutoHeight = False
        Me.cGroupNone.Properties.Caption = ""
        Me.cGroupNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cGroupNone.Properties.PictureChecked = CType(resources.GetObject("cGroupNone.Properties.PictureChecked"), System.Drawing.Image)
        Me.cGroupNone.Properties.PictureUnchecked = CType(resources.GetObject("cGroupNone.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.cGroupNone.Properties.RadioGroupIndex = 1
        Me.cGroupNone.Size = New System.Drawing.Size(17, 17)
        Me.cGroupNone.TabIndex = 115
        Me.GroupNoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.GroupNoneLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupNoneLabel.Location = New System.Drawing.Point(2, 21)
        Me.GroupNoneLabel.Name = "GroupNoneLabel"
        Me.GroupNoneLabel.Size = New System.Drawing.Size(77, 15)
        Me.GroupNoneLabel.TabIndex = 122
        Me.GroupNoneLabel.Text = "None"
        Me.GroupNoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sGroupImage.EditValue = resources.GetObject("sGroupImage.EditValue")
        Me.sGroupImage.Location = New System.Drawing.Point(95, 1)
        Me.sGroupImage.Name = "sGroupImage"
        Me.sGroupImage.Properties.AllowFocused = False
        Me.sGroupImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sGroupImage.Properties.Appearance.Options.UseBackColor = True
        Me.sGroupImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sGroupImage.Size = New System.Drawing.Size(16, 16)
        Me.sGroupImage.TabIndex = 109
        Me.cGroupImage.EditValue = resources.GetObject("cGroupImage.EditValue")
        Me.cGroupImage.Location = New System.Drawing.Point(80, 1)
        Me.cGroupImage.Name = "cGroupImage"
        Me.cGroupImage.Properties.AllowFocused = False
        Me.cGroupImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cGroupImage.Properties.Appearance.Options.UseBackColor = True
        Me.cGroupImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cGroupImage.Size = New System.Drawing.Size(16, 16)
        Me.cGroupImage.TabIndex = 0
        Me.GroupGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GroupGridButton.ImageIndex = 0
        Me.GroupGridButton.ImageList = Me.ImageList1
        Me.GroupGridButton.Location = New System.Drawing.Point(62, 2)
        Me.GroupGridButton.Name = "GroupGridButton"
        Me.GroupGridButton.Size = New System.Drawing.Size(14, 14)
        Me.GroupGridButton.TabIndex = 240
        Me.GroupGridButton.TabStop = False
        Me.GroupGridButton.Visible = False
        Me.tCashImage.EditValue = resources.GetObject("tCashImage.EditValue")
        Me.tCashImage.Location = New System.Drawing.Point(181, 97)
        Me.tCashImage.Name = "tCashImage"
        Me.tCashImage.Properties.AllowFocused = False
        Me.tCashImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tCashImage.Properties.Appearance.Options.UseBackColor = True
        Me.tCashImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tCashImage.Size = New System.Drawing.Size(16, 16)
        Me.tCashImage.TabIndex = 260
        Me.tCashBenefitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.tCashBenefitLabel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tCashBenefitLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tCashBenefitLabel.Location = New System.Drawing.Point(101, 98)
        Me.tCashBenefitLabel.Name = "tCashBenefitLabel"
        Me.tCashBenefitLabel.Size = New System.Drawing.Size(76, 17)
        Me.tCashBenefitLabel.TabIndex = 259
        Me.tCashBenefitLabel.Text = "$8,888,888"
        Me.tCashBenefitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cCashBenefitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cCashBenefitLabel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cCashBenefitLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cCashBenefitLabel.Location = New System.Drawing.Point(101, 62)
        Me.cCashBenefitLabel.Name = "cCashBenefitLabel"
        Me.cCashBenefitLabel.Size = New System.Drawing.Size(76, 17)
        Me.cCashBenefitLabel.TabIndex = 258
        Me.cCashBenefitLabel.Text = "$8,888,888"
        Me.cCashBenefitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sCashImage.EditValue = resources.GetObject("sCashImage.EditValue")
        Me.sCashImage.Location = New System.Drawing.Point(181, 77)
        Me.sCashImage.Name = "sCashImage"
        Me.sCashImage.Properties.AllowFocused = False
        Me.sCashImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sCashImage.Properties.Appearance.Options.UseBackColor = True
        Me.sCashImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sCashImage.Size = New System.Drawing.Size(16, 16)
        Me.sCashImage.TabIndex = 256
        Me.cCashImage.EditValue = resources.GetObject("cCashImage.EditValue")
        Me.cCashImage.Location = New System.Drawing.Point(181, 61)
        Me.cCashImage.Name = "cCashImage"
        Me.cCashImage.Properties.AllowFocused = False
        Me.cCashImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cCashImage.Properties.Appearance.Options.UseBackColor = True
        Me.cCashImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cCashImage.Size = New System.Drawing.Size(16, 16)
        Me.cCashImage.TabIndex = 255
        Me.sCashBenefitLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.sCashBenefitLabel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCashBenefitLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sCashBenefitLabel.Location = New System.Drawing.Point(101, 78)
        Me.sCashBenefitLabel.Name = "sCashBenefitLabel"
        Me.sCashBenefitLabel.Size = New System.Drawing.Size(76, 17)
        Me.sCashBenefitLabel.TabIndex = 257
        Me.sCashBenefitLabel.Text = "$8,888,888"
        Me.sCashBenefitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tPolicyMaxImage.EditValue = resources.GetObject("tPolicyMaxImage.EditValue")
        Me.tPolicyMaxImage.Location = New System.Drawing.Point(81, 97)
        Me.tPolicyMaxImage.Name = "tPolicyMaxImage"
        Me.tPolicyMaxImage.Properties.AllowFocused = False
        Me.tPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.tPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.tPolicyMaxImage.TabIndex = 254
        Me.tPolicyMaxLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.tPolicyMaxLabel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPolicyMaxLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tPolicyMaxLabel.Location = New System.Drawing.Point(1, 98)
        Me.tPolicyMaxLabel.Name = "tPolicyMaxLabel"
        Me.tPolicyMaxLabel.Size = New System.Drawing.Size(76, 17)
        Me.tPolicyMaxLabel.TabIndex = 253
        Me.tPolicyMaxLabel.Text = "$8,888,888"
        Me.tPolicyMaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cPolicyMaxLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cPolicyMaxLabel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cPolicyMaxLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cPolicyMaxLabel.Location = New System.Drawing.Point(1, 62)
        Me.cPolicyMaxLabel.Name = "cPolicyMaxLabel"
        Me.cPolicyMaxLabel.Size = New System.Drawing.Size(76, 17)
        Me.cPolicyMaxLabel.TabIndex = 252
        Me.cPolicyMaxLabel.Text = "$8,888,888"
        Me.cPolicyMaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sPolicyMaxImage.EditValue = resources.GetObject("sPolicyMaxImage.EditValue")
        Me.sPolicyMaxImage.Location = New System.Drawing.Point(81, 77)
        Me.sPolicyMaxImage.Name = "sPolicyMaxImage"
        Me.sPolicyMaxImage.Properties.AllowFocused = False
        Me.sPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.sPolicyMaxImage.TabIndex = 251
    End Sub

End Class
