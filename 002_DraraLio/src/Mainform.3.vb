' Startup and document handling for the main window. At startup it builds the table behind the
' quote tree, loads per-user settings from an XML file, resolves and checks the folder that holds
' saved quotes, and then opens a file named on the command line, a Default.uoq template, or a
' built-in default quote. The new, open and save client commands share one flow: they first pass
' the focused quote to getActiveQuote, then SaveChanges asks about unsaved work using cd.Dirty,
' and then cd is replaced or written. The members share the fields cd, ApplicationDefaultSettings,
' UserAppDataFilename and tlDataset, so getDefaultSettings must run before any quote is loaded or
' saved. Settings in the application config file can show hidden debug menu items and choose among
' themes.
Imports DevExpress.XtraBars
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Data.PivotGrid
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports System.Threading
Imports System.Configuration
Imports DrariNoRateEngine

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Picks the tab control's background by its position in the TabControlBackgroundImages list.
    ''' </summary>
    Public Sub changeTabControlBackground(ByVal i As Integer)
        Me.TabControl.BackgroundImage = Me.TabControlBackgroundImages.Images(i)
    End Sub

    ''' <summary>
    ''' The box is shown modally and disposed as soon as it closes, because a form shown with
    ''' ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub ShowAboutBox()
        Dim ab As New Aboutbox
        ab.ShowDialog()
        ab.Dispose()
        ab = Nothing
    End Sub

    ''' <summary>
    ''' The order of these startup steps matters. The tree table is built before it is bound,
    ''' settings are loaded before any quote is created, and the Dirty flag is cleared only after
    ''' the names are filled.
    ''' </summary>
    Private Sub myInitializeComponent()

        Me.sbQuoteDelete.BackColor = Color.FromArgb(200, 223, 247)
        Me.sbQuoteAdd.BackColor = Color.FromArgb(200, 223, 247)

        'need this for the skins
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.AimSkin).Assembly)
        DevExpress.UserSkins.BonusSkins.Register()

        'put the version number in the title bar
        Me.Text = "DraraLio - v" & Application.ProductVersion

        ' initTreelist binds to tlDataset.Tables(0), and MakeTlTable is what creates that table,
        ' so it has to run first.
        MakeTlTable()
        initTreelist()

        ' getDefaultQuote and getDefaultQuoteManually read DefaultLocationForQuotes and
        ' DefaultApplicationState, which are set here.
        getDefaultSettings()

        setHiddenFeatures()

        ' Command() returns the raw command-line text. A path passed as "C:\Q\a.uoq", quotes
        ' included, becomes C:\Q\a.uoq after the outer double quotes are trimmed. Only the quotes
        ' at the two ends are removed, so text holding several quoted arguments stays whole and
        ' fails the Exists test.
        Dim CLP As String = Microsoft.VisualBasic.Command()
        CLP = CLP.Trim(Chr(34))

        ' An argument that is not an existing file is ignored, and the default quote loads exactly
        ' as it would with no argument.
        If CLP <> "" Then
            If System.IO.File.Exists(CLP) Then
                OpenDocument(CLP)
            Else
                getDefaultQuote()
            End If
        Else
            getDefaultQuote()
        End If

        setDisplayNames()
        ' Filling the name boxes from an opened file is no change of the client.
        cd.Dirty = False

        Dim ShowAboutBoxAtStartup As Boolean = False
        ' The setting is text converted to Boolean. A missing or unconvertible value is caught and
        ' leaves ShowAboutBoxAtStartup False.
        Try
            ShowAboutBoxAtStartup = System.Configuration.ConfigurationManager.AppSettings("ShowAboutBoxAtStartup")
        Catch
        End Try

        If ShowAboutBoxAtStartup Then
            ShowAboutBox()
        End If
    End Sub

    ''' <summary>
    ''' The column indexes follow the order used in MakeTlTable: 0 is Guid, hidden but still read
    ''' through FocusedNode.Item(0); 1 is Description, which can be edited; 2 is Modified, which is
    ''' read-only.
    ''' </summary>
    Private Sub initTreelist()
        tlQuotes.DataSource = tlDataset.Tables(0)
        tlQuotes.PopulateColumns()
        tlQuotes.Columns(0).VisibleIndex = -1
        tlQuotes.Columns(1).OptionsColumn.AllowEdit = True
        tlQuotes.Columns(1).OptionsColumn.AllowFocus = True

        tlQuotes.Columns(2).OptionsColumn.AllowEdit = False
        tlQuotes.Columns(2).OptionsColumn.AllowFocus = False

        tlQuotes.Columns(2).Format.FormatType = DevExpress.Utils.FormatType.DateTime
        tlQuotes.Columns(2).Format.FormatString = "MM/dd/yy  hh:mmtt"

        tlQuotes.BestFitColumns()
        ' This is set after BestFitColumns, so the fixed width of 25 replaces whatever width the
        ' best fit chose for column 1.
        tlQuotes.Columns(1).Width = 25

        tlQuotes.ExpandAll()
    End Sub

    ''' <summary>
    ''' Builds the single three-column table that backs tlQuotes. Other code in this file reaches
    ''' the columns by index, so their order Guid, Description, Modified must not change.
    ''' </summary>
    Private Sub MakeTlTable()
        Dim tlTable As New DataTable("tlTable")
        Dim tlColumn As DataColumn

        tlColumn = New DataColumn()
        tlColumn.DataType = System.Type.GetType("System.String")
        tlColumn.ColumnName = "Guid"
        tlColumn.ReadOnly = False
        tlColumn.Unique = False
        tlTable.Columns.Add(tlColumn)

        tlColumn = New DataColumn()
        tlColumn.DataType = System.Type.GetType("System.String")
        tlColumn.ColumnName = "Description"
        tlColumn.ReadOnly = False
        tlColumn.Unique = False
        tlTable.Columns.Add(tlColumn)

        tlColumn = New DataColumn()
        tlColumn.DataType = System.Type.GetType("System.DateTime")
        tlColumn.ColumnName = "Modified"
        tlColumn.ReadOnly = False
        tlColumn.Unique = False
        tlTable.Columns.Add(tlColumn)

        ' Each call makes a new DataSet, so it replaces any earlier tlDataset.
        tlDataset = New DataSet("tlDataset")
        tlDataset.Tables.Add(tlTable)
    End Sub

    ''' <summary>
    ''' Four config keys each control one debug item. The parent miDebug menu is shown when at least
    ''' one of them is True.
    ''' </summary>
    Private Sub setHiddenFeatures()
        '============================================================================================
        'debug and hidden features
        '============================================================================================

        Dim DebugInputsOutputs As Boolean = False
        Dim DebugDumpCoreRates As Boolean = False
        Dim DebugGenerateRateTable As Boolean = False
        Dim DebugThemes As Boolean = False

        ' Each key has its own Try, so one value that will not convert leaves only that flag False
        ' and the other keys are still read.
        Try
            DebugInputsOutputs = System.Configuration.ConfigurationManager.AppSettings("DebugInputsOutputs")
        Catch
        End Try

        Try
            DebugDumpCoreRates = System.Configuration.ConfigurationManager.AppSettings("DebugDumpCoreRates")
        Catch
        End Try

        Try
            DebugGenerateRateTable = System.Configuration.ConfigurationManager.AppSettings("DebugGenerateRateTable")
        Catch
        End Try

        Try
            DebugThemes = System.Configuration.ConfigurationManager.AppSettings("DebugThemes")
        Catch
        End Try

        If DebugInputsOutputs Or DebugDumpCoreRates Or DebugGenerateRateTable Or DebugThemes Then
            miDebug.Visibility = BarItemVisibility.Always
        Else
            miDebug.Visibility = BarItemVisibility.Never
        End If

        If DebugInputsOutputs = True Then
            Me.DebugInputOutputButton.Visibility = BarItemVisibility.Always
        Else
            Me.DebugInputOutputButton.Visibility = BarItemVisibility.Never
        End If

        If DebugDumpCoreRates = True Then
            Me.DumpCoreRatesButton.Visibility = BarItemVisibility.Always
        Else
            Me.DumpCoreRatesButton.Visibility = BarItemVisibility.Never
        End If
        If DebugGenerateRateTable = True Then
            Me.GenerateRateTableButton.Visibility = BarItemVisibility.Always
        Else
            Me.GenerateRateTableButton.Visibility = BarItemVisibility.Never
        End If
        If DebugThemes = True Then
            Me.ThemesBarSubItem.Visibility = BarItemVisibility.Always
        Else
            Me.ThemesBarSubItem.Visibility = BarItemVisibility.Never
        End If

        '============================================================================================
        'debug and hidden features - end
        '============================================================================================
    End Sub

    ''' <summary>
    ''' Builds the built-in default quote, used when no Default.uoq exists in the quotes folder.
    ''' Some defaults depend on the state taken from the settings.
    ''' </summary>
    Private Sub getDefaultQuoteManually()
        Dim q As Quote = New Quote
        q.Id = Guid.NewGuid()

        ' This reads DefaultApplicationState, so getDefaultSettings must have run first. Without a
        ' settings file the state is California, which gives product ASCA and Gpo inflation.
        q.ClientInputs.State = ApplicationDefaultSettings.DefaultApplicationState
        If q.ClientInputs.State = Enums.State.California Then
            q.ClientInputs.Product = Enums.Product.ASCA
        Else
            q.ClientInputs.Product = Enums.Product.PlanA
        End If


        q.ClientInputs.Benefit = Enums.Benefit.Years2

        q.ClientInputs.Age = 50

        q.ClientInputs.Units = 100

        q.ClientInputs.Group = Enums.Group.None

        q.ClientInputs.Rateclass = Enums.Rateclass.ClassPreferred

        ' Only Montana uses the household marital option; every other state gets
        ' MarriedTwoInsured.
        If q.ClientInputs.State = Enums.State.Montana Then
            q.ClientInputs.Married = Enums.Married.HouseholdTwoInsuredMT
        Else
            q.ClientInputs.Married = Enums.Married.MarriedTwoInsured
        End If

        q.ClientInputs.Mode = Enums.Mode.Annual
        q.ClientInputs.Elim = Enums.Elim.Days30
        q.ClientInputs.Restore = Enums.Restore.None
        q.ClientInputs.Ntq = Enums.Ntq.None

        If q.ClientInputs.State = Enums.State.California Then
            q.ClientInputs.Inflation = Enums.Inflation.Gpo
        Else
            q.ClientInputs.Inflation = Enums.Inflation.None
        End If

        q.ClientInputs.ZeroDay = Enums.ZeroDay.None

        q.ClientInputs.Sbpn = Enums.Sbpn.None

        q.ClientInputs.Survive = Enums.Survive.None

        q.ClientInputs.Rop = Enums.Rop.None

        q.ClientInputs.PayPeriod = Enums.PayPeriod.Lifetime

        q.ClientInputs.MonthlyHhc = Enums.MonthlyHhc.None

        q.ClientInputs.Indemnity = Enums.Indemnity.None

        q.ClientInputs.Security = Enums.Security.None

        q.ClientInputs.HhcPercent = Enums.HhcPercent.Percent100

        q.ClientInputs.Psb = Enums.Psb.None

        q.ClientInputs.Alf = Enums.Alf.Percent100

        q.ClientInputs.Cash = Enums.Cash.None

        q.ClientInputs.Ssb = Enums.Ssb.None

        q.ClientInputs.Injury = Enums.Injury.None

        q.ClientInputs.RgYears = Enums.RgYears.None

        q.ClientInputs.RgBuiltInEnabled = Enums.RgBuiltInEnabled.None

        ' Idaho is the only state that starts with Partnership set to Yes.
        If q.ClientInputs.State = Enums.State.Idaho Then
            q.ClientInputs.Partnership = Enums.Partnership.Yes
        Else
            q.ClientInputs.Partnership = Enums.Partnership.None
        End If

        ' The copy comes after every client input is set, so the spouse gets the same values, the
        ' state-dependent choices included.
        q.SpouseInputs.Copy(q.ClientInputs)

        ' The quote goes into the editor and then into cd.Quotes. The Dirty flag is cleared so a
        ' new default quote does not trigger a save prompt, and fillTreelist runs last so the tree
        ' shows the added quote.
        Me.Quote_Inputs_Universal1.setQuote(q)
        cd.Quotes.Add(q)
        cd.Dirty = False
        Me.fillTreelist()
        q = Nothing
    End Sub

    ''' <summary>
    ''' Compares two paths after turning each into a full path, trimming it and lowercasing it, so
    ''' "C:\Data" and "c:\data" are equal. A trailing separator is not removed here, so "C:\Data\"
    ''' does not equal "C:\Data".
    ''' </summary>
    Private Function pathsAreEqual(ByVal path1 As String, ByVal path2 As String) As Boolean
        ' An empty path never matches. This matters for special folders that resolve to "" on some
        ' systems, and for unset environment variables.
        If path1 = "" Or path2 = "" Then
            Return False
        End If

        Try
            path1 = LCase(Trim(System.IO.Path.GetFullPath(path1)))
            path2 = LCase(Trim(System.IO.Path.GetFullPath(path2)))
            Return path1 = path2
        Catch
        End Try

        ' This is reached only when GetFullPath throws. Such a path counts as equal, so
        ' thisIsABadFolderForQuotes rejects it.
        Return True
    End Function

    ''' <summary>
    ''' Returns True when the folder must not hold quotes. An empty location returns False so
    ''' the caller falls back to the My Documents subfolder. The text is trimmed
    ''' before any test; the special folders are compared case-insensitively.
    ''' </summary>
    Private Function thisIsABadFolderForQuotes(ByVal loc As String) As Boolean
        loc = Trim(loc)

        If loc = "" Then
            Return False
        End If

        ' One trailing separator is dropped so the text matches the form returned by
        ' GetFolderPath. For example, "C:\Users\me\Documents\" becomes "C:\Users\me\Documents" and
        ' then equals the Personal folder.
        If loc.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
            loc = loc.Remove(Len(loc) - 1, 1)
        End If

        If loc.EndsWith(System.IO.Path.AltDirectorySeparatorChar) Then
            loc = loc.Remove(Len(loc) - 1, 1)
        End If

        ' A bare volume such as "D:" is turned back into "D:\". Together with the step above,
        ' "D:\" becomes "D:" and then "D:\" again, and the GetPathRoot test below then rejects it
        ' as a drive root.
        If loc.EndsWith(System.IO.Path.VolumeSeparatorChar) Then
            loc &= System.IO.Path.DirectorySeparatorChar
        End If

        ' Paths that start or end with a dot, such as ".\Quotes" or "Quotes\.", are rejected
        ' before any file system checks run.
        If loc.EndsWith(".") Then Return True
        If loc.StartsWith(".") Then Return True
        ' A folder that does not exist yet is rejected here, not created. getDefaultSettings
        ' creates only the My Documents fallback.
        If Not System.IO.Directory.Exists(loc) Then Return True
        If System.IO.Path.GetPathRoot(loc) = loc Then Return True
        If Not System.IO.Path.IsPathRooted(loc) Then Return True

        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonProgramFiles), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Cookies), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.DesktopDirectory), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Favorites), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.History), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.InternetCache), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyComputer), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyMusic), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyPictures), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ProgramFiles), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Recent), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.SendTo), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.StartMenu), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Startup), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.System), loc) Then Return True
        If pathsAreEqual(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Templates), loc) Then Return True
        ' This is the root of the drive that holds the System folder.
        ' Mono has no System folder on Linux (an empty path), so there is no drive root to compare.
        Dim systemFolder As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.System)
        If systemFolder <> "" AndAlso pathsAreEqual(System.IO.Path.GetPathRoot(systemFolder), loc) Then Return True
        ' Environ returns "" for an unset variable, and pathsAreEqual returns False for "", so a
        ' missing windir or SystemRoot adds no match.
        If pathsAreEqual(Environ("windir"), loc) Then Return True
        If pathsAreEqual(Environ("SystemRoot"), loc) Then Return True

        Return False
    End Function

    ''' <summary>
    ''' This pass-through and its setter change only the in-memory settings. The setter writes
    ''' nothing to disk itself.
    ''' </summary>
    Public Function getEnableProductWISE() As Boolean
        Return ApplicationDefaultSettings.EnableProductWISE
    End Function

    Public Sub setEnableProductWISE(ByVal onoff As Boolean)
        ApplicationDefaultSettings.EnableProductWISE = onoff
    End Sub

    ''' <summary>
    ''' Loads the per-user settings, lets the config file override the quotes folder, checks that
    ''' folder, saves the result, makes sure the folder exists and fills the agent name box.
    ''' </summary>
    Private Sub getDefaultSettings()
        Dim sLocationFromConfigFile As String = ""
        Dim file As System.IO.TextReader = Nothing
        ' The config value is read first but applied only after the XML file is loaded, so a
        ' non-empty config value always wins over the saved location.
        sLocationFromConfigFile = System.Configuration.ConfigurationManager.AppSettings("DefaultLocationForQuotes")

        Dim appdatapath As String = Application.UserAppDataPath

        Dim version As String = Application.ProductVersion

        ' UserAppDataPath ends with the product version. Removing the separator plus the version
        ' (length + 1 characters) keeps one settings file shared across versions.
        If appdatapath.EndsWith(System.IO.Path.DirectorySeparatorChar & version) Then
            appdatapath = appdatapath.Remove(appdatapath.Length - version.Length - 1, version.Length + 1)
        End If

        UserAppDataFilename = System.IO.Path.Combine(appdatapath, "DraraLio.xml")

        Dim xs As New System.Xml.Serialization.XmlSerializer(GetType(QuoteSoftwareSettings))
        Try
            If System.IO.File.Exists(UserAppDataFilename) Then
                Try
                    file = New System.IO.StreamReader(UserAppDataFilename)
                    ' Deserialize rebuilds QuoteSoftwareSettings from the XML file. If that fails,
                    ' the Catch below uses the same default values as the branch with no file.
                    ApplicationDefaultSettings = xs.Deserialize(file)
                Catch ex As Exception 'this should not fire unless the file gets corrupted somehow
                    ApplicationDefaultSettings = Nothing
                    ApplicationDefaultSettings = New QuoteSoftwareSettings
                    ApplicationDefaultSettings.DefaultLocationForQuotes = ""
                    ApplicationDefaultSettings.DefaultApplicationState = Enums.State.California
                    ApplicationDefaultSettings.RememberAgentChecked = True
                    ApplicationDefaultSettings.LastWindowTop = 0
                    ApplicationDefaultSettings.LastWindowLeft = 0
                    ApplicationDefaultSettings.LastWindowState = FormWindowState.Normal
                    ApplicationDefaultSettings.EnableProductWISE = False
                Finally
                    file.Close()
                    file = Nothing
                End Try
            Else
                ApplicationDefaultSettings = Nothing
                ApplicationDefaultSettings = New QuoteSoftwareSettings
                ApplicationDefaultSettings.DefaultLocationForQuotes = ""
                ApplicationDefaultSettings.DefaultApplicationState = Enums.State.California
                ApplicationDefaultSettings.RememberAgentChecked = True
                ApplicationDefaultSettings.LastWindowTop = 0
                ApplicationDefaultSettings.LastWindowLeft = 0
                ApplicationDefaultSettings.LastWindowState = FormWindowState.Normal
                ApplicationDefaultSettings.EnableProductWISE = False
            End If
        Catch
        End Try

        If sLocationFromConfigFile <> "" Then
            ' The config location is also kept in the settings that are saved below, so it goes
            ' into the XML file too.
            ApplicationDefaultSettings.DefaultLocationForQuotes = sLocationFromConfigFile
        End If

        ' A rejected folder produces one critical message and is cleared, which sends it to the My
        ' Documents fallback below.
        If thisIsABadFolderForQuotes(ApplicationDefaultSettings.DefaultLocationForQuotes) Then
            MsgBox("The folder specified in the configuration file to store saved quotes is not valid." & vbNewLine & vbNewLine & "The folder """ & ApplicationDefaultSettings.DefaultLocationForQuotes & """ is most likely an invalid path or at the root of one of Windows' special folders." & vbNewLine & vbNewLine & "For now, quotes will be saved locally in the ""\My Documents\ObdaLor Assured Quotes"" folder." & vbNewLine & vbNewLine & "Please check the configuration file, make sure the path exists and that you have permission to save there.", MsgBoxStyle.Critical, "DraraLio")
            ApplicationDefaultSettings.DefaultLocationForQuotes = ""
        End If

        If ApplicationDefaultSettings.DefaultLocationForQuotes = "" Then
            ' With no usable location, quotes go to "ObdaLor Assured Quotes" under the Personal
            ' folder.
            ApplicationDefaultSettings.DefaultLocationForQuotes = System.IO.Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal), "ObdaLor Assured Quotes")
        End If

        ' Settings are saved before the folder is created, so the resolved location is kept even
        ' if creating it fails; that failure is swallowed below.
        SaveApplicationDefaultSettings()

        Try
            If Not System.IO.Directory.Exists(ApplicationDefaultSettings.DefaultLocationForQuotes) Then
                System.IO.Directory.CreateDirectory(ApplicationDefaultSettings.DefaultLocationForQuotes)
            End If
        Catch
        End Try

        ' The remembered agent name is put in the name box only; cd receives it through the
        ' name-box handling.
        If ApplicationDefaultSettings.RememberAgentChecked = True Then
            Me.aFullname.Text = ApplicationDefaultSettings.RememberAgentFullname
            Me.RememberAgentCheckbox.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Writes ApplicationDefaultSettings as XML to UserAppDataFilename, which getDefaultSettings
    ''' sets. Any write error is swallowed, so the settings are simply not saved.
    ''' </summary>
    Private Sub SaveApplicationDefaultSettings()

        Dim file As System.IO.TextWriter

        Dim xs As New System.Xml.Serialization.XmlSerializer(GetType(QuoteSoftwareSettings))
        Try
            file = New System.IO.StreamWriter(UserAppDataFilename)
            xs.Serialize(file, ApplicationDefaultSettings)
            file.Close()
        Catch ex As Exception

        Finally
            If file IsNot Nothing Then file.Close()
            file = Nothing
        End Try
        xs = Nothing
    End Sub

    ''' <summary>
    ''' A Default.uoq in the quotes folder serves as the starting quote; without it the built-in
    ''' defaults are used.
    ''' </summary>
    Private Sub getDefaultQuote()
        If System.IO.File.Exists(System.IO.Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, "Default.uoq")) Then
            OpenDocument(System.IO.Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, "Default.uoq"))
        Else
            getDefaultQuoteManually()
        End If
    End Sub

    Private Sub miExit_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miExit.ItemClick
        Me.Close()
    End Sub

#Region "Themes"
    ''' <summary>
    ''' Classic paint styles reset the look and feel to its default, while skins set the skin and
    ''' switch the bar manager to the "Skin" paint style. A value in neither group changes no style
    ''' and sets an empty caption.
    ''' </summary>
    Private Sub SetTheme(ByVal i As Themes)
        Dim skinname As String = ""

        Select Case i
            Case Themes.Default, Themes.WindowsXP, Themes.OfficeXP, Themes.Office2000, Themes.Office2003
                Select Case i
                    Case Themes.Default
                        skinname = "Default"
                    Case Themes.Office2000
                        skinname = "Office2000"
                    Case Themes.Office2003
                        skinname = "Office2003"
                    Case Themes.OfficeXP
                        skinname = "OfficeXP"
                    Case Themes.WindowsXP
                        skinname = "WindowsXP"
                End Select
                Me.Bm.GetController.PaintStyleName = skinname
                Me.Bm.GetController.ResetStyleDefaults()
                DevExpress.LookAndFeel.UserLookAndFeel.Default.SetDefaultStyle()
            Case Themes.Caramel, Themes.TheAsphaltWorld, Themes.LiquidSky, Themes.Coffee, Themes.Stardust, Themes.GlassOceans, Themes.MoneyTwins, Themes.LondonLiquidSky, Themes.AimSkin

                Select Case i
                    Case Themes.AimSkin
                        skinname = "AimSkin"
                    Case Themes.Caramel
                        skinname = "Caramel"
                    Case Themes.Coffee
                        skinname = "Coffee"
                    Case Themes.GlassOceans
                        skinname = "Glass Oceans"
                    Case Themes.LiquidSky
                        skinname = "Liquid Sky"
                    Case Themes.LondonLiquidSky
                        skinname = "London Liquid Sky"
                    Case Themes.MoneyTwins
                        skinname = "Money Twins"
                    Case Themes.Stardust
                        skinname = "Stardust"
                    Case Themes.TheAsphaltWorld
                        skinname = "The Asphalt World"
                End Select
                ' The skin names must match the registered skin names, including their spaces,
                ' such as "Liquid Sky". AimSkin and the bonus skins are registered in
                ' myInitializeComponent.
                DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(skinname)
                Me.Bm.GetController.PaintStyleName = "Skin"
                Me.Bm.GetController.ResetStyleDefaults()
        End Select

        'set the status caption of the current theme
        Me.BarStaticItem1.Caption = skinname

    End Sub
#End Region

    ''' <summary>
    ''' Cycles through the themes one per tick. The timer is stopped while a theme is applied so
    ''' ticks do not pile up during repainting.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Timer1.Enabled = False

        ' The Static counter keeps its value between ticks and is passed to SetTheme as a Themes
        ' value. It runs 0, 1, up to 13, and then wraps to 0.
        Static i As Integer = 0

        SetTheme(i)
        i += 1

        If i > 13 Then i = 0

        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' When nothing has changed it returns No without asking, so callers go on without saving.
    ''' Otherwise the user picks Yes, No or Cancel, and desiredaction fills in the question.
    ''' </summary>
    Private Function SaveChanges(ByVal desiredaction As String) As DialogResult
        If cd.Dirty = False Then
            Return DialogResult.No
        Else
            Return MsgBox("Before you " & desiredaction & ", do you want to save your changes to the current Client?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel + MsgBoxStyle.DefaultButton1, "Save Current Changes?")
        End If
    End Function

    ''' <summary>
    ''' Replaces cd with a new client holding one default quote, after offering to save the current
    ''' one.
    ''' </summary>
    Private Sub CreateBlankClientDocument()
        Try
            ' Passes the Guid column of the focused quote. With no focused node, the prompt
            ' below still runs.
            getActiveQuote(Me.tlQuotes.FocusedNode.Item(0))
        Catch ex As Exception
        End Try
        Try
            ' Cancel, a cancelled save dialog or any error here leaves the current client
            ' untouched.
            Select Case SaveChanges("create a new Client")
                Case DialogResult.Yes
                    'the user wants to save their current work but they did it from the menu option rather than file --> save so i have to bring the dialog up if it has never been saved before
                    If SaveClientDialog() = DialogResult.Cancel Then Exit Sub
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        Catch ex As Exception
            Exit Sub

        End Try

        ' getDefaultQuote must run after the new ClientDocument exists, because the default quote
        ' is added to cd.Quotes.
        cd = Nothing
        cd = New ClientDocument
        getDefaultQuote()
        If ApplicationDefaultSettings.RememberAgentChecked = True Then
            cd.AgentInfo.FullName = ApplicationDefaultSettings.RememberAgentFullname
        End If

        setDisplayNames()
        ' Cleared last, because loading the default quote and filling the names may mark the
        ' document as changed.
        cd.Dirty = False
    End Sub

    ''' <summary>
    ''' Opens a client chosen by agent and client FileAs names. If that file is missing, it starts a
    ''' new blank client instead.
    ''' </summary>
    Private Sub OpenDocumentDialog()
        Dim dd As New Quote_Open_Client

        getActiveQuote(Me.tlQuotes.FocusedNode.Item(0))
        Select Case SaveChanges("open a different Client")
            Case DialogResult.Yes
                If SaveClientDialog() = DialogResult.Cancel Then Exit Sub
            Case DialogResult.Cancel
                Exit Sub
        End Select
        dd.ApplicationDefaultSettings = Me.ApplicationDefaultSettings
        dd.AgentFileAs = cd.AgentInfo.FileAs
        dd.FileAs = cd.FileAs
        If dd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim NewFilename As String
            ' The path is built as folder\AgentFileAs\FileAs\FileAs.uoq. With quotes folder Q,
            ' agent A and client F this gives Q\A\F\F.uoq, the same layout SaveClientDialog
            ' writes.
            NewFilename = ApplicationDefaultSettings.DefaultLocationForQuotes
            NewFilename = System.IO.Path.Combine(NewFilename, dd.AgentFileAs)
            NewFilename = System.IO.Path.Combine(NewFilename, dd.FileAs)
            NewFilename = System.IO.Path.Combine(NewFilename, dd.FileAs & ".uoq")
            If IO.File.Exists(NewFilename) Then
                OpenDocument(NewFilename)
            Else
                Me.CreateBlankClientDocument()
            End If
            setDisplayNames()
            cd.Dirty = False
        End If
        dd.Dispose()
        dd = Nothing
    End Sub

    ''' <summary>
    ''' Checks all three name boxes without stopping at the first bad one, so every invalid box gets
    ''' its own error mark. The marks are cleared first so corrected boxes lose their old error, and
    ''' a single beep sounds on failure.
    ''' </summary>
    Private Function checkAgentAndClientNames() As Boolean
        checkAgentAndClientNames = True
        ErrorProvider1.SetError(Me.cFullName, "")
        ErrorProvider1.SetError(Me.sFullName, "")
        ErrorProvider1.SetError(Me.aFullname, "")

        If Not isValidFilename(cFullName.Text) Then
            ErrorProvider1.SetError(Me.cFullName, "Please enter a valid Client name.")
            checkAgentAndClientNames = False
        End If

        If Not isValidFilename(sFullName.Text) Then
            ErrorProvider1.SetError(Me.sFullName, "Please enter a valid Client name.")
            checkAgentAndClientNames = False
        End If


        If Not isValidFilename(aFullname.Text) Then
            ErrorProvider1.SetError(Me.aFullname, "Please enter a valid Agent name.")
            checkAgentAndClientNames = False
        End If

        If Not checkAgentAndClientNames Then
            Beep()
        End If
    End Function

    ''' <summary>
    ''' Saves the client to quotes folder\AgentFileAs\FileAs\FileAs.uoq, the path OpenDocumentDialog
    ''' reads, after the user confirms the names in Quote_Save_Client. Cancel writes nothing.
    ''' </summary>
    Private Function SaveClientDialog() As DialogResult
        ' Invalid names stop the save before the dialog opens and are reported as Cancel, which
        ' also makes the new and open commands give up.
        If Not checkAgentAndClientNames() Then Return DialogResult.Cancel
        getActiveQuote(Me.tlQuotes.FocusedNode.Item(0))

        Dim dd As New Quote_Save_Client
        dd.ApplicationDefaultSettings = Me.ApplicationDefaultSettings
        dd.ClientFullname = cd.ClientInfo.FullName
        dd.SpouseFullname = cd.SpouseInfo.FullName
        dd.AgentFullname = cd.AgentInfo.FullName
        dd.AgentFileAs = cd.AgentInfo.FileAs
        dd.FileAs = cd.FileAs
        If dd.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return DialogResult.Cancel

        ' The names as confirmed in the dialog go back through the name boxes, which parse them.
        cFullName.Text = dd.ClientFullname
        sFullName.Text = dd.SpouseFullname
        aFullname.Text = dd.AgentFullname
        setDisplayNames()

        Dim folder As String = System.IO.Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, dd.AgentFileAs)
        folder = System.IO.Path.Combine(folder, dd.FileAs)
        ' CreateDirectory also creates any missing parent folders and does nothing if the folder
        ' already exists.
        System.IO.Directory.CreateDirectory(folder)
        FakeSave()
        ' Cleared before the write, as the file keeps the flag: a saved client opens unchanged.
        ' The quote on screen is saved too, so it is the editor's new baseline as well.
        cd.Dirty = False
        Quote_Inputs_Universal1.ChangedSinceLoaded = False
        SaveDocument(System.IO.Path.Combine(folder, dd.FileAs & ".uoq"))
        dd.Dispose()
        dd = Nothing
        Return DialogResult.OK
    End Function

    ''' <summary>
    ''' Blocks the caller while a progress form runs. The form is shown modelessly, its timer is
    ''' started, and messages are pumped until the form sets its DialogResult to OK.
    ''' </summary>
    Private Sub FakeSave()
        Dim dd As New Quote_Progress_Bar_Save
        dd.Show()
        dd.Timer1.Enabled = True
        ' DoEvents keeps the progress form and its timer running. Until the form sets OK, this
        ' loop does not return.
        While dd.DialogResult <> Windows.Forms.DialogResult.OK
            Application.DoEvents()
        End While
        dd = Nothing
    End Sub

End Class
