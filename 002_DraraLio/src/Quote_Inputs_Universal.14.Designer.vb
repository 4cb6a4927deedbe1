Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Me.cPolicyMaxImage.EditValue = resources.GetObject("cPolicyMaxImage.EditValue")
        Me.cPolicyMaxImage.Location = New System.Drawing.Point(81, 61)
        Me.cPolicyMaxImage.Name = "cPolicyMaxImage"
        Me.cPolicyMaxImage.Properties.AllowFocused = False
        Me.cPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.cPolicyMaxImage.TabIndex = 250
        Me.sPolicyMaxLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.sPolicyMaxLabel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sPolicyMaxLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sPolicyMaxLabel.Location = New System.Drawing.Point(1, 78)
        Me.sPolicyMaxLabel.Name = "sPolicyMaxLabel"
        Me.sPolicyMaxLabel.Size = New System.Drawing.Size(76, 17)
        Me.sPolicyMaxLabel.TabIndex = 252
        Me.sPolicyMaxLabel.Text = "$8,888,888"
        Me.sPolicyMaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.MaxTabControl)
        Me.GroupControl1.Controls.Add(Me.CashBenefitDivider)
        Me.GroupControl1.Controls.Add(Me.CashBenefitDivider1)
        Me.GroupControl1.Controls.Add(Me.tCashImage)
        Me.GroupControl1.Controls.Add(Me.tCashBenefitLabel)
        Me.GroupControl1.Controls.Add(Me.cCashBenefitLabel)
        Me.GroupControl1.Controls.Add(Me.sCashImage)
        Me.GroupControl1.Controls.Add(Me.cCashImage)
        Me.GroupControl1.Controls.Add(Me.sCashBenefitLabel)
        Me.GroupControl1.Controls.Add(Me.tPolicyMaxImage)
        Me.GroupControl1.Controls.Add(Me.tPolicyMaxLabel)
        Me.GroupControl1.Controls.Add(Me.cPolicyMaxLabel)
        Me.GroupControl1.Controls.Add(Me.sPolicyMaxImage)
        Me.GroupControl1.Controls.Add(Me.cPolicyMaxImage)
        Me.GroupControl1.Controls.Add(Me.sPolicyMaxLabel)
        Me.GroupControl1.Location = New System.Drawing.Point(4, 268)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(200, 121)
        Me.GroupControl1.TabIndex = 276
        Me.GroupControl1.Text = "Initial Policy Maximums"
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(108, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 15)
        Me.Label2.TabIndex = 265
        Me.Label2.Text = "Cash Benefit"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(8, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 15)
        Me.Label1.TabIndex = 264
        Me.Label1.Text = "Policy Maximum"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaxTabControl.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.MaxTabControl.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.MaxTabControl.Appearance.Options.UseBackColor = True
        Me.MaxTabControl.AppearancePage.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.MaxTabControl.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.MaxTabControl.AppearancePage.Header.Options.UseBackColor = True
        Me.MaxTabControl.AppearancePage.Header.Options.UseForeColor = True
        Me.MaxTabControl.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.MaxTabControl.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxTabControl.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.MaxTabControl.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.MaxTabControl.AppearancePage.HeaderActive.Options.UseFont = True
        Me.MaxTabControl.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.MaxTabControl.AppearancePage.HeaderHotTracked.ForeColor = System.Drawing.Color.Blue
        Me.MaxTabControl.AppearancePage.HeaderHotTracked.Options.UseForeColor = True
        Me.MaxTabControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.MaxTabControl.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.MaxTabControl.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.MaxTabControl.Location = New System.Drawing.Point(0, 19)
        Me.MaxTabControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.MaxTabControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaxTabControl.Name = "MaxTabControl"
        Me.MaxTabControl.SelectedTabPage = Me.XtraTabPage1
        Me.MaxTabControl.Size = New System.Drawing.Size(200, 22)
        Me.MaxTabControl.TabIndex = 263
        Me.MaxTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(196, 0)
        Me.XtraTabPage1.Text = "Total"
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(196, -2)
        Me.XtraTabPage2.Text = "Yearly"
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(196, -2)
        Me.XtraTabPage3.Text = "Monthly"
        Me.CashBenefitDivider.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.CashBenefitDivider.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.CashBenefitDivider.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CashBenefitDivider.Appearance.Options.UseBackColor = True
        Me.CashBenefitDivider.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CashBenefitDivider.Location = New System.Drawing.Point(108, 94)
        Me.CashBenefitDivider.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.CashBenefitDivider.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CashBenefitDivider.Name = "CashBenefitDivider"
        Me.CashBenefitDivider.Size = New System.Drawing.Size(67, 3)
        Me.CashBenefitDivider.TabIndex = 262
        Me.CashBenefitDivider1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.CashBenefitDivider1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.CashBenefitDivider1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CashBenefitDivider1.Appearance.Options.UseBackColor = True
        Me.CashBenefitDivider1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CashBenefitDivider1.Location = New System.Drawing.Point(9, 94)
        Me.CashBenefitDivider1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.CashBenefitDivider1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CashBenefitDivider1.Name = "CashBenefitDivider1"
        Me.CashBenefitDivider1.Size = New System.Drawing.Size(67, 3)
        Me.CashBenefitDivider1.TabIndex = 261
        Me.DisabledStatesPanel.Appearance.BackColor = System.Drawing.Color.Red
        Me.DisabledStatesPanel.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DisabledStatesPanel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.DisabledStatesPanel.Appearance.Options.UseBackColor = True
        Me.DisabledStatesPanel.Controls.Add(Me.DisabledStatesLabel)
        Me.DisabledStatesPanel.Location = New System.Drawing.Point(4, 420)
        Me.DisabledStatesPanel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.DisabledStatesPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DisabledStatesPanel.Name = "DisabledStatesPanel"
        Me.DisabledStatesPanel.Size = New System.Drawing.Size(888, 28)
        Me.DisabledStatesPanel.TabIndex = 289
        Me.DisabledStatesLabel.BackColor = System.Drawing.Color.Transparent
        Me.DisabledStatesLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DisabledStatesLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DisabledStatesLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisabledStatesLabel.ForeColor = System.Drawing.Color.White
        Me.DisabledStatesLabel.Location = New System.Drawing.Point(3, 3)
        Me.DisabledStatesLabel.Name = "DisabledStatesLabel"
        Me.DisabledStatesLabel.Size = New System.Drawing.Size(882, 22)
        Me.DisabledStatesLabel.TabIndex = 277
        Me.DisabledStatesLabel.Text = "Assured Solutions and Assured Solutions Plus are no longer available for sale in " & _
            "this state.  Please contact your marketing office for new software."
        Me.DisabledStatesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 3000
        Me.Timer2.Interval = 250
        Me.GroupControl2.Controls.Add(Me.tPremiumOldImage)
        Me.GroupControl2.Controls.Add(Me.tPremiumOld)
        Me.GroupControl2.Controls.Add(Me.sPremiumOldImage)
        Me.GroupControl2.Controls.Add(Me.sPremiumOld)
        Me.GroupControl2.Controls.Add(Me.cPremiumOldImage)
        Me.GroupControl2.Controls.Add(Me.cPremiumOld)
        Me.GroupControl2.Location = New System.Drawing.Point(772, 268)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(120, 120)
        Me.GroupControl2.TabIndex = 290
        Me.GroupControl2.Text = "Old Rate"
        Me.tPremiumOldImage.EditValue = resources.GetObject("tPremiumOldImage.EditValue")
        Me.tPremiumOldImage.Location = New System.Drawing.Point(101, 73)
        Me.tPremiumOldImage.Name = "tPremiumOldImage"
        Me.tPremiumOldImage.Properties.AllowFocused = False
        Me.tPremiumOldImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tPremiumOldImage.Properties.Appearance.Options.UseBackColor = True
        Me.tPremiumOldImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tPremiumOldImage.Size = New System.Drawing.Size(16, 16)
        Me.tPremiumOldImage.TabIndex = 5
        Me.tPremiumOld.EditValue = "$999,999.99"
        Me.tPremiumOld.Location = New System.Drawing.Point(9, 70)
        Me.tPremiumOld.Name = "tPremiumOld"
        Me.tPremiumOld.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tPremiumOld.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tPremiumOld.Properties.Appearance.Options.UseFont = True
        Me.tPremiumOld.Properties.Appearance.Options.UseForeColor = True
        Me.tPremiumOld.Properties.Appearance.Options.UseTextOptions = True
        Me.tPremiumOld.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tPremiumOld.Properties.AutoHeight = False
        Me.tPremiumOld.Properties.DisplayFormat.FormatString = "c2"
        Me.tPremiumOld.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.tPremiumOld.Properties.ReadOnly = True
        Me.tPremiumOld.Size = New System.Drawing.Size(92, 23)
        Me.tPremiumOld.TabIndex = 4
        Me.tPremiumOld.TabStop = False
        Me.sPremiumOldImage.EditValue = resources.GetObject("sPremiumOldImage.EditValue")
        Me.sPremiumOldImage.Location = New System.Drawing.Point(101, 49)
        Me.sPremiumOldImage.Name = "sPremiumOldImage"
        Me.sPremiumOldImage.Properties.AllowFocused = False
        Me.sPremiumOldImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPremiumOldImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPremiumOldImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPremiumOldImage.Size = New System.Drawing.Size(16, 16)
        Me.sPremiumOldImage.TabIndex = 3
        Me.sPremiumOld.EditValue = "$999,999.99"
        Me.sPremiumOld.Location = New System.Drawing.Point(9, 46)
        Me.sPremiumOld.Name = "sPremiumOld"
        Me.sPremiumOld.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sPremiumOld.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sPremiumOld.Properties.Appearance.Options.UseFont = True
        Me.sPremiumOld.Properties.Appearance.Options.UseForeColor = True
        Me.sPremiumOld.Properties.Appearance.Options.UseTextOptions = True
        Me.sPremiumOld.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sPremiumOld.Properties.AutoHeight = False
        Me.sPremiumOld.Properties.DisplayFormat.FormatString = "c2"
        Me.sPremiumOld.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sPremiumOld.Properties.ReadOnly = True
        Me.sPremiumOld.Size = New System.Drawing.Size(92, 23)
        Me.sPremiumOld.TabIndex = 2
        Me.sPremiumOld.TabStop = False
        Me.cPremiumOldImage.EditValue = resources.GetObject("cPremiumOldImage.EditValue")
        Me.cPremiumOldImage.Location = New System.Drawing.Point(101, 29)
        Me.cPremiumOldImage.Name = "cPremiumOldImage"
        Me.cPremiumOldImage.Properties.AllowFocused = False
        Me.cPremiumOldImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPremiumOldImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPremiumOldImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPremiumOldImage.Size = New System.Drawing.Size(16, 16)
        Me.cPremiumOldImage.TabIndex = 1
        Me.cPremiumOld.EditValue = "$999,999.99"
        Me.cPremiumOld.Location = New System.Drawing.Point(9, 26)
        Me.cPremiumOld.Name = "cPremiumOld"
        Me.cPremiumOld.Properties.AllowFocused = False
        Me.cPremiumOld.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cPremiumOld.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cPremiumOld.Properties.Appearance.Options.UseFont = True
        Me.cPremiumOld.Properties.Appearance.Options.UseForeColor = True
        Me.cPremiumOld.Properties.Appearance.Options.UseTextOptions = True
        Me.cPremiumOld.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cPremiumOld.Properties.AutoHeight = False
        Me.cPremiumOld.Properties.DisplayFormat.FormatString = "c2"
        Me.cPremiumOld.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cPremiumOld.Properties.ReadOnly = True
        Me.cPremiumOld.Size = New System.Drawing.Size(92, 23)
        Me.cPremiumOld.TabIndex = 0
        Me.cPremiumOld.TabStop = False
        Me.CheckButton2.AllowFocus = False
        Me.CheckButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton2.Appearance.Options.UseBackColor = True
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton2.GroupIndex = 44
        Me.CheckButton2.Location = New System.Drawing.Point(774, 366)
        Me.CheckButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.CheckButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(116, 22)
        Me.CheckButton2.TabIndex = 291
        Me.CheckButton2.TabStop = False
        Me.CheckButton2.Text = "Print Old Rates"
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.Controls.Add(Me.CheckButton2)
        Me.Controls.Add(Me.CheckButton1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.DisabledStatesPanel)
        Me.Controls.Add(Me.ErrorPanel)
        Me.Controls.Add(Me.PremiumsPanel)
        Me.Controls.Add(Me.OtherBenefitsPanel)
        Me.Controls.Add(Me.SurvivePanel)
        Me.Controls.Add(Me.SpouseBenefitsPanel)
        Me.Controls.Add(Me.IndemnityPanel)
        Me.Controls.Add(Me.ModePanel)
        Me.Controls.Add(Me.RopPanel)
        Me.Controls.Add(Me.InflationPanel)
        Me.Controls.Add(Me.PayPeriodPanel)
        Me.Controls.Add(Me.RgPanel)
        Me.Controls.Add(Me.HhcPanel)
        Me.Controls.Add(Me.ElimPanel)
        Me.Controls.Add(Me.BenefitPanel)
        Me.Controls.Add(Me.DailyBenefitPanel)
        Me.Controls.Add(Me.RateclassPanel)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.StatePanel)
        Me.Controls.Add(Me.GroupPanel)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.ClientSpouseImage)
        Me.Controls.Add(Me.CensusImage)
        Me.Controls.Add(Me.SpouseImage)
        Me.Controls.Add(Me.ClientImage)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "Quote_Inputs_Universal"
        Me.Size = New System.Drawing.Size(892, 496)
        CType(Me.ErrorPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ErrorPanel.ResumeLayout(False)
        CType(Me.PremiumsPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PremiumsPanel.ResumeLayout(False)
        CType(Me.tPremiumImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tPremium.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPremiumImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPremium.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPremiumImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPremium.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherBenefitsPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OtherBenefitsPanel.ResumeLayout(False)
        CType(Me.sPartnership.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPartnership.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sWar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cWar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSbpn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSbpn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRestore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRestore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInjury.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInjury.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOtherBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cOtherBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurvivePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SurvivePanel.ResumeLayout(False)
        CType(Me.sSurviveYears10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSurviveYears10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSurviveYears8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSurviveYears8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSurviveYears7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSurviveYears7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSurviveNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSurviveNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSurviveImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSurviveImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientSpouseImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CensusImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpouseImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpouseBenefitsPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpouseBenefitsPanel.ResumeLayout(False)
        CType(Me.sSecurity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSecurity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSsb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSsb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSpouseBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSpouseBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IndemnityPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IndemnityPanel.ResumeLayout(False)
        CType(Me.sIndemnityNhfAlfHhc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cIndemnityNhfAlfHhc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIndemnityNhfAlf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cIndemnityNhfAlf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIndemnityNhfOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cIndemnityNhfOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIndemnityNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cIndemnityNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIndemnityImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cIndemnityImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModePanel.ResumeLayout(False)
        CType(Me.modeOther.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sModeMonthly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cModeMonthly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sModeQuarterly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cModeQuarterly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sModeSemiAnnual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cModeSemiAnnual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sModeAnnual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cModeAnnual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sModeImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cModeImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RopPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RopPanel.ResumeLayout(False)
        CType(Me.sRopBeforeAge65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRopBeforeAge65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRopLessClaims.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRopLessClaims.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRopFull.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRopFull.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRopNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRopNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRopImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRopImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InflationPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InflationPanel.ResumeLayout(False)
        CType(Me.sInflationNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationGPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationGPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationSimple5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationSimple5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationCompound5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationCompound5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationCompound45.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationCompound45.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationCompound4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationCompound4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationCompound35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationCompound35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationCompound3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationCompound3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationCompound25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationCompound25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationYears10Compound5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationYears10Compound5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationYears20Compound5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationYears20Compound5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationStepRate5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationStepRate5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationStepRate4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationStepRate4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationStepRate3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationStepRate3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InflationDivider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InflationDivider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayPeriodPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PayPeriodPanel.ResumeLayout(False)
        CType(Me.sPayPeriodPayto65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPayPeriodPayto65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPayPeriodPay20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPayPeriodPay20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPayPeriodPay10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPayPeriodPay10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPayPeriodLifetime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPayPeriodLifetime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPayPeriodImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPayPeriodImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RgPanel.ResumeLayout(False)
        CType(Me.sRgBuiltIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRgYears10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRgYears10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRgYears9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRgYears9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRgYears8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRgYears8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRgYears7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRgYears7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRgYears6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRgYears6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRgYears5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRgYears5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRgNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRgNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRgImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRgImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRgBuiltIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRgYears3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRgYears3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HhcPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HhcPanel.ResumeLayout(False)
        CType(Me.sMonthlyHhc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMonthlyHhc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPsb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPsb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sHhcImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cHhcImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sZeroDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sZeroDayAlways.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cZeroDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cZeroDayAlways.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCFBI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cCFBI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCashAlways.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cCashAlways.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElimPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElimPanel.ResumeLayout(False)
        CType(Me.sElimDays365.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays365.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays180.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays180.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays100.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays100.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays90.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays90.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays60.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays60.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BenefitPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BenefitPanel.ResumeLayout(False)
        CType(Me.sBenefitUnlimited.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cBenefitUnlimited.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBenefitYears8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cBenefitYears8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBenefitYears6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cBenefitYears6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBenefitYears5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cBenefitYears5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBenefitYears4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cBenefitYears4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBenefitYears3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cBenefitYears3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBenefitYears2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cBenefitYears2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBenefitImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cBenefitImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailyBenefitPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DailyBenefitPanel.ResumeLayout(False)
        CType(Me.sAlf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cAlf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sHhc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cHhc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNhf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cNhf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDailyBenefitImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cDailyBenefitImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateclassPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RateclassPanel.ResumeLayout(False)
        CType(Me.sRateclassClassII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRateclassClassII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRateclassClassI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRateclassClassI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRateclassClassSelect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRateclassClassSelect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRateclassClassPreferred.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRateclassClassPreferred.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRateclassImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRateclassImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        CType(Me.sAge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cAge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClientImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cClientImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Married.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatePanel.ResumeLayout(False)
        CType(Me.Product.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.State.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NTQ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel.ResumeLayout(False)
        CType(Me.sGroup15Percent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cGroup15Percent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGroup10Percent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cGroup10Percent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGroup5Percent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cGroup5Percent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGroupNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cGroupNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGroupImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cGroupImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tCashImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCashImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cCashImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.MaxTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MaxTabControl.ResumeLayout(False)
        CType(Me.CashBenefitDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashBenefitDivider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisabledStatesPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisabledStatesPanel.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.tPremiumOldImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tPremiumOld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPremiumOldImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPremiumOld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPremiumOldImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPremiumOld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
