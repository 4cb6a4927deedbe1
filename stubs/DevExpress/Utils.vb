' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.Utils
' (appearances, FormatInfo, ImageCollection, PointFloat, enums) and DevExpress.Data(.PivotGrid) enums.

Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    ''' <summary>
    ''' DevExpress's DefaultBoolean also has a Default member, but this stub has only True and
    ''' False.
    ''' </summary>
    Public Enum DefaultBoolean
        [True]
        [False]
    End Enum

    ''' <summary>
    ''' DevExpress's HorzAlignment also has Near and Center, but this stub has only Default and Far.
    ''' </summary>
    Public Enum HorzAlignment
        [Default]
        Far
    End Enum

    ''' <summary>
    ''' DevExpress's FormatType also has Custom, which this stub lacks.
    ''' </summary>
    Public Enum FormatType
        None
        Numeric
        DateTime
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    ' Colors and font of an element. Controls that show BackColor/ForeColor/Font listen to Changed.
    Public Class AppearanceObject
        Private back, fore As Color
        Private textFont As Font

        Friend Event Changed As EventHandler

        Public Property BackColor As Color
            Get
                Return back
            End Get
            Set(ByVal value As Color)
                back = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return fore
            End Get
            Set(ByVal value As Color)
                fore = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return textFont
            End Get
            Set(ByVal value As Font)
                textFont = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public Property GradientMode As LinearGradientMode
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        ' Copies the set colors (and the font, if asked) onto a WinForms control.
        Friend Sub ApplyTo(ByVal c As Control, ByVal withFont As Boolean)
            Try
                If Not back.IsEmpty Then c.BackColor = back
            Catch ex As ArgumentException
                ' the control does not support a transparent background
            End Try
            If withFont Then
                If Not fore.IsEmpty Then c.ForeColor = fore
                If textFont IsNot Nothing Then c.Font = textFont
            End If
        End Sub
    End Class

    ' Display format: FormatType + FormatString, applied by GetDisplayText.
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        Public Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType = FormatType.None OrElse String.IsNullOrEmpty(FormatString) Then
                Return Convert.ToString(value)
            End If
            Try
                If FormatType = FormatType.Numeric AndAlso TypeOf value Is String Then
                    value = Decimal.Parse(CStr(value))
                ElseIf FormatType = FormatType.DateTime AndAlso TypeOf value Is String Then
                    value = Date.Parse(CStr(value))
                End If
                If FormatString.Contains("{") Then Return String.Format(FormatString, value)
                Return String.Format("{0:" & FormatString & "}", value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

    <Serializable>
    Public Class ImageCollectionStreamer
        Friend ReadOnly Pictures As New List(Of Image)
    End Class

    Public Class Images
        Private ReadOnly list As New List(Of Image)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Image
            Get
                Return list(index)
            End Get
        End Property

        Friend ReadOnly Property Inner As List(Of Image)
            Get
                Return list
            End Get
        End Property
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private stream As ImageCollectionStreamer

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Images As New Images
        Public Property ImageSize As Size = New Size(16, 16)

        Public Property ImageStream As ImageCollectionStreamer
            Get
                Return stream
            End Get
            Set(ByVal value As ImageCollectionStreamer)
                stream = value
                Images.Inner.Clear()
                If value IsNot Nothing Then Images.Inner.AddRange(value.Pictures)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Structure PointFloat
        Public Property X As Single
        Public Property Y As Single

        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

End Namespace

Namespace DevExpress.Data

    ''' <summary>
    ''' DevExpress's UnboundColumnType also has Boolean, DateTime and Object, but this stub has only
    ''' these four.
    ''' </summary>
    Public Enum UnboundColumnType
        Bound
        [Decimal]
        [Integer]
        [String]
    End Enum

End Namespace

Namespace DevExpress.Data.PivotGrid

    ''' <summary>
    ''' DevExpress's PivotSummaryType has Sum, Min, Max, Average and more besides Count, but this
    ''' stub has only Count.
    ''' </summary>
    Public Enum PivotSummaryType
        Count
    End Enum

End Namespace
