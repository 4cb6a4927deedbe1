' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.XtraEditors.Repository
' (the Properties objects of the editors; most settings pass through to the WinForms control).

Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        ' The editor these settings belong to (Nothing for a standalone item); it shows the Appearance.
        Friend Owner As Control
        Private initCount As Integer

        Public Sub New()
            AddHandler Appearance.Changed, Sub() If Owner IsNot Nothing Then Appearance.ApplyTo(Owner, True)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject

        ' True between BeginInit and EndInit (the designer's initialisation): no value events then.
        Friend ReadOnly Property IsLoading As Boolean
            Get
                Return initCount > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initCount > 0 Then initCount -= 1
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits List(Of RepositoryItem)
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private border As BorderStyles
        Private isReadOnly As Boolean

        Public Sub New()
        End Sub

        ''' <summary>
        ''' AllowFocused, AppearanceDisabled and AutoHeight are only stored in this stub. In
        ''' DevExpress they stop the editor taking focus, color a disabled editor and fit its height
        ''' to the font.
        ''' </summary>
        Public Property AllowFocused As Boolean = True
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public Property AutoHeight As Boolean = True
        ''' <summary>
        ''' DisplayFormat is only stored here. TextEdit builds its text with Convert.ToString alone,
        ''' whereas DevExpress formats the shown text with it.
        ''' </summary>
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property Name As String = ""

        Public Property BorderStyle As BorderStyles
            Get
                Return border
            End Get
            Set(ByVal value As BorderStyles)
                border = value
                Dim box = TryCast(Owner, TextBox)
                If box IsNot Nothing Then
                    ' Every style but NoBorder gives the same 3D border here, while DevExpress
                    ' draws Simple, HotFlat, UltraFlat and the others each in its own way.
                    box.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.Fixed3D)
                End If
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return isReadOnly
            End Get
            Set(ByVal value As Boolean)
                isReadOnly = value
                Dim box = TryCast(Owner, TextBox)
                If box IsNot Nothing Then box.ReadOnly = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New EditorButtonCollection
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private editStyle As TextEditStyles
        Private ReadOnly itemList As ComboBoxItemCollection

        Friend Sub New(ByVal box As ComboBox)
            Owner = box
            itemList = New ComboBoxItemCollection(box)
        End Sub

        Public Property DropDownRows As Integer
            Get
                Return CType(Owner, ComboBox).MaxDropDownItems
            End Get
            Set(ByVal value As Integer)
                CType(Owner, ComboBox).MaxDropDownItems = Math.Max(1, value)
            End Set
        End Property

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return itemList
            End Get
        End Property

        ' DisableTextEditor / HideTextEditor: the text can't be typed, only picked from the list.
        Public Property TextEditStyle As TextEditStyles
            Get
                Return editStyle
            End Get
            Set(ByVal value As TextEditStyles)
                editStyle = value
                Dim box = CType(Owner, ComboBox)
                Dim shown As String = box.Text
                box.DropDownStyle = If(value = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                ' The value shown before stays selected when it is one of the items.
                If box.SelectedIndex < 0 AndAlso shown <> "" Then box.SelectedIndex = box.FindStringExact(shown)
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Public Property AutoHeight As Boolean = True
        Public Property CheckStyle As CheckStyles
        Public Property PictureChecked As Image
        Public Property PictureUnchecked As Image
        Public Property RadioGroupIndex As Integer = -1

        ' The text shown beside the box.
        Public Property Caption As String
            Get
                Return If(Owner Is Nothing, "", Owner.Text)
            End Get
            Set(ByVal value As String)
                If Owner IsNot Nothing Then Owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Public Property AllowFocused As Boolean = True
        Public Property BorderStyle As BorderStyles
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Public Property StartColor As Color
        Public Property EndColor As Color
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Private ReadOnly Property Bar As ProgressBar
            Get
                Return CType(Owner, ProgressBar)
            End Get
        End Property

        Public Property Minimum As Integer
            Get
                Return Bar.Minimum
            End Get
            Set(ByVal value As Integer)
                Bar.Minimum = value
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return Bar.Maximum
            End Get
            Set(ByVal value As Integer)
                Bar.Maximum = value
            End Set
        End Property

        Public Property [Step] As Integer
            Get
                Return Bar.Step
            End Get
            Set(ByVal value As Integer)
                Bar.Step = value
            End Set
        End Property
    End Class

End Namespace
