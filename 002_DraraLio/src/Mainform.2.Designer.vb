Partial Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mainform))
        Me.Bdc = New DevExpress.XtraBars.DefaultBarAndDockingController(Me.components)
        Me.Dm = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.dpGrid = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel7_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.dpNavigate = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel6_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.tlQuotes = New DevExpress.XtraTreeList.TreeList
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.SelectAllQuotes = New System.Windows.Forms.Label
        Me.SelectOneQuote = New System.Windows.Forms.Label
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.sbQuoteAdd = New DevExpress.XtraEditors.SimpleButton
        Me.ImagesSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.sbQuoteDelete = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.ImagesLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.RememberAgentCheckbox = New DevExpress.XtraEditors.CheckEdit
        Me.aFullname = New DevExpress.XtraEditors.ButtonEdit
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.sPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit
        Me.cPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.cFullName = New DevExpress.XtraEditors.TextEdit
        Me.sFullName = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl
        Me.TabPageQuote = New DevExpress.XtraTab.XtraTabPage
        Me.Quote_Inputs_Universal1 = New DraraLio.Quote_Inputs_Universal
        Me.TabPageCouple = New DevExpress.XtraTab.XtraTabPage
        Me.TabPageGroup = New DevExpress.XtraTab.XtraTabPage
        Me.TabPageAgent = New DevExpress.XtraTab.XtraTabPage
        Me.TabPageCensus = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.Bm = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barMenu = New DevExpress.XtraBars.Bar
        Me.miFile = New DevExpress.XtraBars.BarSubItem
        Me.miNew = New DevExpress.XtraBars.BarButtonItem
        Me.miOpen = New DevExpress.XtraBars.BarButtonItem
        Me.miSave = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.miPageSetup = New DevExpress.XtraBars.BarButtonItem
        Me.miPrintPreview = New DevExpress.XtraBars.BarButtonItem
        Me.miPrint = New DevExpress.XtraBars.BarButtonItem
        Me.miSendTo = New DevExpress.XtraBars.BarSubItem
        Me.miMailRecipient = New DevExpress.XtraBars.BarButtonItem
        Me.miPdfFile = New DevExpress.XtraBars.BarButtonItem
        Me.miRecent = New DevExpress.XtraBars.BarListItem
        Me.miExit = New DevExpress.XtraBars.BarButtonItem
        Me.miEdit = New DevExpress.XtraBars.BarSubItem
        Me.miUndo = New DevExpress.XtraBars.BarButtonItem
        Me.miRedo = New DevExpress.XtraBars.BarButtonItem
        Me.miCut = New DevExpress.XtraBars.BarButtonItem
        Me.miCopy = New DevExpress.XtraBars.BarButtonItem
        Me.miPaste = New DevExpress.XtraBars.BarButtonItem
        Me.miDelete = New DevExpress.XtraBars.BarButtonItem
        Me.miSelectAll = New DevExpress.XtraBars.BarButtonItem
        Me.miFind = New DevExpress.XtraBars.BarButtonItem
        Me.miView = New DevExpress.XtraBars.BarSubItem
        Me.miQuotes = New DevExpress.XtraBars.BarSubItem
        Me.miTools = New DevExpress.XtraBars.BarSubItem
        Me.miDebug = New DevExpress.XtraBars.BarSubItem
        Me.DebugInputOutputButton = New DevExpress.XtraBars.BarButtonItem
        Me.DumpCoreRatesButton = New DevExpress.XtraBars.BarButtonItem
        Me.GenerateRateTableButton = New DevExpress.XtraBars.BarButtonItem
        Me.ThemesBarSubItem = New DevExpress.XtraBars.BarSubItem
        Me.BarListItem1 = New DevExpress.XtraBars.BarListItem
        Me.miHelp = New DevExpress.XtraBars.BarSubItem
        Me.miAbout = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.barStatus = New DevExpress.XtraBars.Bar
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.barStandard = New DevExpress.XtraBars.Bar
        Me.biNew = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biOpen = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biPrint = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biPrintPreview = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biMailRecipient = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biPdfFile = New DevExpress.XtraBars.BarLargeButtonItem
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barEdit = New DevExpress.XtraBars.Bar
        Me.biCut = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biCopy = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biPaste = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biDelete = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biUndo = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biRedo = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biSelectAll = New DevExpress.XtraBars.BarLargeButtonItem
        Me.biFind = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.dlf = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mainPanel = New DevExpress.XtraEditors.PanelControl
        Me.TabControlBackgroundImages = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SavePdfDialog = New System.Windows.Forms.SaveFileDialog
        CType(Me.Bdc.Controller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dpGrid.SuspendLayout()
        Me.DockPanel7_Container.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dpNavigate.SuspendLayout()
        Me.DockPanel6_Container.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.tlQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.RememberAgentCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aFullname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.sPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabPageQuote.SuspendLayout()
        CType(Me.Bm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainPanel.SuspendLayout()
        CType(Me.TabControlBackgroundImages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bdc
        '
        Me.Bdc.Controller.AppearancesBar.StatusBar.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Bdc.Controller.AppearancesBar.StatusBar.Options.UseForeColor = True
        Me.Bdc.Controller.LookAndFeel.SkinName = "AimSkin"
        Me.Bdc.Controller.LookAndFeel.UseWindowsXPTheme = True
        Me.Bdc.Controller.PaintStyleName = "WindowsXP"
        '
        'Dm
        '
        Me.Dm.DockingOptions.HideImmediatelyOnAutoHide = True
        Me.Dm.DockingOptions.ShowCloseButton = False
        Me.Dm.Form = Me
        Me.Dm.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.dpGrid})
        Me.Dm.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.dpNavigate})
        Me.Dm.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar"})
        '
        'dpGrid
        '
        Me.dpGrid.Controls.Add(Me.DockPanel7_Container)
        Me.dpGrid.Dock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.dpGrid.FloatVertical = True
        Me.dpGrid.ID = New System.Guid("17da8a96-fdb3-4380-a310-1a25e3ad63fc")
        Me.dpGrid.Location = New System.Drawing.Point(0, 335)
        Me.dpGrid.Name = "dpGrid"
        Me.dpGrid.OriginalSize = New System.Drawing.Size(0, 0)
        Me.dpGrid.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.dpGrid.SavedIndex = 0
        Me.dpGrid.Size = New System.Drawing.Size(992, 268)
        Me.dpGrid.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Bottom
        Me.dpGrid.Text = "Grid"
        Me.dpGrid.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel7_Container
        '
        Me.DockPanel7_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel7_Container.Location = New System.Drawing.Point(3, 21)
        Me.DockPanel7_Container.Name = "DockPanel7_Container"
        Me.DockPanel7_Container.Size = New System.Drawing.Size(986, 244)
        Me.DockPanel7_Container.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(986, 244)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoSelectAllInEditor = False
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsSelection.InvertSelection = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "GridColumn3"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "GridColumn4"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "GridColumn5"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "GridColumn6"
        Me.GridColumn6.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "GridColumn6"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "GridColumn7"
        Me.GridColumn7.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "GridColumn7"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "GridColumn8"
        Me.GridColumn8.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "GridColumn8"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "GridColumn9"
        Me.GridColumn9.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "GridColumn9"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "GridColumn10"
        Me.GridColumn10.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "GridColumn10"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "GridColumn11"
        Me.GridColumn11.DisplayFormat.FormatString = "#,##0.00"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "GridColumn11"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        '
        'dpNavigate
        '
        Me.dpNavigate.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.dpNavigate.Appearance.Options.UseBackColor = True
        Me.dpNavigate.Controls.Add(Me.DockPanel6_Container)
        Me.dpNavigate.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.dpNavigate.ID = New System.Guid("e3cca51c-8785-401d-84c2-6a67a8d8e2ba")
        Me.dpNavigate.Location = New System.Drawing.Point(0, 58)
        Me.dpNavigate.Name = "dpNavigate"
        Me.dpNavigate.OriginalSize = New System.Drawing.Size(200, 200)
        Me.dpNavigate.Size = New System.Drawing.Size(200, 492)
        Me.dpNavigate.TabText = "Move your mouse here to select the Client and Quotes"
        Me.dpNavigate.Text = "Select Client and Quotes"
        '
        'DockPanel6_Container
        '
        Me.DockPanel6_Container.Controls.Add(Me.PanelControl1)
        Me.DockPanel6_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel6_Container.Location = New System.Drawing.Point(3, 21)
        Me.DockPanel6_Container.Name = "DockPanel6_Container"
        Me.DockPanel6_Container.Size = New System.Drawing.Size(194, 468)
        Me.DockPanel6_Container.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.PanelControl7)
        Me.PanelControl1.Controls.Add(Me.PanelControl5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(194, 468)
        Me.PanelControl1.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.PanelControl4)
        Me.PanelControl2.Controls.Add(Me.PanelControl6)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 240)
        Me.PanelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(194, 228)
        Me.PanelControl2.TabIndex = 3
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.tlQuotes)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 59)
        Me.PanelControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(194, 151)
        Me.PanelControl4.TabIndex = 244
        '
        'tlQuotes
        '
        Me.tlQuotes.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.tlQuotes.Appearance.Empty.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tlQuotes.Appearance.Empty.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.tlQuotes.Appearance.Empty.Options.UseBackColor = True
        Me.tlQuotes.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tlQuotes.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.tlQuotes.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.tlQuotes.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.tlQuotes.Appearance.FocusedRow.Options.UseBackColor = True
        Me.tlQuotes.Appearance.FocusedRow.Options.UseForeColor = True
        Me.tlQuotes.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tlQuotes.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.tlQuotes.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.tlQuotes.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.tlQuotes.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.tlQuotes.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.tlQuotes.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tlQuotes.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.tlQuotes.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.tlQuotes.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.tlQuotes.Appearance.SelectedRow.Options.UseBackColor = True
        Me.tlQuotes.Appearance.SelectedRow.Options.UseForeColor = True
        Me.tlQuotes.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.tlQuotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlQuotes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.tlQuotes.Location = New System.Drawing.Point(0, 0)
        Me.tlQuotes.LookAndFeel.SkinName = "AimSkin"
        Me.tlQuotes.Name = "tlQuotes"
        Me.tlQuotes.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.tlQuotes.OptionsSelection.MultiSelect = True
        Me.tlQuotes.OptionsView.ShowIndentAsRowStyle = True
        Me.tlQuotes.OptionsView.ShowRoot = False
        Me.tlQuotes.Size = New System.Drawing.Size(194, 151)
        Me.tlQuotes.TabIndex = 8
        '
        'PanelControl6
        '
        Me.PanelControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PanelControl6.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PanelControl6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.PanelControl6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl6.Appearance.Options.UseBackColor = True
        Me.PanelControl6.Appearance.Options.UseBorderColor = True
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl6.Controls.Add(Me.SelectAllQuotes)
        Me.PanelControl6.Controls.Add(Me.SelectOneQuote)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl6.Location = New System.Drawing.Point(0, 210)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(194, 18)
        Me.PanelControl6.TabIndex = 245
        '
        'SelectAllQuotes
        '
        Me.SelectAllQuotes.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllQuotes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectAllQuotes.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SelectAllQuotes.ForeColor = System.Drawing.Color.Blue
        Me.SelectAllQuotes.Location = New System.Drawing.Point(72, 2)
        Me.SelectAllQuotes.Name = "SelectAllQuotes"
        Me.SelectAllQuotes.Size = New System.Drawing.Size(51, 14)
        Me.SelectAllQuotes.TabIndex = 0
        Me.SelectAllQuotes.Text = "Select All"
        '
        'SelectOneQuote
        '
        Me.SelectOneQuote.BackColor = System.Drawing.Color.Transparent
        Me.SelectOneQuote.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectOneQuote.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SelectOneQuote.ForeColor = System.Drawing.Color.Blue
        Me.SelectOneQuote.Location = New System.Drawing.Point(128, 2)
        Me.SelectOneQuote.Name = "SelectOneQuote"
        Me.SelectOneQuote.Size = New System.Drawing.Size(65, 14)
        Me.SelectOneQuote.TabIndex = 0
        Me.SelectOneQuote.Text = "Select None"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.PanelControl3.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.PanelControl3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.sbQuoteAdd)
        Me.PanelControl3.Controls.Add(Me.sbQuoteDelete)
        Me.PanelControl3.Controls.Add(Me.SimpleButton3)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.LookAndFeel.SkinName = "AimSkin"
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(194, 59)
        Me.PanelControl3.TabIndex = 7
        '
        'sbQuoteAdd
        '
        Me.sbQuoteAdd.AllowFocus = False
        Me.sbQuoteAdd.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.sbQuoteAdd.Appearance.BorderColor = System.Drawing.Color.Blue
        Me.sbQuoteAdd.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sbQuoteAdd.Appearance.Options.UseBackColor = True
        Me.sbQuoteAdd.Appearance.Options.UseBorderColor = True
        Me.sbQuoteAdd.Appearance.Options.UseForeColor = True
        Me.sbQuoteAdd.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.sbQuoteAdd.ImageIndex = 19
        Me.sbQuoteAdd.ImageList = Me.ImagesSmall
        Me.sbQuoteAdd.Location = New System.Drawing.Point(5, 33)
        Me.sbQuoteAdd.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sbQuoteAdd.Name = "sbQuoteAdd"
        Me.sbQuoteAdd.Size = New System.Drawing.Size(116, 22)
        Me.sbQuoteAdd.TabIndex = 7
        Me.sbQuoteAdd.Text = "Add/Copy Current"
        '
        'ImagesSmall
        '
        Me.ImagesSmall.ImageStream = CType(resources.GetObject("ImagesSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagesSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagesSmall.Images.SetKeyName(0, "")
        Me.ImagesSmall.Images.SetKeyName(1, "")
        Me.ImagesSmall.Images.SetKeyName(2, "")
        Me.ImagesSmall.Images.SetKeyName(3, "")
        Me.ImagesSmall.Images.SetKeyName(4, "")
        Me.ImagesSmall.Images.SetKeyName(5, "")
        Me.ImagesSmall.Images.SetKeyName(6, "")
        Me.ImagesSmall.Images.SetKeyName(7, "")
        Me.ImagesSmall.Images.SetKeyName(8, "")
        Me.ImagesSmall.Images.SetKeyName(9, "")
        Me.ImagesSmall.Images.SetKeyName(10, "")
        Me.ImagesSmall.Images.SetKeyName(11, "")
        Me.ImagesSmall.Images.SetKeyName(12, "")
        Me.ImagesSmall.Images.SetKeyName(13, "")
        Me.ImagesSmall.Images.SetKeyName(14, "")
        Me.ImagesSmall.Images.SetKeyName(15, "")
        Me.ImagesSmall.Images.SetKeyName(16, "")
        Me.ImagesSmall.Images.SetKeyName(17, "")
        Me.ImagesSmall.Images.SetKeyName(18, "")
        Me.ImagesSmall.Images.SetKeyName(19, "")
        Me.ImagesSmall.Images.SetKeyName(20, "")
        Me.ImagesSmall.Images.SetKeyName(21, "")
        Me.ImagesSmall.Images.SetKeyName(22, "")
        Me.ImagesSmall.Images.SetKeyName(23, "")
        Me.ImagesSmall.Images.SetKeyName(24, "")
        '
        'sbQuoteDelete
        '
        Me.sbQuoteDelete.AllowFocus = False
        Me.sbQuoteDelete.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.sbQuoteDelete.Appearance.BorderColor = System.Drawing.Color.Blue
        Me.sbQuoteDelete.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sbQuoteDelete.Appearance.Options.UseBackColor = True
        Me.sbQuoteDelete.Appearance.Options.UseBorderColor = True
        Me.sbQuoteDelete.Appearance.Options.UseForeColor = True
        Me.sbQuoteDelete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.sbQuoteDelete.ImageIndex = 20
        Me.sbQuoteDelete.ImageList = Me.ImagesSmall
        Me.sbQuoteDelete.Location = New System.Drawing.Point(125, 33)
        Me.sbQuoteDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sbQuoteDelete.Name = "sbQuoteDelete"
        Me.sbQuoteDelete.Size = New System.Drawing.Size(61, 22)
        Me.sbQuoteDelete.TabIndex = 6
        Me.sbQuoteDelete.Text = "Delete"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.AllowFocus = False
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton3.ImageIndex = 18
        Me.SimpleButton3.ImageList = Me.ImagesLarge
        Me.SimpleButton3.Location = New System.Drawing.Point(0, 0)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(194, 30)
        Me.SimpleButton3.TabIndex = 12
        Me.SimpleButton3.Text = "Quotes for this Client"
        '
        'ImagesLarge
        '
        Me.ImagesLarge.ImageStream = CType(resources.GetObject("ImagesLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagesLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagesLarge.Images.SetKeyName(0, "")
        Me.ImagesLarge.Images.SetKeyName(1, "")
        Me.ImagesLarge.Images.SetKeyName(2, "")
        Me.ImagesLarge.Images.SetKeyName(3, "")
        Me.ImagesLarge.Images.SetKeyName(4, "")
        Me.ImagesLarge.Images.SetKeyName(5, "")
        Me.ImagesLarge.Images.SetKeyName(6, "")
        Me.ImagesLarge.Images.SetKeyName(7, "")
        Me.ImagesLarge.Images.SetKeyName(8, "")
        Me.ImagesLarge.Images.SetKeyName(9, "")
        Me.ImagesLarge.Images.SetKeyName(10, "")
        Me.ImagesLarge.Images.SetKeyName(11, "")
        Me.ImagesLarge.Images.SetKeyName(12, "")
        Me.ImagesLarge.Images.SetKeyName(13, "")
        Me.ImagesLarge.Images.SetKeyName(14, "")
        Me.ImagesLarge.Images.SetKeyName(15, "")
        Me.ImagesLarge.Images.SetKeyName(16, "")
        Me.ImagesLarge.Images.SetKeyName(17, "")
        Me.ImagesLarge.Images.SetKeyName(18, "")
        Me.ImagesLarge.Images.SetKeyName(19, "")
        Me.ImagesLarge.Images.SetKeyName(20, "")
        Me.ImagesLarge.Images.SetKeyName(21, "")
        Me.ImagesLarge.Images.SetKeyName(22, "")
        Me.ImagesLarge.Images.SetKeyName(23, "")
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PanelControl7.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.PanelControl7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.PanelControl7.Appearance.Options.UseBackColor = True
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.RememberAgentCheckbox)
        Me.PanelControl7.Controls.Add(Me.aFullname)
        Me.PanelControl7.Controls.Add(Me.SimpleButton2)
        Me.PanelControl7.Controls.Add(Me.Label5)
        Me.PanelControl7.Controls.Add(Me.PictureEdit1)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 124)
        Me.PanelControl7.LookAndFeel.SkinName = "AimSkin"
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(194, 116)
        Me.PanelControl7.TabIndex = 2
        '
        'RememberAgentCheckbox
        '
        Me.RememberAgentCheckbox.Location = New System.Drawing.Point(26, 86)
        Me.RememberAgentCheckbox.Name = "RememberAgentCheckbox"
        Me.RememberAgentCheckbox.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RememberAgentCheckbox.Properties.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.RememberAgentCheckbox.Properties.Appearance.Options.UseBackColor = True
        Me.RememberAgentCheckbox.Properties.Appearance.Options.UseForeColor = True
        Me.RememberAgentCheckbox.Properties.AutoHeight = False
        Me.RememberAgentCheckbox.Properties.Caption = "Remember for next Client"
        Me.RememberAgentCheckbox.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.RememberAgentCheckbox.Properties.PictureChecked = CType(resources.GetObject("RememberAgentCheckbox.Properties.PictureChecked"), System.Drawing.Image)
        Me.RememberAgentCheckbox.Properties.PictureUnchecked = CType(resources.GetObject("RememberAgentCheckbox.Properties.PictureUnchecked"), System.Drawing.Image)
        Me.RememberAgentCheckbox.Size = New System.Drawing.Size(152, 19)
        Me.RememberAgentCheckbox.TabIndex = 256
        Me.RememberAgentCheckbox.TabStop = False
        '
        'aFullname
        '
        Me.aFullname.EditValue = ""
        Me.aFullname.Location = New System.Drawing.Point(28, 60)
        Me.aFullname.Name = "aFullname"
        Me.aFullname.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.aFullname.Size = New System.Drawing.Size(152, 20)
        Me.aFullname.TabIndex = 255
        Me.aFullname.ToolTip = "Enter the Agent name or click the button to select an existing Agent."
        '
        'SimpleButton2
        '
        Me.SimpleButton2.AllowFocus = False
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton2.ImageIndex = 15
        Me.SimpleButton2.ImageList = Me.ImagesLarge
        Me.SimpleButton2.Location = New System.Drawing.Point(0, 0)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(194, 30)
        Me.SimpleButton2.TabIndex = 12
        Me.SimpleButton2.Text = "Agent for this Client"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(28, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Full Name (First Middle Last)"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(8, 60)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(16, 16)
        Me.PictureEdit1.TabIndex = 253
        '
        'PanelControl5
        '
        Me.PanelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PanelControl5.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.PanelControl5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.PanelControl5.Appearance.Options.UseBackColor = True
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.sPolicyMaxImage)
        Me.PanelControl5.Controls.Add(Me.cPolicyMaxImage)
        Me.PanelControl5.Controls.Add(Me.SimpleButton1)
        Me.PanelControl5.Controls.Add(Me.cFullName)
        Me.PanelControl5.Controls.Add(Me.sFullName)
        Me.PanelControl5.Controls.Add(Me.Label1)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.LookAndFeel.SkinName = "AimSkin"
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(194, 124)
        Me.PanelControl5.TabIndex = 1
        '
        'sPolicyMaxImage
        '
        Me.sPolicyMaxImage.EditValue = CType(resources.GetObject("sPolicyMaxImage.EditValue"), Object)
        Me.sPolicyMaxImage.Location = New System.Drawing.Point(8, 84)
        Me.sPolicyMaxImage.Name = "sPolicyMaxImage"
        Me.sPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.sPolicyMaxImage.TabIndex = 253
        '
        'cPolicyMaxImage
        '
        Me.cPolicyMaxImage.EditValue = CType(resources.GetObject("cPolicyMaxImage.EditValue"), Object)
        Me.cPolicyMaxImage.Location = New System.Drawing.Point(8, 60)
        Me.cPolicyMaxImage.Name = "cPolicyMaxImage"
        Me.cPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.cPolicyMaxImage.TabIndex = 252
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowFocus = False
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.ImageIndex = 16
        Me.SimpleButton1.ImageList = Me.ImagesLarge
        Me.SimpleButton1.Location = New System.Drawing.Point(0, 0)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(194, 30)
        Me.SimpleButton1.TabIndex = 12
        Me.SimpleButton1.Text = "Current Client"
        '
        'cFullName
        '
        Me.cFullName.EditValue = ""
        Me.cFullName.Location = New System.Drawing.Point(28, 60)
        Me.cFullName.Name = "cFullName"
        Me.cFullName.Size = New System.Drawing.Size(152, 20)
        Me.cFullName.TabIndex = 7
        '
        'sFullName
        '
        Me.sFullName.EditValue = ""
        Me.sFullName.Location = New System.Drawing.Point(28, 84)
        Me.sFullName.Name = "sFullName"
        Me.sFullName.Size = New System.Drawing.Size(152, 20)
        Me.sFullName.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(28, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Full Name (First Middle Last)"
        '
        'TabControl
        '
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Images = Me.ImagesLarge
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.TabPageQuote
        Me.TabControl.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabControl.Size = New System.Drawing.Size(905, 492)
        Me.TabControl.TabIndex = 0
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageQuote, Me.TabPageCouple, Me.TabPageGroup, Me.TabPageAgent, Me.TabPageCensus, Me.XtraTabPage1})
        '
        'TabPageQuote
        '
        Me.TabPageQuote.AutoScroll = True
        Me.TabPageQuote.Controls.Add(Me.Quote_Inputs_Universal1)
        Me.TabPageQuote.ImageIndex = 18
        Me.TabPageQuote.Name = "TabPageQuote"
        Me.TabPageQuote.Size = New System.Drawing.Size(896, 452)
        Me.TabPageQuote.Text = "Quote Info"
        '
        'Quote_Inputs_Universal1
        '
        Me.Quote_Inputs_Universal1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Quote_Inputs_Universal1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quote_Inputs_Universal1.Appearance.Options.UseBackColor = True
        Me.Quote_Inputs_Universal1.Appearance.Options.UseFont = True
        Me.Quote_Inputs_Universal1.ChangedSinceLoaded = False
        Me.Quote_Inputs_Universal1.Location = New System.Drawing.Point(0, 0)
        Me.Quote_Inputs_Universal1.LookAndFeel.SkinName = "AimSkin"
        Me.Quote_Inputs_Universal1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Quote_Inputs_Universal1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Quote_Inputs_Universal1.Name = "Quote_Inputs_Universal1"
        Me.Quote_Inputs_Universal1.Size = New System.Drawing.Size(893, 450)
        Me.Quote_Inputs_Universal1.TabIndex = 0
        '
        'TabPageCouple
        '
        Me.TabPageCouple.ImageIndex = 16
        Me.TabPageCouple.Name = "TabPageCouple"
        Me.TabPageCouple.PageVisible = False
        Me.TabPageCouple.Size = New System.Drawing.Size(896, 452)
        Me.TabPageCouple.Text = "John && Jane Doe"
        '
        'TabPageGroup
        '
        Me.TabPageGroup.AutoScroll = True
        Me.TabPageGroup.ImageIndex = 21
        Me.TabPageGroup.Name = "TabPageGroup"
        Me.TabPageGroup.PageVisible = False
        Me.TabPageGroup.Size = New System.Drawing.Size(896, 452)
        Me.TabPageGroup.Text = "Group Info"
        '
        'TabPageAgent
        '
        Me.TabPageAgent.AutoScroll = True
        Me.TabPageAgent.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TabPageAgent.ImageIndex = 15
        Me.TabPageAgent.Name = "TabPageAgent"
        Me.TabPageAgent.PageVisible = False
        Me.TabPageAgent.Size = New System.Drawing.Size(896, 452)
        Me.TabPageAgent.Text = "Joe Agent"
        '
        'TabPageCensus
        '
        Me.TabPageCensus.ImageIndex = 17
        Me.TabPageCensus.Name = "TabPageCensus"
        Me.TabPageCensus.PageVisible = False
        Me.TabPageCensus.Size = New System.Drawing.Size(896, 452)
        Me.TabPageCensus.Text = "Census Info"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.PageVisible = False
        Me.XtraTabPage1.Size = New System.Drawing.Size(896, 452)
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'Bm
        '
        Me.Bm.AllowCustomization = False
        Me.Bm.AllowQuickCustomization = False
        Me.Bm.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barMenu, Me.barStatus, Me.barStandard, Me.barEdit})
        Me.Bm.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("File", New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")), New DevExpress.XtraBars.BarManagerCategory("Edit", New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")), New DevExpress.XtraBars.BarManagerCategory("View", New System.Guid("9e37eba8-ecc4-4519-a9ba-ac3c1c72160e")), New DevExpress.XtraBars.BarManagerCategory("Quotes", New System.Guid("f9ee95c3-a35c-4314-a59b-4756427b2078")), New DevExpress.XtraBars.BarManagerCategory("Tools", New System.Guid("6480530c-4d0d-4a12-b4ce-f190a30c8f4e")), New DevExpress.XtraBars.BarManagerCategory("Help", New System.Guid("a9e9ea0b-8bc8-489d-9dd3-54beb6b7a686")), New DevExpress.XtraBars.BarManagerCategory("Menu", New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")), New DevExpress.XtraBars.BarManagerCategory("Status Bar", New System.Guid("ee70eab9-8105-49db-b4f4-587a2f004825"), False)})
        Me.Bm.Controller = Me.Bdc.Controller
        Me.Bm.DockControls.Add(Me.barDockControlTop)
        Me.Bm.DockControls.Add(Me.barDockControlBottom)
        Me.Bm.DockControls.Add(Me.barDockControlLeft)
        Me.Bm.DockControls.Add(Me.barDockControlRight)
        Me.Bm.DockManager = Me.Dm
        Me.Bm.Form = Me
        Me.Bm.Images = Me.ImagesSmall
        Me.Bm.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1, Me.miFile, Me.miEdit, Me.miView, Me.miQuotes, Me.miTools, Me.miHelp, Me.miDebug, Me.miNew, Me.miOpen, Me.miSave, Me.miPageSetup, Me.miPrintPreview, Me.miSendTo, Me.miMailRecipient, Me.miPdfFile, Me.miRecent, Me.miExit, Me.miCut, Me.miCopy, Me.miPaste, Me.miUndo, Me.miRedo, Me.miDelete, Me.miSelectAll, Me.miFind, Me.miPrint, Me.biNew, Me.biOpen, Me.biSave, Me.biPrint, Me.biPrintPreview, Me.biMailRecipient, Me.biPdfFile, Me.biCut, Me.biCopy, Me.biPaste, Me.biDelete, Me.biUndo, Me.biRedo, Me.biSelectAll, Me.biFind, Me.BarLargeButtonItem1, Me.ThemesBarSubItem, Me.BarListItem1, Me.BarSubItem2, Me.DumpCoreRatesButton, Me.DebugInputOutputButton, Me.GenerateRateTableButton, Me.BarButtonItem1, Me.BarButtonItem2, Me.miAbout, Me.BarButtonItem3})
        Me.Bm.LargeImages = Me.ImagesLarge
        Me.Bm.MainMenu = Me.barMenu
        Me.Bm.MaxItemId = 98
        Me.Bm.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.Bm.StatusBar = Me.barStatus
        '
        'barMenu
        '
        Me.barMenu.BarName = "Custom 1"
        Me.barMenu.DockCol = 0
        Me.barMenu.DockRow = 0
        Me.barMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.barMenu.FloatLocation = New System.Drawing.Point(42, 151)
        Me.barMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miFile), New DevExpress.XtraBars.LinkPersistInfo(Me.miEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.miView), New DevExpress.XtraBars.LinkPersistInfo(Me.miQuotes), New DevExpress.XtraBars.LinkPersistInfo(Me.miTools), New DevExpress.XtraBars.LinkPersistInfo(Me.miDebug), New DevExpress.XtraBars.LinkPersistInfo(Me.miHelp)})
        Me.barMenu.OptionsBar.AllowQuickCustomization = False
        Me.barMenu.Text = "Main Menu"
        '
        'miFile
        '
        Me.miFile.Caption = "File"
        Me.miFile.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miFile.Id = 27
        Me.miFile.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miNew), New DevExpress.XtraBars.LinkPersistInfo(Me.miOpen), New DevExpress.XtraBars.LinkPersistInfo(Me.miSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.miPageSetup, True), New DevExpress.XtraBars.LinkPersistInfo(Me.miPrintPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.miPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.miSendTo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.miRecent, True), New DevExpress.XtraBars.LinkPersistInfo(Me.miExit, True)})
        Me.miFile.Name = "miFile"
        '
        'miNew
        '
        Me.miNew.Caption = "New Client..."
        Me.miNew.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miNew.Id = 35
        Me.miNew.ImageIndex = 0
        Me.miNew.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys))
        Me.miNew.Name = "miNew"
        '
        'miOpen
        '
        Me.miOpen.Caption = "Open Client..."
        Me.miOpen.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miOpen.Id = 36
        Me.miOpen.ImageIndex = 1
        Me.miOpen.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys))
        Me.miOpen.Name = "miOpen"
        '
        'miSave
        '
        Me.miSave.Caption = "Save Client..."
        Me.miSave.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miSave.Id = 37
        Me.miSave.ImageIndex = 2
        Me.miSave.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys))
        Me.miSave.Name = "miSave"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Save Client As..."
        Me.BarButtonItem2.Id = 95
        Me.BarButtonItem2.ImageIndex = 24
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'miPageSetup
        '
        Me.miPageSetup.Caption = "Page Setup..."
        Me.miPageSetup.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miPageSetup.Enabled = False
        Me.miPageSetup.Id = 38
        Me.miPageSetup.Name = "miPageSetup"
        '
        'miPrintPreview
        '
        Me.miPrintPreview.Caption = "Print Preview"
        Me.miPrintPreview.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miPrintPreview.Id = 39
        Me.miPrintPreview.ImageIndex = 3
        Me.miPrintPreview.Name = "miPrintPreview"
        '
        'miPrint
        '
        Me.miPrint.Caption = "Print"
        Me.miPrint.Id = 62
        Me.miPrint.ImageIndex = 4
        Me.miPrint.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys))
        Me.miPrint.Name = "miPrint"
        '
        'miSendTo
        '
        Me.miSendTo.Caption = "Send To"
        Me.miSendTo.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miSendTo.Id = 41
        Me.miSendTo.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miMailRecipient), New DevExpress.XtraBars.LinkPersistInfo(Me.miPdfFile)})
        Me.miSendTo.Name = "miSendTo"
        '
        'miMailRecipient
        '
        Me.miMailRecipient.Caption = "Mail Recipient..."
        Me.miMailRecipient.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miMailRecipient.Id = 42
        Me.miMailRecipient.ImageIndex = 5
        Me.miMailRecipient.Name = "miMailRecipient"
        '
        'miPdfFile
        '
        Me.miPdfFile.Caption = "PDF File..."
        Me.miPdfFile.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miPdfFile.Id = 43
        Me.miPdfFile.ImageIndex = 6
        Me.miPdfFile.Name = "miPdfFile"
        '
        'miRecent
        '
        Me.miRecent.Caption = "Recent"
        Me.miRecent.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miRecent.Enabled = False
        Me.miRecent.Id = 45
        Me.miRecent.Name = "miRecent"
        '
        'miExit
        '
        Me.miExit.Caption = "Exit"
        Me.miExit.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miExit.Id = 46
        Me.miExit.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys))
        Me.miExit.Name = "miExit"
        '
        'miEdit
        '
        Me.miEdit.Caption = "Edit"
        Me.miEdit.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miEdit.Id = 28
        Me.miEdit.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.miRedo), New DevExpress.XtraBars.LinkPersistInfo(Me.miCut, True), New DevExpress.XtraBars.LinkPersistInfo(Me.miCopy), New DevExpress.XtraBars.LinkPersistInfo(Me.miPaste), New DevExpress.XtraBars.LinkPersistInfo(Me.miDelete), New DevExpress.XtraBars.LinkPersistInfo(Me.miSelectAll, True), New DevExpress.XtraBars.LinkPersistInfo(Me.miFind, True)})
        Me.miEdit.Name = "miEdit"
        '
        'miUndo
        '
        Me.miUndo.Caption = "Undo"
        Me.miUndo.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miUndo.Enabled = False
        Me.miUndo.Id = 50
        Me.miUndo.ImageIndex = 7
        Me.miUndo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys))
        Me.miUndo.Name = "miUndo"
        '
        'miRedo
        '
        Me.miRedo.Caption = "Redo"
        Me.miRedo.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miRedo.Enabled = False
        Me.miRedo.Id = 51
        Me.miRedo.ImageIndex = 8
        Me.miRedo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys))
        Me.miRedo.Name = "miRedo"
        '
        'miCut
        '
        Me.miCut.Caption = "Cut"
        Me.miCut.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miCut.Enabled = False
        Me.miCut.Id = 47
        Me.miCut.ImageIndex = 9
        Me.miCut.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys))
        Me.miCut.Name = "miCut"
        '
        'miCopy
        '
        Me.miCopy.Caption = "Copy"
        Me.miCopy.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miCopy.Enabled = False
        Me.miCopy.Id = 48
        Me.miCopy.ImageIndex = 10
        Me.miCopy.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys))
        Me.miCopy.Name = "miCopy"
        '
        'miPaste
        '
        Me.miPaste.Caption = "Paste"
        Me.miPaste.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miPaste.Enabled = False
        Me.miPaste.Id = 49
        Me.miPaste.ImageIndex = 11
        Me.miPaste.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys))
        Me.miPaste.Name = "miPaste"
        '
        'miDelete
        '
        Me.miDelete.Caption = "Delete"
        Me.miDelete.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miDelete.Enabled = False
        Me.miDelete.Id = 52
        Me.miDelete.ImageIndex = 12
        Me.miDelete.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Delete)
        Me.miDelete.Name = "miDelete"
        '
        'miSelectAll
        '
        Me.miSelectAll.Caption = "Select All"
        Me.miSelectAll.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miSelectAll.Enabled = False
        Me.miSelectAll.Id = 53
        Me.miSelectAll.ImageIndex = 13
        Me.miSelectAll.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))
        Me.miSelectAll.Name = "miSelectAll"
        '
        'miFind
        '
        Me.miFind.Caption = "Find..."
        Me.miFind.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miFind.Enabled = False
        Me.miFind.Id = 54
        Me.miFind.ImageIndex = 14
        Me.miFind.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys))
        Me.miFind.Name = "miFind"
        '
        'miView
        '
        Me.miView.Caption = "View"
        Me.miView.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miView.Id = 29
        Me.miView.Name = "miView"
        Me.miView.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'miQuotes
        '
        Me.miQuotes.Caption = "Quotes"
        Me.miQuotes.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miQuotes.Id = 30
        Me.miQuotes.Name = "miQuotes"
        Me.miQuotes.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'miTools
        '
        Me.miTools.Caption = "Tools"
        Me.miTools.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miTools.Id = 31
        Me.miTools.Name = "miTools"
        Me.miTools.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'miDebug
        '
        Me.miDebug.Caption = "Debug"
        Me.miDebug.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miDebug.Id = 33
        Me.miDebug.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.DebugInputOutputButton), New DevExpress.XtraBars.LinkPersistInfo(Me.DumpCoreRatesButton), New DevExpress.XtraBars.LinkPersistInfo(Me.GenerateRateTableButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ThemesBarSubItem, True)})
        Me.miDebug.Name = "miDebug"
        '
        'DebugInputOutputButton
        '
        Me.DebugInputOutputButton.Caption = "Inputs / Outputs"
        Me.DebugInputOutputButton.Id = 92
        Me.DebugInputOutputButton.Name = "DebugInputOutputButton"
        '
        'DumpCoreRatesButton
        '
        Me.DumpCoreRatesButton.Caption = "Dump Core Rates"
        Me.DumpCoreRatesButton.Id = 91
        Me.DumpCoreRatesButton.Name = "DumpCoreRatesButton"
        '
        'GenerateRateTableButton
        '
        Me.GenerateRateTableButton.Caption = "Generate Rate Table"
        Me.GenerateRateTableButton.Id = 93
        Me.GenerateRateTableButton.Name = "GenerateRateTableButton"
        '
        'ThemesBarSubItem
        '
        Me.ThemesBarSubItem.Caption = "Themes"
        Me.ThemesBarSubItem.Id = 88
        Me.ThemesBarSubItem.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarListItem1)})
        Me.ThemesBarSubItem.Name = "ThemesBarSubItem"
        '
        'BarListItem1
        '
        Me.BarListItem1.Caption = "BarListItem1"
        Me.BarListItem1.Id = 89
        Me.BarListItem1.Name = "BarListItem1"
        Me.BarListItem1.Strings.AddRange(New Object() {"Default", "Windows XP", "Office XP", "Office 2000", "Office 2003", "Caramel", "The Asphalt World", "Liquid Sky", "Coffee", "Stardust", "Glass Oceans", "Money Twins", "London Liquid Sky", "Aim Skin"})
        '
        'miHelp
        '
        Me.miHelp.Caption = "Help"
        Me.miHelp.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miHelp.Id = 32
        Me.miHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miAbout), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
        Me.miHelp.Name = "miHelp"
        '
        'miAbout
        '
        Me.miAbout.Caption = "About"
        Me.miAbout.Id = 96
        Me.miAbout.Name = "miAbout"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Agent and Underwriting Guide"
        Me.BarButtonItem3.Glyph = CType(resources.GetObject("BarButtonItem3.Glyph"), System.Drawing.Image)
        Me.BarButtonItem3.Id = 97
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Send Email to Developers"
        Me.BarButtonItem1.Id = 94
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'barStatus
        '
        Me.barStatus.BarName = "Status Bar"
        Me.barStatus.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "Status Bar"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.BarStaticItem1.Caption = "Copyright © 2005-2019, Northwind Traders and Contoso Ltd.  All r" & _
            "ights reserved."
        Me.BarStaticItem1.CategoryGuid = New System.Guid("ee70eab9-8105-49db-b4f4-587a2f004825")
        Me.BarStaticItem1.Id = 0
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Center
        Me.BarStaticItem1.Width = 32
        '
        'barStandard
        '
        Me.barStandard.BarName = "Custom 4"
        Me.barStandard.DockCol = 0
        Me.barStandard.DockRow = 1
        Me.barStandard.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.barStandard.FloatLocation = New System.Drawing.Point(420, 185)
        Me.barStandard.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.biNew), New DevExpress.XtraBars.LinkPersistInfo(Me.biOpen), New DevExpress.XtraBars.LinkPersistInfo(Me.biSave), New DevExpress.XtraBars.LinkPersistInfo(Me.biPrint, True), New DevExpress.XtraBars.LinkPersistInfo(Me.biPrintPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.biMailRecipient, True), New DevExpress.XtraBars.LinkPersistInfo(Me.biPdfFile), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem1, True)})
        Me.barStandard.Text = "Standard"
        '
        'biNew
        '
        Me.biNew.Caption = "New Client"
        Me.biNew.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.biNew.Id = 64
        Me.biNew.ImageIndex = 0
        Me.biNew.LargeImageIndex = 0
        Me.biNew.Name = "biNew"
        '
        'biOpen
        '
        Me.biOpen.Caption = "Open Client"
        Me.biOpen.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.biOpen.Id = 65
        Me.biOpen.LargeImageIndex = 1
        Me.biOpen.Name = "biOpen"
        '
        'biSave
        '
        Me.biSave.Caption = "Save Client"
        Me.biSave.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.biSave.Id = 66
        Me.biSave.LargeImageIndex = 2
        Me.biSave.Name = "biSave"
        '
        'biPrint
        '
        Me.biPrint.Caption = "Print"
        Me.biPrint.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.biPrint.Id = 67
        Me.biPrint.LargeImageIndex = 4
        Me.biPrint.Name = "biPrint"
        '
        'biPrintPreview
        '
        Me.biPrintPreview.Caption = "Preview"
        Me.biPrintPreview.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.biPrintPreview.Id = 68
        Me.biPrintPreview.LargeImageIndex = 3
        Me.biPrintPreview.Name = "biPrintPreview"
        '
        'biMailRecipient
        '
        Me.biMailRecipient.Caption = "Email"
        Me.biMailRecipient.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.biMailRecipient.Id = 69
        Me.biMailRecipient.LargeImageIndex = 5
        Me.biMailRecipient.Name = "biMailRecipient"
        '
        'biPdfFile
        '
        Me.biPdfFile.Caption = "PDF"
        Me.biPdfFile.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.biPdfFile.Id = 70
        Me.biPdfFile.LargeImageIndex = 6
        Me.biPdfFile.Name = "biPdfFile"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Guide"
        Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem1.Id = 85
        Me.BarLargeButtonItem1.LargeGlyph = CType(resources.GetObject("BarLargeButtonItem1.LargeGlyph"), System.Drawing.Image)
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'barEdit
        '
        Me.barEdit.BarName = "Custom 5"
        Me.barEdit.DockCol = 1
        Me.barEdit.DockRow = 1
        Me.barEdit.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.barEdit.FloatLocation = New System.Drawing.Point(690, 217)
        Me.barEdit.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.biCut), New DevExpress.XtraBars.LinkPersistInfo(Me.biCopy), New DevExpress.XtraBars.LinkPersistInfo(Me.biPaste), New DevExpress.XtraBars.LinkPersistInfo(Me.biDelete), New DevExpress.XtraBars.LinkPersistInfo(Me.biUndo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.biRedo), New DevExpress.XtraBars.LinkPersistInfo(Me.biSelectAll, True), New DevExpress.XtraBars.LinkPersistInfo(Me.biFind)})
        Me.barEdit.Offset = 567
        Me.barEdit.Text = "Edit"
        Me.barEdit.Visible = False
        '
        'biCut
        '
        Me.biCut.Caption = "Cut"
        Me.biCut.Id = 71
        Me.biCut.LargeImageIndex = 9
        Me.biCut.Name = "biCut"
        Me.biCut.ShowCaptionOnBar = False
        '
        'biCopy
        '
        Me.biCopy.Caption = "Copy"
        Me.biCopy.Id = 72
        Me.biCopy.LargeImageIndex = 10
        Me.biCopy.Name = "biCopy"
        Me.biCopy.ShowCaptionOnBar = False
        '
        'biPaste
        '
        Me.biPaste.Caption = "Paste"
        Me.biPaste.Id = 73
        Me.biPaste.LargeImageIndex = 11
        Me.biPaste.Name = "biPaste"
        Me.biPaste.ShowCaptionOnBar = False
        '
        'biDelete
        '
        Me.biDelete.Caption = "Delete"
        Me.biDelete.Enabled = False
        Me.biDelete.Id = 74
        Me.biDelete.LargeImageIndex = 12
        Me.biDelete.Name = "biDelete"
        Me.biDelete.ShowCaptionOnBar = False
        '
        'biUndo
        '
        Me.biUndo.Caption = "Undo"
        Me.biUndo.Id = 75
        Me.biUndo.LargeImageIndex = 7
        Me.biUndo.Name = "biUndo"
        Me.biUndo.ShowCaptionOnBar = False
        '
        'biRedo
        '
        Me.biRedo.Caption = "Redo"
        Me.biRedo.Id = 76
        Me.biRedo.LargeImageIndex = 8
        Me.biRedo.Name = "biRedo"
        Me.biRedo.ShowCaptionOnBar = False
        '
        'biSelectAll
        '
        Me.biSelectAll.Caption = "Select All"
        Me.biSelectAll.Id = 77
        Me.biSelectAll.LargeImageIndex = 13
        Me.biSelectAll.Name = "biSelectAll"
        Me.biSelectAll.ShowCaptionOnBar = False
        '
        'biFind
        '
        Me.biFind.Caption = "Find"
        Me.biFind.Id = 78
        Me.biFind.LargeImageIndex = 14
        Me.biFind.Name = "biFind"
        Me.biFind.ShowCaptionOnBar = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1105, 58)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 550)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1105, 21)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 58)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 492)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1105, 58)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 492)
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Rates"
        Me.BarSubItem2.Id = 90
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'dlf
        '
        Me.dlf.LookAndFeel.SkinName = "AimSkin"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'mainPanel
        '
        Me.mainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.mainPanel.Controls.Add(Me.TabControl)
        Me.mainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mainPanel.Location = New System.Drawing.Point(200, 58)
        Me.mainPanel.Name = "mainPanel"
        Me.mainPanel.Size = New System.Drawing.Size(905, 492)
        Me.mainPanel.TabIndex = 232
        '
        'TabControlBackgroundImages
        '
        Me.TabControlBackgroundImages.ImageSize = New System.Drawing.Size(780, 34)
        Me.TabControlBackgroundImages.ImageStream = CType(resources.GetObject("TabControlBackgroundImages.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'SavePdfDialog
        '
        Me.SavePdfDialog.DefaultExt = "PDF"
        Me.SavePdfDialog.Filter = "Adobe PDF Files (*.pdf)|*.pdf"
        Me.SavePdfDialog.Title = "Save PDF..."
        '
        'Appearance
        '
        Me.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Appearance.Options.UseForeColor = True
        '
        'Mainform
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(1105, 571)
        Me.Controls.Add(Me.mainPanel)
        Me.Controls.Add(Me.dpNavigate)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "AimSkin"
        Me.Name = "Mainform"
        Me.Text = "DraraLio"
        CType(Me.Bdc.Controller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dpGrid.ResumeLayout(False)
        Me.DockPanel7_Container.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dpNavigate.ResumeLayout(False)
        Me.DockPanel6_Container.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.tlQuotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.RememberAgentCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aFullname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.sPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabPageQuote.ResumeLayout(False)
        CType(Me.Bm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainPanel.ResumeLayout(False)
        CType(Me.TabControlBackgroundImages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
