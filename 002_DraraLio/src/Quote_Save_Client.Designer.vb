<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quote_Save_Client
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents aFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SelectExistingAgent As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CreateNewAgent As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TreeListColumn1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents AgentNameTreeList As DevExpress.XtraTreeList.TreeList
    Friend WithEvents TreeListColumn2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DefaultRootPath As System.Windows.Forms.Label
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AgentTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SavePicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents CreateNewClient As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents sPolicyMaxImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cPolicyMaxImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ClientTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TreeListColumn3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label3 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Quote_Save_Client))
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.aFullName = New DevExpress.XtraEditors.TextEdit
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.AgentNameTreeList = New DevExpress.XtraTreeList.TreeList
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.TreeListColumn2 = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.AgentTabControl = New DevExpress.XtraTab.XtraTabControl
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SelectExistingAgent = New DevExpress.XtraTab.XtraTabPage
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.CreateNewAgent = New DevExpress.XtraTab.XtraTabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit
        Me.SavePicture = New DevExpress.XtraEditors.PictureEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.Label2 = New System.Windows.Forms.Label
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.DefaultRootPath = New System.Windows.Forms.Label
        Me.ClientTabControl = New DevExpress.XtraTab.XtraTabControl
        Me.CreateNewClient = New DevExpress.XtraTab.XtraTabPage
        Me.sPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit
        Me.cPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.cFullName = New DevExpress.XtraEditors.TextEdit
        Me.sFullName = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TreeListColumn3 = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.TreeListColumn4 = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider
        CType(Me.aFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentNameTreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AgentTabControl.SuspendLayout()
        Me.SelectExistingAgent.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CreateNewAgent.SuspendLayout()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavePicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ClientTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientTabControl.SuspendLayout()
        Me.CreateNewClient.SuspendLayout()
        CType(Me.sPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(264, 480)
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(88, 32)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "OK"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(368, 480)
        Me.SimpleButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 32)
        Me.SimpleButton2.TabIndex = 3
        Me.SimpleButton2.Text = "Cancel"
        '
        'aFullName
        '
        Me.aFullName.EditValue = ""
        Me.aFullName.Location = New System.Drawing.Point(87, 106)
        Me.aFullName.Name = "aFullName"
        Me.aFullName.Size = New System.Drawing.Size(152, 20)
        Me.aFullName.TabIndex = 0
        '
        'AgentNameTreeList
        '
        Me.AgentNameTreeList.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AgentNameTreeList.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.AgentNameTreeList.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.AgentNameTreeList.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.AgentNameTreeList.Appearance.FocusedRow.Options.UseBackColor = True
        Me.AgentNameTreeList.Appearance.FocusedRow.Options.UseForeColor = True
        Me.AgentNameTreeList.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AgentNameTreeList.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.AgentNameTreeList.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.AgentNameTreeList.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.AgentNameTreeList.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.AgentNameTreeList.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.AgentNameTreeList.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AgentNameTreeList.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.AgentNameTreeList.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.AgentNameTreeList.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.AgentNameTreeList.Appearance.SelectedRow.Options.UseBackColor = True
        Me.AgentNameTreeList.Appearance.SelectedRow.Options.UseForeColor = True
        Me.AgentNameTreeList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.AgentNameTreeList.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn1, Me.TreeListColumn2})
        Me.AgentNameTreeList.Location = New System.Drawing.Point(8, 36)
        Me.AgentNameTreeList.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.AgentNameTreeList.Name = "AgentNameTreeList"
        Me.AgentNameTreeList.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.AgentNameTreeList.OptionsView.ShowFocusedFrame = False
        Me.AgentNameTreeList.OptionsView.ShowIndentAsRowStyle = True
        Me.AgentNameTreeList.OptionsView.ShowIndicator = False
        Me.AgentNameTreeList.OptionsView.ShowRoot = False
        Me.AgentNameTreeList.Size = New System.Drawing.Size(314, 216)
        Me.AgentNameTreeList.TabIndex = 15
        Me.AgentNameTreeList.TabStop = False
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.Caption = "Agent Name"
        Me.TreeListColumn1.FieldName = "AgentName"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        Me.TreeListColumn1.OptionsColumn.AllowEdit = False
        Me.TreeListColumn1.OptionsColumn.ReadOnly = True
        Me.TreeListColumn1.VisibleIndex = 0
        '
        'TreeListColumn2
        '
        Me.TreeListColumn2.Caption = "Modified"
        Me.TreeListColumn2.FieldName = "Modified"
        Me.TreeListColumn2.Name = "TreeListColumn2"
        Me.TreeListColumn2.OptionsColumn.AllowEdit = False
        Me.TreeListColumn2.OptionsColumn.ReadOnly = True
        Me.TreeListColumn2.VisibleIndex = 1
        '
        'AgentTabControl
        '
        Me.AgentTabControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.AgentTabControl.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.AgentTabControl.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.AgentTabControl.Images = Me.ImageList1
        Me.AgentTabControl.Location = New System.Drawing.Point(16, 144)
        Me.AgentTabControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.AgentTabControl.Name = "AgentTabControl"
        Me.AgentTabControl.SelectedTabPage = Me.SelectExistingAgent
        Me.AgentTabControl.Size = New System.Drawing.Size(336, 304)
        Me.AgentTabControl.TabIndex = 18
        Me.AgentTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.SelectExistingAgent, Me.CreateNewAgent})
        Me.AgentTabControl.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'SelectExistingAgent
        '
        Me.SelectExistingAgent.Controls.Add(Me.TextEdit1)
        Me.SelectExistingAgent.Controls.Add(Me.AgentNameTreeList)
        Me.SelectExistingAgent.ImageIndex = 0
        Me.SelectExistingAgent.Name = "SelectExistingAgent"
        Me.SelectExistingAgent.Size = New System.Drawing.Size(325, 254)
        Me.SelectExistingAgent.Text = "Select an Existing Agent"
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = ""
        Me.TextEdit1.Location = New System.Drawing.Point(8, 8)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(314, 20)
        Me.TextEdit1.TabIndex = 0
        '
        'CreateNewAgent
        '
        Me.CreateNewAgent.Controls.Add(Me.Label5)
        Me.CreateNewAgent.Controls.Add(Me.PictureEdit2)
        Me.CreateNewAgent.Controls.Add(Me.aFullName)
        Me.CreateNewAgent.ImageIndex = 1
        Me.CreateNewAgent.Name = "CreateNewAgent"
        Me.CreateNewAgent.Size = New System.Drawing.Size(325, 254)
        Me.CreateNewAgent.Text = "Create a New Agent"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(89, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 16)
        Me.Label5.TabIndex = 254
        Me.Label5.Text = "Full Name (First Middle Last)"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = CType(resources.GetObject("PictureEdit2.EditValue"), Object)
        Me.PictureEdit2.Location = New System.Drawing.Point(64, 108)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Size = New System.Drawing.Size(16, 16)
        Me.PictureEdit2.TabIndex = 255
        '
        'SavePicture
        '
        Me.SavePicture.EditValue = CType(resources.GetObject("SavePicture.EditValue"), Object)
        Me.SavePicture.Location = New System.Drawing.Point(8, 8)
        Me.SavePicture.Name = "SavePicture"
        Me.SavePicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SavePicture.Size = New System.Drawing.Size(48, 48)
        Me.SavePicture.TabIndex = 19
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.AgentTabControl)
        Me.PanelControl1.Controls.Add(Me.ClientTabControl)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(772, 526)
        Me.PanelControl1.TabIndex = 20
        Me.PanelControl1.Text = "PanelControl1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(304, 40)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "1.  Select Agent"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Appearance.Options.UseBorderColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.SavePicture)
        Me.PanelControl3.Location = New System.Drawing.Point(16, 16)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(744, 64)
        Me.PanelControl3.TabIndex = 21
        Me.PanelControl3.Text = "PanelControl3"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 28.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(72, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(560, 48)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Save Client"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl2.Appearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.Appearance.Options.UseBorderColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.DefaultRootPath)
        Me.PanelControl2.DockPadding.Left = 10
        Me.PanelControl2.DockPadding.Right = 10
        Me.PanelControl2.Location = New System.Drawing.Point(16, 456)
        Me.PanelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(738, 20)
        Me.PanelControl2.TabIndex = 20
        Me.PanelControl2.Text = "PanelControl2"
        '
        'DefaultRootPath
        '
        Me.DefaultRootPath.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DefaultRootPath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DefaultRootPath.Location = New System.Drawing.Point(10, 0)
        Me.DefaultRootPath.Name = "DefaultRootPath"
        Me.DefaultRootPath.Size = New System.Drawing.Size(718, 20)
        Me.DefaultRootPath.TabIndex = 0
        Me.DefaultRootPath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DefaultRootPath.UseMnemonic = False
        '
        'ClientTabControl
        '
        Me.ClientTabControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ClientTabControl.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ClientTabControl.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ClientTabControl.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.ClientTabControl.Images = Me.ImageList1
        Me.ClientTabControl.Location = New System.Drawing.Point(368, 144)
        Me.ClientTabControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.ClientTabControl.Name = "ClientTabControl"
        Me.ClientTabControl.SelectedTabPage = Me.CreateNewClient
        Me.ClientTabControl.Size = New System.Drawing.Size(386, 304)
        Me.ClientTabControl.TabIndex = 18
        Me.ClientTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.CreateNewClient})
        Me.ClientTabControl.TabStop = False
        '
        'CreateNewClient
        '
        Me.CreateNewClient.Controls.Add(Me.sPolicyMaxImage)
        Me.CreateNewClient.Controls.Add(Me.cPolicyMaxImage)
        Me.CreateNewClient.Controls.Add(Me.Label1)
        Me.CreateNewClient.Controls.Add(Me.cFullName)
        Me.CreateNewClient.Controls.Add(Me.sFullName)
        Me.CreateNewClient.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CreateNewClient.ImageIndex = 4
        Me.CreateNewClient.Name = "CreateNewClient"
        Me.CreateNewClient.Size = New System.Drawing.Size(375, 254)
        Me.CreateNewClient.Text = "Create a New Client"
        '
        'sPolicyMaxImage
        '
        Me.sPolicyMaxImage.EditValue = CType(resources.GetObject("sPolicyMaxImage.EditValue"), Object)
        Me.sPolicyMaxImage.Location = New System.Drawing.Point(91, 131)
        Me.sPolicyMaxImage.Name = "sPolicyMaxImage"
        Me.sPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.sPolicyMaxImage.TabIndex = 256
        '
        'cPolicyMaxImage
        '
        Me.cPolicyMaxImage.EditValue = CType(resources.GetObject("cPolicyMaxImage.EditValue"), Object)
        Me.cPolicyMaxImage.Location = New System.Drawing.Point(91, 107)
        Me.cPolicyMaxImage.Name = "cPolicyMaxImage"
        Me.cPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.cPolicyMaxImage.TabIndex = 255
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(114, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 16)
        Me.Label1.TabIndex = 254
        Me.Label1.Text = "Full Name (First Middle Last)"
        '
        'cFullName
        '
        Me.cFullName.EditValue = ""
        Me.cFullName.Location = New System.Drawing.Point(112, 106)
        Me.cFullName.Name = "cFullName"
        Me.cFullName.Size = New System.Drawing.Size(152, 20)
        Me.cFullName.TabIndex = 1
        '
        'sFullName
        '
        Me.sFullName.EditValue = ""
        Me.sFullName.Location = New System.Drawing.Point(112, 130)
        Me.sFullName.Name = "sFullName"
        Me.sFullName.Size = New System.Drawing.Size(152, 20)
        Me.sFullName.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(376, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(344, 40)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "2.  Enter Client"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TreeListColumn3
        '
        Me.TreeListColumn3.Caption = "Client Name"
        Me.TreeListColumn3.FieldName = "Client Name"
        Me.TreeListColumn3.Name = "TreeListColumn3"
        Me.TreeListColumn3.OptionsColumn.AllowEdit = False
        Me.TreeListColumn3.OptionsColumn.ReadOnly = True
        Me.TreeListColumn3.VisibleIndex = 0
        Me.TreeListColumn3.Width = 208
        '
        'TreeListColumn4
        '
        Me.TreeListColumn4.Caption = "Modified"
        Me.TreeListColumn4.FieldName = "Modified"
        Me.TreeListColumn4.Name = "TreeListColumn4"
        Me.TreeListColumn4.OptionsColumn.AllowEdit = False
        Me.TreeListColumn4.OptionsColumn.ReadOnly = True
        Me.TreeListColumn4.VisibleIndex = 1
        Me.TreeListColumn4.Width = 152
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Quote_Save_Client
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AllowFormSkin = False
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(772, 526)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Quote_Save_Client"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Save - DraraLio"
        CType(Me.aFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentNameTreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AgentTabControl.ResumeLayout(False)
        Me.SelectExistingAgent.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CreateNewAgent.ResumeLayout(False)
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavePicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ClientTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientTabControl.ResumeLayout(False)
        Me.CreateNewClient.ResumeLayout(False)
        CType(Me.sPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
