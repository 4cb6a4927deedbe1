' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.XtraEditors
' (forms, panels, buttons and the value editors, built on the System.Windows.Forms controls).

Imports System.ComponentModel
Imports System.IO
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me, False)
        End Sub

        ''' <summary>
        ''' AllowFormSkin is only stored here, so the form keeps the standard Windows frame, unlike
        ''' DevExpress, where it lets the skin paint the title bar and borders.
        ''' </summary>
        Public Property AllowFormSkin As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    Public Class XtraUserControl
        Inherits UserControl

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me, False)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private border As BorderStyles

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            SetStyle(ControlStyles.ResizeRedraw, True)
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me, False)
        End Sub

        ' With a BackColor2 the Appearance's gradient (BackColor to BackColor2) fills the panel.
        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            If Appearance.BackColor2.IsEmpty OrElse ClientSize.Width = 0 OrElse ClientSize.Height = 0 Then
                MyBase.OnPaintBackground(e)
                Return
            End If
            Using brush As New Drawing2D.LinearGradientBrush(ClientRectangle, Appearance.BackColor, Appearance.BackColor2, Appearance.GradientMode)
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return border
            End Get
            Set(ByVal value As BorderStyles)
                border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A panel with its Text shown as a caption bar at the top.
    Public Class GroupControl
        Inherits PanelControl

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return Font.Height + 6
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r As Rectangle = MyBase.DisplayRectangle
                Return New Rectangle(r.X, r.Y + CaptionHeight, r.Width, Math.Max(0, r.Height - CaptionHeight))
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As New Rectangle(0, 0, ClientSize.Width, CaptionHeight)
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, r)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, r.Bottom - 1, r.Right, r.Bottom - 1)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(4, 0, r.Width - 8, r.Height), ForeColor,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Private focusAllowed As Boolean = True

        ' The ordinary button face, not the parent's background, unless the Appearance sets a color.
        Public Sub New()
            BackColor = SystemColors.Control
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me, True)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        ''' <summary>
        ''' ButtonStyle is only stored in this stub; DevExpress paints the button's border according
        ''' to it.
        ''' </summary>
        Public Property ButtonStyle As BorderStyles

        ' False: clicking does not take the focus.
        Public Property AllowFocus As Boolean
            Get
                Return focusAllowed
            End Get
            Set(ByVal value As Boolean)
                focusAllowed = value
                SetStyle(ControlStyles.Selectable, value)
            End Set
        End Property
    End Class

    ' A toggle button: a click flips Checked. CheckButtons with the same GroupIndex (>= 0) in the
    ' same parent form a radio group: checking one unchecks the others, and a click leaves a
    ' checked one checked.
    Public Class CheckButton
        Inherits SimpleButton

        Private isChecked As Boolean

        Public Event CheckedChanged As EventHandler

        Public Property GroupIndex As Integer = -1

        Public Property Checked As Boolean
            Get
                Return isChecked
            End Get
            Set(ByVal value As Boolean)
                If value = isChecked Then Return
                isChecked = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
                If value AndAlso GroupIndex >= 0 AndAlso Parent IsNot Nothing Then
                    For Each c As Control In Parent.Controls
                        Dim other = TryCast(c, CheckButton)
                        If other IsNot Nothing AndAlso other IsNot Me AndAlso other.GroupIndex = GroupIndex Then other.Checked = False
                    Next
                End If
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If GroupIndex < 0 OrElse Not Checked Then Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    ' Text editor. EditValue is the committed value; every change of it raises EditValueChanged,
    ' and a change the user makes (typing, pasting) first raises EditValueChanging (cancellable);
    ' a change by code (Text, EditValue) does not - only when it really changes.
    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly props As RepositoryItemTextEdit
        Private value As Object = ""
        Private changeCount As Integer
        Private quiet As Integer
        Private byCode As Integer

        Public Event EditValueChanging(ByVal sender As Object, ByVal e As ChangingEventArgs)
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            props = CreateProperties()
            props.Owner = Me
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Friend Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return props
            End Get
        End Property

        ''' <summary>
        ''' ToolTip is only stored here, so no tip ever appears, unlike DevExpress, which shows it
        ''' when the pointer rests on the editor.
        ''' </summary>
        Public Property ToolTip As String = ""

        Public Property EditValue As Object
            Get
                Return value
            End Get
            Set(ByVal newValue As Object)
                ChangeValue(newValue, False)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal s As String)
                byCode += 1
                Try
                    MyBase.Text = s
                Finally
                    byCode -= 1
                End Try
            End Set
        End Property

        Private Shared Function Display(ByVal v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Return Convert.ToString(v)
        End Function

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If quiet = 0 AndAlso Text <> Display(value) Then ChangeValue(Text, byCode = 0)
        End Sub

        Private Sub ChangeValue(ByVal newValue As Object, ByVal byUser As Boolean)
            Dim old As Object = value
            If Object.Equals(old, newValue) Then Return
            If props.IsLoading Then
                Commit(newValue)
                Return
            End If
            If byUser Then
                Dim stamp As Integer = changeCount
                Dim args As New ChangingEventArgs(old, newValue)
                RaiseEvent EditValueChanging(Me, args)
                ' The handler set another value itself: that one stays.
                If changeCount <> stamp Then Return
                If args.Cancel Then
                    ShowText(Display(old))
                    Return
                End If
            End If
            Commit(newValue)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub Commit(ByVal newValue As Object)
            value = newValue
            changeCount += 1
            ShowText(Display(newValue))
        End Sub

        Private Sub ShowText(ByVal s As String)
            If Text = s Then Return
            quiet += 1
            Try
                Text = s
            Finally
                quiet -= 1
            End Try
        End Sub
    End Class

    ' Text editor with an ellipsis button inside, at the right; pressing it raises ButtonClick.
    Public Class ButtonEdit
        Inherits TextEdit

        ''' <summary>
        ''' This stub always shows one fixed ellipsis button, whatever Properties.Buttons holds,
        ''' unlike DevExpress, which draws one button for each entry in that collection.
        ''' </summary>
        Private ReadOnly button As New Button

        Public Event ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

        Public Sub New()
            button.Text = "..."
            button.Width = 20
            button.FlatStyle = FlatStyle.Flat
            button.Padding = Padding.Empty
            button.Margin = Padding.Empty
            button.TextAlign = ContentAlignment.MiddleCenter
            button.Font = New Font(FontFamily.GenericSansSerif, 6.0!, FontStyle.Bold)
            button.Dock = DockStyle.Right
            button.Cursor = Cursors.Default
            button.TabStop = False
            Controls.Add(button)
            AddHandler button.Click, AddressOf OnButtonPressed
        End Sub

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Private Sub OnButtonPressed(ByVal sender As Object, ByVal e As EventArgs)
            ' ButtonClick reports the first listed button, or a new Ellipsis one when the list is
            ' empty. A click therefore never names any other listed button, as it can in
            ' DevExpress.
            Dim b As EditorButton = If(Properties.Buttons.List.Count > 0, Properties.Buttons.List(0), New EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(b))
        End Sub
    End Class

    ' Drop-down editor on a ComboBox; SelectedIndexChanged is the ComboBox's own (raised on real changes).
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private ReadOnly props As RepositoryItemComboBox

        Public Sub New()
            props = New RepositoryItemComboBox(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return props
            End Get
        End Property

        Public Property EditValue As Object
            Get
                If SelectedIndex >= 0 Then Return SelectedItem
                Return Text
            End Get
            Set(ByVal value As Object)
                ' In a DropDownList box, a value that matches no item is dropped and the current
                ' selection stays as it was. DevExpress ComboBoxEdit instead accepts and shows any
                ' EditValue, whether or not it is in the list.
                Dim s As String = If(value Is Nothing OrElse IsDBNull(value), "", Convert.ToString(value))
                Dim i As Integer = FindStringExact(s)
                If i >= 0 Then
                    SelectedIndex = i
                ElseIf DropDownStyle <> ComboBoxStyle.DropDownList Then
                    Text = s
                End If
            End Set
        End Property

        ' The value is the selected item: clearing and refilling the list keeps it, and the event
        ' is raised only when another value is selected.
        Private lastValue As Object

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If props.IsLoading OrElse SelectedIndex < 0 Then Exit Sub
            If Object.Equals(SelectedItem, lastValue) Then Exit Sub
            lastValue = SelectedItem
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class

    ' Check box. CheckEdits with the same RadioGroupIndex (>= 0) in the same parent form a radio
    ' group: checking one unchecks the others. A grouped or radio-style CheckEdit stays checked
    ' when clicked again.
    Public Class CheckEdit
        Inherits CheckBox

        Private ReadOnly props As New RepositoryItemCheckEdit

        Public Sub New()
            props.Owner = Me
            AutoCheck = False
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return props
            End Get
        End Property

        Public Property ToolTip As String = ""

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property

        Private ReadOnly Property InGroup As Boolean
            Get
                Return props.RadioGroupIndex >= 0
            End Get
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If InGroup OrElse props.CheckStyle = CheckStyles.Radio Then
                Checked = True
            Else
                Checked = Not Checked
            End If
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If Checked AndAlso InGroup AndAlso Parent IsNot Nothing Then
                For Each c As Control In Parent.Controls
                    Dim other = TryCast(c, CheckEdit)
                    If other IsNot Nothing AndAlso other IsNot Me AndAlso other.Checked AndAlso
                       other.Properties.RadioGroupIndex = props.RadioGroupIndex Then
                        other.Checked = False
                    End If
                Next
            End If
            If Not props.IsLoading Then MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ' Picture box whose EditValue (an Image or the bytes of one) and Image are kept in sync.
    Public Class PictureEdit
        Inherits PictureBox

        Private ReadOnly props As New RepositoryItemPictureEdit
        Private value As Object

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            props.Owner = Me
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return props
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return value
            End Get
            Set(ByVal newValue As Object)
                If Object.Equals(value, newValue) Then Return
                value = newValue
                MyBase.Image = ToImage(newValue)
                If Not props.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Shadows Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(ByVal img As Image)
                EditValue = img
            End Set
        End Property

        Private Shared Function ToImage(ByVal v As Object) As Image
            If TypeOf v Is Image Then Return CType(v, Image)
            Dim bytes = TryCast(v, Byte())
            If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                Try
                    Return Image.FromStream(New MemoryStream(bytes))
                Catch ex As ArgumentException
                    Return Nothing
                End Try
            End If
            Return Nothing
        End Function
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar

        Private ReadOnly props As New RepositoryItemProgressBar

        Public Sub New()
            props.Owner = Me
        End Sub

        Public ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return props
            End Get
        End Property

        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(ByVal pos As Integer)
                Value = Math.Max(Minimum, Math.Min(Maximum, pos))
            End Set
        End Property
    End Class

End Namespace
