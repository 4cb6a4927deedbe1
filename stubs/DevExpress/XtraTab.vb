' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.XtraTab
' (tab control and pages on the WinForms TabControl; hidden pages are taken out of the tab strip).

Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraTab

    ''' <summary>
    ''' DevExpress's TabOrientation also has a Vertical value; this stub has only Default and
    ''' Horizontal.
    ''' </summary>
    Public Enum TabOrientation
        [Default]
        Horizontal
    End Enum

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage

        Public Sub New(ByVal prevPage As XtraTabPage, ByVal page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private isVisible As Boolean = True

        ' The tab control this page belongs to, also while it is hidden.
        Friend OwnerControl As XtraTabControl

        Public ReadOnly Property Appearance As New PageAppearance

        ' False takes the page out of the tab strip; True puts it back at its place.
        Public Property PageVisible As Boolean
            Get
                Return isVisible
            End Get
            Set(ByVal value As Boolean)
                If value = isVisible Then Return
                isVisible = value
                If OwnerControl IsNot Nothing Then OwnerControl.UpdatePageVisibility(Me)
            End Set
        End Property
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        ' Every page in its order, hidden ones included.
        Private ReadOnly allPages As New List(Of XtraTabPage)
        Private initCount As Integer
        Private pendingPage As XtraTabPage
        Private lastPage As XtraTabPage
        Private imageSource As Object

        Public Event SelectedPageChanged(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

        ''' <summary>
        ''' The appearance objects here and on each page, and LookAndFeel, are never read by this
        ''' stub, so colours and fonts set on them have no effect, whereas DevExpress paints the
        ''' tabs with them.
        ''' </summary>
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        ''' <summary>
        ''' BorderStyle, BorderStylePage, HeaderAutoFill, HeaderOrientation, PaintStyleName,
        ''' ShowHeaderFocus and ShowTabHeader are only stored in this stub and change nothing on
        ''' screen, so ShowTabHeader set to False still shows the tab strip, unlike DevExpress,
        ''' which then hides the headers.
        ''' </summary>
        Public Property BorderStyle As BorderStyles
        Public Property BorderStylePage As BorderStyles
        Public Property HeaderAutoFill As DefaultBoolean
        Public Property HeaderOrientation As TabOrientation
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property PaintStyleName As String = ""
        Public Property ShowHeaderFocus As DefaultBoolean
        Public Property ShowTabHeader As DefaultBoolean

        ' An ImageList or an ImageCollection.
        Public Property Images As Object
            Get
                Return imageSource
            End Get
            Set(ByVal value As Object)
                imageSource = value
                If TypeOf value Is ImageList Then
                    ImageList = CType(value, ImageList)
                ElseIf TypeOf value Is ImageCollection Then
                    Dim coll = CType(value, ImageCollection)
                    Dim list As New ImageList With {.ImageSize = coll.ImageSize, .ColorDepth = ColorDepth.Depth32Bit}
                    For Each img As Image In coll.Images.Inner
                        list.Images.Add(img)
                    Next
                    ImageList = list
                Else
                    ImageList = Nothing
                End If
            End Set
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal page As XtraTabPage)
                If page IsNot Nothing AndAlso TabPages.Contains(page) Then
                    SelectedTab = page
                Else
                    pendingPage = page
                End If
            End Set
        End Property

        ' The position of the selected page among all pages, hidden ones included.
        Public Property SelectedTabPageIndex As Integer
            Get
                Return allPages.IndexOf(SelectedTabPage)
            End Get
            Set(ByVal index As Integer)
                If index >= 0 AndAlso index < allPages.Count Then SelectedTabPage = allPages(index)
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, XtraTabPage)
            If page IsNot Nothing AndAlso Not allPages.Contains(page) Then
                allPages.Add(page)
                page.OwnerControl = Me
            End If
        End Sub

        Friend Sub UpdatePageVisibility(ByVal page As XtraTabPage)
            If initCount > 0 Then Return
            ApplyVisibility(page)
            CheckPageChanged()
        End Sub

        Private Sub ApplyVisibility(ByVal page As XtraTabPage)
            Dim selected As TabPage = SelectedTab
            If Not page.PageVisible Then
                If TabPages.Contains(page) Then
                    ' Another page is selected first: Mono leaves the page that takes the place of a
                    ' removed selected page hidden.
                    If SelectedTab Is page AndAlso TabPages.Count > 1 Then SelectedIndex = If(SelectedIndex = 0, 1, SelectedIndex - 1)
                    TabPages.Remove(page)
                End If
            ElseIf Not TabPages.Contains(page) Then
                Dim at As Integer = 0
                For Each p As XtraTabPage In allPages
                    If p Is page Then Exit For
                    If TabPages.Contains(p) Then at += 1
                Next
                TabPages.Insert(at, page)
            End If
            ' Inserting or removing a page may move the selection silently: keep the selected page.
            If selected IsNot Nothing AndAlso TabPages.Contains(selected) AndAlso SelectedTab IsNot selected Then SelectedTab = selected
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            CheckPageChanged()
        End Sub

        Private Sub CheckPageChanged()
            If initCount > 0 Then Return
            Dim page = SelectedTabPage
            If page Is lastPage Then Return
            Dim prev = lastPage
            lastPage = page
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, page))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initCount = 0 Then Return
            If initCount = 1 Then
                For Each p As XtraTabPage In allPages.ToArray()
                    ApplyVisibility(p)
                Next
                If pendingPage IsNot Nothing AndAlso TabPages.Contains(pendingPage) Then SelectedTab = pendingPage
                pendingPage = Nothing
                lastPage = SelectedTabPage
            End If
            initCount -= 1
        End Sub
    End Class

End Namespace
