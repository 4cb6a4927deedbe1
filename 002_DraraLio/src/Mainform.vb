' Declares the main window as a DevExpress form. It holds the menu, toolbar and status bars, the
' docking panels, a grid, a tab control with its pages, a tree list with add and delete buttons,
' and an embedded input control, along with form-level state such as the client document and the
' settings object. Construction builds the designer controls first and then runs the custom setup.
' Dispose releases the designer's component container before handing cleanup to the base form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports System.ComponentModel

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' A single constant holds the skin name, so every reference to this preview skin reads the
    ''' same text value.
    ''' </summary>
    Private Const PREVIEW_SKIN As String = "Blue"

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The four dock controls are the form edges where bars owned by a BarManager can be docked.
    ''' Because the fields are WithEvents, any handler whose Handles clause names one of them is
    ''' attached at the moment the field is assigned.
    ''' </summary>
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Bdc As DevExpress.XtraBars.DefaultBarAndDockingController
    Friend WithEvents Dm As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents Bm As DevExpress.XtraBars.BarManager
    Friend WithEvents DockPanel6_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel7_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents ImagesSmall As System.Windows.Forms.ImageList
    Friend WithEvents ImagesLarge As System.Windows.Forms.ImageList
    ''' <summary>
    ''' The File, Edit, View, Quotes, Tools, Help and Debug menus and their items. Many items here,
    ''' such as New, Open, Save, Print, Cut, Copy, Paste, Undo and Find, have a large toolbar button
    ''' declared below, so changing one command may mean updating both the menu item and its button.
    ''' </summary>
    Friend WithEvents miFile As DevExpress.XtraBars.BarSubItem
    Friend WithEvents miNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miPageSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miSendTo As DevExpress.XtraBars.BarSubItem
    Friend WithEvents miMailRecipient As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miPdfFile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miRecent As DevExpress.XtraBars.BarListItem
    Friend WithEvents miExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miEdit As DevExpress.XtraBars.BarSubItem
    Friend WithEvents miUndo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miRedo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miCut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miCopy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miPaste As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miView As DevExpress.XtraBars.BarSubItem
    Friend WithEvents miQuotes As DevExpress.XtraBars.BarSubItem
    Friend WithEvents miTools As DevExpress.XtraBars.BarSubItem
    Friend WithEvents miHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents miDebug As DevExpress.XtraBars.BarSubItem
    Friend WithEvents dpNavigate As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents dpGrid As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents barMenu As DevExpress.XtraBars.Bar
    Friend WithEvents miDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miSelectAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents miFind As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents barStandard As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' The large buttons for the standard and edit toolbars mirror the menu commands above, but
    ''' they are separate objects with their own events.
    ''' </summary>
    Friend WithEvents biNew As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biOpen As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biSave As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biPrint As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biPrintPreview As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biMailRecipient As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biPdfFile As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barEdit As DevExpress.XtraBars.Bar
    Friend WithEvents biCut As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biCopy As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biPaste As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biDelete As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biUndo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biRedo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biSelectAll As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents biFind As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents dlf As DevExpress.LookAndFeel.DefaultLookAndFeel
    ''' <summary>
    ''' The grid, its view and eleven columns are declared as separate fields, so code elsewhere in
    ''' the class can reach a column directly instead of looking it up by name.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These pages sit inside the TabControl declared just below. Each one is a field, so the class
    ''' can select or change a page directly.
    ''' </summary>
    Friend WithEvents TabPageAgent As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageGroup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageCensus As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageQuote As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageCouple As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarListItem1 As DevExpress.XtraBars.BarListItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents DumpCoreRatesButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DebugInputOutputButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GenerateRateTableButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ThemesBarSubItem As DevExpress.XtraBars.BarSubItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Quote_Inputs_Universal1 As DraraLio.Quote_Inputs_Universal
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The tree list is paired with the add and delete buttons declared below it.
    ''' </summary>
    Friend WithEvents tlQuotes As DevExpress.XtraTreeList.TreeList
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents sbQuoteDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sbQuoteAdd As DevExpress.XtraEditors.SimpleButton

    '
    ' Put all utility and intializing code here:
    ' 

    Dim cd As New ClientDocument
    ''' <summary>
    ''' Field initializers run as the form object is constructed, after the base constructor and
    ''' before the rest of New. This means the client document and settings objects already exist
    ''' when InitializeComponent and the custom setup run.
    ''' </summary>
    Dim ApplicationDefaultSettings As New QuoteSoftwareSettings
    Dim initializingTreelist As Integer = 0
    ''' <summary>
    ''' These fields start as Nothing. Any code that reads them has to create them first or check
    ''' for Nothing.
    ''' </summary>
    Dim DumpCoreRates As Quote_Debug_Dump_Core_Rates
    Dim tlDataset As DataSet
    Dim qpd As Quote_Print_Dialog
    Dim SaveRetrieveIsDisabled As Boolean = False
    Dim NavigatePanelAlreadyHasBeenSized As Boolean = False
    ''' <summary>
    ''' The path is resolved once per form instance from the current user's Personal (Documents)
    ''' folder, so the starting directory follows whichever user runs the program.
    ''' </summary>
    Dim SavePDFInitialDirectory As String = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
    Dim qpb As Quote_Progress_Bar
    Dim UserAppDataFilename As String

    Public Sub New()
        InitializeComponent()
        ' The custom setup runs only after the designer-generated InitializeComponent has
        ' returned, so the controls that method creates already exist. Swapping the two calls
        ' would have the custom setup work on fields that are still Nothing.
        myInitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call, not during finalization.
        ' Managed components are released only in that case, and only when the container was
        ' actually created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the XtraForm always gets the
        ' chance to release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
