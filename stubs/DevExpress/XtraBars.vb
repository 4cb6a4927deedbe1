' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.XtraBars
' (the bar manager: bars, bar items and their links, shown as a MenuStrip, ToolStrips and a StatusStrip).

Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarCanDockStyle
        Bottom
    End Enum

    ''' <summary>
    ''' DevExpress's BarDockStyle also has None, Left, Right and Standalone, but this stub has only
    ''' Top and Bottom, and BarManager puts every bar that is not Bottom at the top.
    ''' </summary>
    Public Enum BarDockStyle
        Top
        Bottom
    End Enum

    Public Enum BarItemCaptionAlignment
        Left
        Bottom
    End Enum

    ''' <summary>
    ''' DevExpress's BarItemVisibility also has OnlyInCustomizing and OnlyInRuntime, but this stub
    ''' has only Always and Never.
    ''' </summary>
    Public Enum BarItemVisibility
        Always
        Never
    End Enum

    ''' <summary>
    ''' DevExpress's BarStaticItemSize also has Content, but this stub has only None and Spring.
    ''' </summary>
    Public Enum BarStaticItemSize
        None
        Spring
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' In this stub the arguments carry no data, whereas DevExpress's ItemClickEventArgs gives
        ''' the clicked Item and Link.
        ''' </summary>
        Friend Sub New()
        End Sub
    End Class

    Public Class ListItemClickEventArgs
        Inherits EventArgs

        Friend Sub New()
        End Sub
    End Class

    Public Class BarShortcut
        Friend ReadOnly Key As Keys

        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class BarManagerCategory
        Friend ReadOnly Name As String

        ''' <summary>
        ''' In this stub the id is ignored and only the name is kept, whereas a DevExpress category
        ''' keeps its Guid.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal id As Guid)
            Me.Name = name
        End Sub

        ''' <summary>
        ''' In this stub the id and visible arguments are ignored, whereas DevExpress keeps both on
        ''' the category.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal id As Guid, ByVal visible As Boolean)
            Me.Name = name
        End Sub
    End Class

    Public Class BarManagerCategoryCollection
        Inherits List(Of BarManagerCategory)
    End Class

    ' A command, sub-menu, list or status text. Its links in bars and sub-menus are shown by the
    ' manager; every change of Caption, Enabled or Visibility is passed on to them (Changed).
    Public MustInherit Class BarItem
        Inherits Component

        Private itemCaption As String = ""
        Private itemEnabled As Boolean = True
        Private itemVisibility As BarItemVisibility

        Friend Event Changed As EventHandler

        Public Property Caption As String
            Get
                Return itemCaption
            End Get
            Set(ByVal value As String)
                itemCaption = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return itemEnabled
            End Get
            Set(ByVal value As Boolean)
                itemEnabled = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return itemVisibility
            End Get
            Set(ByVal value As BarItemVisibility)
                itemVisibility = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property CategoryGuid As Guid
        Public Property Id As Integer
        Public Property Name As String = ""
    End Class

    Public Class BarItems
        Inherits List(Of BarItem)
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Event ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)

        Public Property Glyph As Image
        Public Property ImageIndex As Integer = -1
        Public Property ItemShortcut As BarShortcut

        ' True when the program handles ItemClick: only then does the shortcut take the key.
        Friend ReadOnly Property HasClickHandler As Boolean
            Get
                Return ItemClickEvent IsNot Nothing
            End Get
        End Property

        Friend Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs)
        End Sub
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem

        Public Property CaptionAlignment As BarItemCaptionAlignment
        Public Property LargeGlyph As Image
        Public Property LargeImageIndex As Integer = -1
        Public Property ShowCaptionOnBar As Boolean = True
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New LinksInfo
    End Class

    Public Class BarListItemStrings
        Inherits List(Of Object)

        Public Overloads Sub AddRange(ByVal items As Object())
            MyBase.AddRange(items)
        End Sub
    End Class

    ' A list of strings shown as menu entries in place of the item; picking one sets ItemIndex.
    Public Class BarListItem
        Inherits BarItem

        Private picked As Integer = -1

        Public Event ListItemClick(ByVal sender As Object, ByVal e As ListItemClickEventArgs)

        Public ReadOnly Property Strings As New BarListItemStrings

        Public ReadOnly Property ItemIndex As Integer
            Get
                Return picked
            End Get
        End Property

        Friend Sub PerformListClick(ByVal index As Integer)
            picked = index
            RaiseEvent ListItemClick(Me, New ListItemClickEventArgs)
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property AutoSize As BarStaticItemSize
        Public Property TextAlignment As StringAlignment = StringAlignment.Near
        Public Property Width As Integer
    End Class

    ' One link of an item in a bar or sub-menu; BeginGroup puts a separator before it.
    Public Class LinkPersistInfo
        Friend ReadOnly Item As BarItem
        Friend ReadOnly BeginGroup As Boolean

        Public Sub New(ByVal item As BarItem)
            Me.New(item, False)
        End Sub

        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)
    End Class

    Public Class OptionsBar
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Inherits Component

        Private barVisible As Boolean = True

        Friend Event Changed As EventHandler

        Public Property BarName As String = ""
        Public Property CanDockStyle As BarCanDockStyle
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public Property FloatLocation As Point
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Public Property Offset As Integer
        Public ReadOnly Property OptionsBar As New OptionsBar
        Public Property Text As String = ""

        Public Property Visible As Boolean
            Get
                Return barVisible
            End Get
            Set(ByVal value As Boolean)
                barVisible = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class Bars
        Inherits List(Of Bar)
    End Class

    Public Class BarAppearances
        Public ReadOnly Property StatusBar As New AppearanceObject
    End Class

    Public Class BarAndDockingController
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property AppearancesBar As New BarAppearances
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property PaintStyleName As String = ""

        ''' <summary>
        ''' Empty in this stub, whereas in DevExpress it resets the controller's style settings to
        ''' their defaults.
        ''' </summary>
        Public Sub ResetStyleDefaults()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DefaultBarAndDockingController
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Controller As New BarAndDockingController
    End Class

    ' The area along a side of the form where the manager puts its bars.
    Public Class BarDockControl
        Inherits Panel

        Public Sub New()
            TabStop = False
        End Sub

        ' Height (top/bottom) follows the strips it holds.
        Friend Sub FitToStrips()
            If Dock <> DockStyle.Top AndAlso Dock <> DockStyle.Bottom Then Return
            Dim total As Integer = 0
            For Each c As Control In Controls
                ' The strip's Tag is its bar (Control.Visible is False until the form shows).
                Dim b As Bar = TryCast(c.Tag, Bar)
                If b Is Nothing OrElse b.Visible Then total += c.Height
            Next
            Height = total
        End Sub
    End Class

    Public Class BarDockControls
        Inherits List(Of BarDockControl)
    End Class

    ' Owns the bars of a form. When initialised (EndInit) or when the form gets its handle, the
    ' main menu becomes a MenuStrip, the status bar a StatusStrip and the other bars ToolStrips,
    ' placed in the form's bar dock controls (or on the form itself).
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly shared_controller As New BarAndDockingController
        Private owner As Control
        Private initCount As Integer
        Private built As Boolean
        ' Every strip item made for a bar item, per bar item.
        Private ReadOnly views As New Dictionary(Of BarItem, List(Of ToolStripItem))
        Private ReadOnly strips As New Dictionary(Of Bar, ToolStrip)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' In this stub AllowCustomization and AllowQuickCustomization are only stored, whereas
        ''' DevExpress uses them to allow or bar customizing the bars at run time.
        ''' </summary>
        Public Property AllowCustomization As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public ReadOnly Property Bars As New Bars
        Public ReadOnly Property Categories As New BarManagerCategoryCollection
        Public Property Controller As BarAndDockingController
        Public ReadOnly Property DockControls As New BarDockControls
        Public Property DockManager As DevExpress.XtraBars.Docking.DockManager
        Public Property Images As Object
        Public ReadOnly Property Items As New BarItems
        Public Property LargeImages As Object
        Public Property MainMenu As Bar
        Public Property MaxItemId As Integer
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property StatusBar As Bar

        Public Property Form As Control
            Get
                Return owner
            End Get
            Set(ByVal value As Control)
                If owner IsNot Nothing Then RemoveHandler owner.HandleCreated, AddressOf OwnerHandleCreated
                owner = value
                If owner IsNot Nothing Then
                    AddHandler owner.HandleCreated, AddressOf OwnerHandleCreated
                    If owner.IsHandleCreated AndAlso initCount = 0 Then Build()
                End If
            End Set
        End Property

        Public Function GetController() As BarAndDockingController
            If Controller IsNot Nothing Then Return Controller
            ' With no Controller set, DevExpress falls back to the application's default
            ' controller, the one a DefaultBarAndDockingController edits. This stub falls back to
            ' a private controller of its own, so a DefaultBarAndDockingController's settings
            ' never reach it.
            Return shared_controller
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initCount > 0 Then initCount -= 1
            If initCount = 0 AndAlso owner IsNot Nothing Then Build()
        End Sub

        Private Sub OwnerHandleCreated(ByVal sender As Object, ByVal e As EventArgs)
            If initCount = 0 Then Build()
        End Sub

        ' Makes the strips once.
        Private Sub Build()
            ' In this stub, bars and links are read only on this first build, whereas DevExpress
            ' also shows bars, links and items added later. Here later changes reach the strips
            ' only through Caption, Enabled and Visibility of items already shown and Visible of
            ' bars already built.
            If built OrElse owner Is Nothing Then Return
            built = True

            Dim topStrips As New List(Of ToolStrip)
            Dim bottomStrips As New List(Of ToolStrip)
            Dim ordered As New List(Of Bar)(Bars)
            ' In this stub, DockRow and DockCol only set the order of the strips, and each bar
            ' gets a full-width strip of its own, whereas DevExpress puts bars with the same
            ' DockRow side by side in one row, spaced by Offset.
            ordered.Sort(Function(a, b)
                             If a.DockRow <> b.DockRow Then Return a.DockRow.CompareTo(b.DockRow)
                             Return a.DockCol.CompareTo(b.DockCol)
                         End Function)
            ' The main menu goes first, above the tool bars.
            If MainMenu IsNot Nothing AndAlso ordered.Remove(MainMenu) Then ordered.Insert(0, MainMenu)

            For Each b As Bar In ordered
                Dim strip As ToolStrip
                If b Is MainMenu Then
                    strip = New MenuStrip
                ElseIf b Is StatusBar Then
                    strip = New StatusStrip
                    Dim look As AppearanceObject = GetController().AppearancesBar.StatusBar
                    If Not look.ForeColor.IsEmpty Then strip.ForeColor = look.ForeColor
                Else
                    strip = New ToolStrip
                    strip.GripStyle = ToolStripGripStyle.Hidden
                    strip.ImageScalingSize = LargeImageSize()
                End If
                strip.Text = b.Text
                strip.Tag = b
                strip.Dock = If(b.DockStyle = BarDockStyle.Bottom, DockStyle.Bottom, DockStyle.Top)
                strips(b) = strip
                AddLinks(strip.Items, b.LinksPersistInfo, TypeOf strip Is MenuStrip OrElse TypeOf strip Is StatusStrip, b Is StatusBar)
                strip.Visible = b.Visible
                AddHandler b.Changed, AddressOf BarChanged
                If b.DockStyle = BarDockStyle.Bottom Then bottomStrips.Add(strip) Else topStrips.Add(strip)
            Next

            Place(topStrips, DockStyle.Top)
            Place(bottomStrips, DockStyle.Bottom)

            Dim f As Form = TryCast(owner, Form)
            If f IsNot Nothing AndAlso MainMenu IsNot Nothing AndAlso TypeOf strips(MainMenu) Is MenuStrip Then
                f.MainMenuStrip = CType(strips(MainMenu), MenuStrip)
            End If
            RefreshAll()
        End Sub

        ' Puts the strips in the bar dock control of that side (first strip at the outer edge).
        Private Sub Place(ByVal list As List(Of ToolStrip), ByVal side As DockStyle)
            If list.Count = 0 Then Return
            Dim host As Control = owner
            For Each d As BarDockControl In DockControls
                If d.Dock = side Then
                    host = d
                    Exit For
                End If
            Next
            ' Docked controls are laid out from the last one added, so add from the inner edge out.
            For i As Integer = list.Count - 1 To 0 Step -1
                host.Controls.Add(list(i))
                AddHandler list(i).SizeChanged, AddressOf StripSizeChanged
                AddHandler list(i).VisibleChanged, AddressOf StripSizeChanged
            Next
            If TypeOf host Is BarDockControl Then CType(host, BarDockControl).FitToStrips()
        End Sub

        Private Sub StripSizeChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim d As BarDockControl = TryCast(CType(sender, Control).Parent, BarDockControl)
            If d IsNot Nothing Then d.FitToStrips()
        End Sub

        Private Function LargeImageSize() As Size
            Dim list As ImageList = TryCast(LargeImages, ImageList)
            If list IsNot Nothing AndAlso list.Images.Count > 0 Then Return list.ImageSize
            Return New Size(16, 16)
        End Function

        Private Shared Function PickImage(ByVal source As Object, ByVal index As Integer) As Image
            If index < 0 Then Return Nothing
            Dim list As ImageList = TryCast(source, ImageList)
            If list IsNot Nothing AndAlso index < list.Images.Count Then Return list.Images(index)
            Dim collection As ImageCollection = TryCast(source, ImageCollection)
            If collection IsNot Nothing Then
                Try
                    Return collection.Images(index)
                Catch ex As ArgumentOutOfRangeException
                    Return Nothing
                End Try
            End If
            Return Nothing
        End Function

        ' Adds the strip items for a list of links; inMenu: in a menu bar or drop-down (menu items)
        ' rather than on a tool bar (buttons).
        Private Sub AddLinks(ByVal target As ToolStripItemCollection, ByVal links As LinksInfo, ByVal inMenu As Boolean, ByVal inStatus As Boolean)
            For Each link As LinkPersistInfo In links
                If link.Item Is Nothing Then Continue For
                If link.BeginGroup Then
                    Dim sep As ToolStripItem
                    If inStatus Then
                        sep = New ToolStripStatusLabel With {.BorderSides = ToolStripStatusLabelBorderSides.Left}
                    Else
                        sep = New ToolStripSeparator
                    End If
                    sep.Tag = SeparatorTag
                    target.Add(sep)
                End If
                For Each view As ToolStripItem In MakeViews(link.Item, inMenu, inStatus)
                    view.Tag = link.Item
                    target.Add(view)
                    Remember(link.Item, view)
                Next
            Next
        End Sub

        Private Shared ReadOnly SeparatorTag As New Object

        Private Sub Remember(ByVal item As BarItem, ByVal view As ToolStripItem)
            If Not views.ContainsKey(item) Then
                views(item) = New List(Of ToolStripItem)
                AddHandler item.Changed, AddressOf ItemChanged
            End If
            views(item).Add(view)
        End Sub

        Private Function MakeViews(ByVal item As BarItem, ByVal inMenu As Boolean, ByVal inStatus As Boolean) As List(Of ToolStripItem)
            Dim made As New List(Of ToolStripItem)

            If TypeOf item Is BarSubItem Then
                Dim sub_item As BarSubItem = CType(item, BarSubItem)
                If inMenu Then
                    Dim mi As New ToolStripMenuItem(sub_item.Caption)
                    AddLinks(mi.DropDownItems, sub_item.LinksPersistInfo, True, False)
                    made.Add(mi)
                Else
                    Dim dd As New ToolStripDropDownButton(sub_item.Caption)
                    AddLinks(dd.DropDownItems, sub_item.LinksPersistInfo, True, False)
                    made.Add(dd)
                End If

            ElseIf TypeOf item Is BarListItem Then
                Dim list As BarListItem = CType(item, BarListItem)
                For i As Integer = 0 To list.Strings.Count - 1
                    Dim index As Integer = i
                    Dim mi As New ToolStripMenuItem(Convert.ToString(list.Strings(i)))
                    AddHandler mi.Click, Sub() list.PerformListClick(index)
                    made.Add(mi)
                Next

            ElseIf TypeOf item Is BarStaticItem Then
                Dim st As BarStaticItem = CType(item, BarStaticItem)
                Dim label As New ToolStripStatusLabel(st.Caption)
                label.Spring = st.AutoSize = BarStaticItemSize.Spring
                Select Case st.TextAlignment
                    Case StringAlignment.Center
                        label.TextAlign = ContentAlignment.MiddleCenter
                    Case StringAlignment.Far
                        label.TextAlign = ContentAlignment.MiddleRight
                    Case Else
                        label.TextAlign = ContentAlignment.MiddleLeft
                End Select
                If Not inStatus Then
                    made.Add(New ToolStripLabel(st.Caption))
                Else
                    made.Add(label)
                End If

            ElseIf TypeOf item Is BarButtonItem Then
                Dim button As BarButtonItem = CType(item, BarButtonItem)
                Dim view As ToolStripItem
                If inMenu Then
                    Dim mi As New ToolStripMenuItem(button.Caption)
                    mi.Image = If(button.Glyph, PickImage(Images, button.ImageIndex))
                    If button.ItemShortcut IsNot Nothing AndAlso button.ItemShortcut.Key <> Keys.None Then
                        mi.ShortcutKeyDisplayString = New KeysConverter().ConvertToString(button.ItemShortcut.Key)
                        ' Only commands the program handles take their key; the others (cut, copy,
                        ' paste...) leave it to the focused editor.
                        If button.HasClickHandler Then
                            Try
                                mi.ShortcutKeys = button.ItemShortcut.Key
                            Catch ex As Exception
                                ' not a key combination a menu accepts
                            End Try
                        End If
                    End If
                    view = mi
                Else
                    Dim tb As New ToolStripButton(button.Caption)
                    tb.ToolTipText = button.Caption
                    Dim large As BarLargeButtonItem = TryCast(button, BarLargeButtonItem)
                    If large IsNot Nothing Then
                        tb.Image = If(large.LargeGlyph, PickImage(LargeImages, large.LargeImageIndex))
                        If tb.Image Is Nothing Then tb.Image = If(large.Glyph, PickImage(Images, large.ImageIndex))
                        If large.CaptionAlignment = BarItemCaptionAlignment.Bottom Then tb.TextImageRelation = TextImageRelation.ImageAboveText
                        If Not large.ShowCaptionOnBar AndAlso tb.Image IsNot Nothing Then tb.DisplayStyle = ToolStripItemDisplayStyle.Image
                    Else
                        tb.Image = If(button.Glyph, PickImage(Images, button.ImageIndex))
                    End If
                    If tb.Image IsNot Nothing Then tb.ImageScaling = ToolStripItemImageScaling.None
                    view = tb
                End If
                AddHandler view.Click, Sub() button.PerformClick()
                made.Add(view)
            End If

            Return made
        End Function

        Private Sub ItemChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As BarItem = CType(sender, BarItem)
            Dim owners As New List(Of ToolStripItemCollection)
            For Each view As ToolStripItem In views(item)
                ApplyState(item, view)
                Dim parentItems As ToolStripItemCollection = ItemsOf(view)
                If parentItems IsNot Nothing AndAlso Not owners.Contains(parentItems) Then owners.Add(parentItems)
            Next
            For Each list As ToolStripItemCollection In owners
                TidySeparators(list)
            Next
        End Sub

        Private Sub BarChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim b As Bar = CType(sender, Bar)
            If Not strips.ContainsKey(b) Then Return
            strips(b).Visible = b.Visible
            Dim d As BarDockControl = TryCast(strips(b).Parent, BarDockControl)
            If d IsNot Nothing Then d.FitToStrips()
        End Sub

        Private Shared Function ItemsOf(ByVal view As ToolStripItem) As ToolStripItemCollection
            If view.OwnerItem IsNot Nothing AndAlso TypeOf view.OwnerItem Is ToolStripDropDownItem Then
                Return CType(view.OwnerItem, ToolStripDropDownItem).DropDownItems
            End If
            If view.Owner IsNot Nothing Then Return view.Owner.Items
            Return Nothing
        End Function

        Private Shared Sub ApplyState(ByVal item As BarItem, ByVal view As ToolStripItem)
            view.Available = item.Visibility <> BarItemVisibility.Never
            view.Enabled = item.Enabled
            If Not TypeOf item Is BarListItem Then view.Text = item.Caption
            If TypeOf view Is ToolStripButton AndAlso TypeOf item Is BarButtonItem Then view.ToolTipText = item.Caption
        End Sub

        Private Sub RefreshAll()
            For Each pair As KeyValuePair(Of BarItem, List(Of ToolStripItem)) In views
                For Each view As ToolStripItem In pair.Value
                    ApplyState(pair.Key, view)
                Next
            Next
            For Each strip As ToolStrip In strips.Values
                TidyTree(strip.Items)
            Next
        End Sub

        Private Shared Sub TidyTree(ByVal list As ToolStripItemCollection)
            TidySeparators(list)
            For Each it As ToolStripItem In list
                Dim dd As ToolStripDropDownItem = TryCast(it, ToolStripDropDownItem)
                If dd IsNot Nothing Then TidyTree(dd.DropDownItems)
            Next
        End Sub

        ' Shows a separator only between two groups that each have a shown item.
        Private Shared Sub TidySeparators(ByVal list As ToolStripItemCollection)
            Dim pending As ToolStripItem = Nothing
            Dim anyShown As Boolean = False
            For Each it As ToolStripItem In list
                If it.Tag Is SeparatorTag Then
                    it.Available = False
                    If anyShown AndAlso pending Is Nothing Then pending = it
                Else
                    Dim item As BarItem = TryCast(it.Tag, BarItem)
                    If item Is Nothing OrElse item.Visibility <> BarItemVisibility.Never Then
                        If pending IsNot Nothing Then
                            pending.Available = True
                            pending = Nothing
                        End If
                        anyShown = True
                    End If
                End If
            Next
        End Sub
    End Class

End Namespace
