' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.XtraBars.Docking
' (the dock manager and dock panels: panels docked to a side of the form, with a caption; an
' auto-hidden panel is a narrow strip that opens while the mouse is over it).

Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Docking

    ''' <summary>
    ''' DevExpress's DockingStyle also has Top, Right and Fill, but here only Left and Bottom dock
    ''' the panel, and the Dock setter handles Float.
    ''' </summary>
    Public Enum DockingStyle
        Float
        Bottom
        Left
    End Enum

    Public Enum DockVisibility
        Visible
        Hidden
        AutoHide
    End Enum

    ''' <summary>
    ''' DevExpress's TabsPosition also has Top, Left and Right, but this stub has only Bottom.
    ''' </summary>
    Public Enum TabsPosition
        Bottom
    End Enum

    Public Class DockingOptions
        Public Property HideImmediatelyOnAutoHide As Boolean
        Public Property ShowCloseButton As Boolean = True
    End Class

    Public Class HiddenDockPanelCollection
        Inherits List(Of DockPanel)

        Private ReadOnly manager As DockManager

        Friend Sub New(ByVal manager As DockManager)
            Me.manager = manager
        End Sub

        Public Overloads Sub AddRange(ByVal panels As DockPanel())
            MyBase.AddRange(panels)
            For Each p As DockPanel In panels
                p.Manager = manager
            Next
        End Sub
    End Class

    Public Class RootPanelCollection
        Inherits List(Of DockPanel)

        Private ReadOnly manager As DockManager

        Friend Sub New(ByVal manager As DockManager)
            Me.manager = manager
        End Sub

        Public Overloads Sub AddRange(ByVal panels As DockPanel())
            MyBase.AddRange(panels)
            For Each p As DockPanel In panels
                p.Manager = manager
            Next
        End Sub
    End Class

    Public Class TopZIndexControlsCollection
        Inherits List(Of String)
    End Class

    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
            HiddenPanels = New HiddenDockPanelCollection(Me)
            RootPanels = New RootPanelCollection(Me)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property DockingOptions As New DockingOptions
        Public Property Form As Control
        Public ReadOnly Property HiddenPanels As HiddenDockPanelCollection
        Public ReadOnly Property RootPanels As RootPanelCollection
        Public ReadOnly Property TopZIndexControls As New TopZIndexControlsCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' The client area of a dock panel.
    Public Class ControlContainer
        Inherits Panel
    End Class

    ' A panel docked to a side of the form, with its Text as caption.
    Public Class DockPanel
        Inherits Panel

        Private Const StripSize As Integer = 22

        Private ReadOnly caption As New Label
        Private ReadOnly watch As New Timer With {.Interval = 300}
        Private side As DockingStyle = DockingStyle.Float
        Private state As DockVisibility = DockVisibility.Visible
        Private expandedSize As Integer
        Private opened As Boolean

        Friend Manager As DockManager

        Public Sub New()
            caption.Dock = DockStyle.Top
            caption.Height = 18
            caption.TextAlign = ContentAlignment.MiddleLeft
            caption.BackColor = SystemColors.ActiveCaption
            caption.ForeColor = SystemColors.ActiveCaptionText
            Controls.Add(caption)
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me, True)
            AddHandler watch.Tick, AddressOf WatchTick
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property FloatVertical As Boolean
        Public Property ID As Guid
        Public Property OriginalSize As Size
        Public Property SavedDock As DockingStyle
        Public Property SavedIndex As Integer
        Public Property TabsPosition As TabsPosition
        Public Property TabText As String = ""

        Public Shadows Property Dock As DockingStyle
            Get
                Return side
            End Get
            Set(ByVal value As DockingStyle)
                side = value
                Select Case value
                    Case DockingStyle.Left
                        MyBase.Dock = DockStyle.Left
                    Case DockingStyle.Bottom
                        MyBase.Dock = DockStyle.Bottom
                    ' In this stub, Float leaves the panel undocked where it sits, whereas
                    ' DevExpress moves a floating panel into its own float window.
                    Case Else
                        MyBase.Dock = DockStyle.None
                End Select
            End Set
        End Property

        Public Property Visibility As DockVisibility
            Get
                Return state
            End Get
            Set(ByVal value As DockVisibility)
                If value = state Then Return
                If state = DockVisibility.AutoHide Then
                    Open()
                    watch.Stop()
                End If
                state = value
                Select Case value
                    Case DockVisibility.Hidden
                        Visible = False
                    Case DockVisibility.Visible
                        EnsureOnForm()
                        Visible = True
                    Case DockVisibility.AutoHide
                        EnsureOnForm()
                        Visible = True
                        Shut()
                End Select
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            caption.Text = Text
        End Sub

        ' The client area fills what the caption leaves.
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is ControlContainer Then
                e.Control.Dock = DockStyle.Fill
                e.Control.BringToFront()
            End If
        End Sub

        ' A panel that starts hidden (HiddenPanels) is put on the manager's form when shown,
        ' docked inside the bars and outside the filled client area.
        Private Sub EnsureOnForm()
            If Parent IsNot Nothing OrElse Manager Is Nothing OrElse Manager.Form Is Nothing Then Return
            Dim host As Control = Manager.Form
            host.Controls.Add(Me)
            BringToFront()
            For Each c As Control In host.Controls
                If c.Dock = DockStyle.Fill Then c.BringToFront()
            Next
        End Sub

        Private ReadOnly Property Horizontal As Boolean
            Get
                Return side = DockingStyle.Left
            End Get
        End Property

        ' Auto-hide: only a strip with the tab text stays.
        Private Sub Shut()
            ' This stub shrinks the docked panel itself to a 22-pixel strip and widens it again on
            ' mouse-over, so the form lays out its other docked and filled controls again each
            ' time. DevExpress instead slides an auto-hidden panel over the form from a tab along
            ' the form's edge.
            If opened OrElse expandedSize = 0 Then expandedSize = If(Horizontal, Width, Height)
            opened = False
            For Each c As Control In Controls
                c.Visible = False
            Next
            If Horizontal Then Width = StripSize Else Height = StripSize
            Invalidate()
        End Sub

        Private Sub Open()
            If opened Then Return
            opened = True
            If expandedSize > 0 Then
                If Horizontal Then Width = expandedSize Else Height = expandedSize
            End If
            For Each c As Control In Controls
                c.Visible = True
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            MyBase.OnMouseEnter(e)
            If state = DockVisibility.AutoHide AndAlso Not opened Then
                Open()
                watch.Start()
            End If
        End Sub

        ' Closes the auto-hidden panel again once the mouse has left it.
        Private Sub WatchTick(ByVal sender As Object, ByVal e As EventArgs)
            If state <> DockVisibility.AutoHide OrElse Not opened Then
                watch.Stop()
                Return
            End If
            If Not RectangleToScreen(ClientRectangle).Contains(Control.MousePosition) Then
                watch.Stop()
                Shut()
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If state <> DockVisibility.AutoHide OrElse opened Then Return
            Dim label As String = If(TabText <> "", TabText, Text)
            Using brush As New SolidBrush(ForeColor)
                If Horizontal Then
                    Dim saved = e.Graphics.Save()
                    ' Rotated a quarter turn clockwise: the text runs down the strip.
                    e.Graphics.TranslateTransform(StripSize - 4, 4)
                    e.Graphics.RotateTransform(90)
                    e.Graphics.DrawString(label, Font, brush, 0, 0)
                    e.Graphics.Restore(saved)
                Else
                    e.Graphics.DrawString(label, Font, brush, 4, 4)
                End If
            End Using
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then watch.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
