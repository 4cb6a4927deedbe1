' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.XtraReports and
' DevExpress.XtraReports.UI (report, bands, labels, lines, tables, subreports, bindings, grouping).
' The report engine itself is in XtraReports.Engine.vb, the outputs in XtraReports.Output.vb.

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing

Namespace DevExpress.XtraReports

    ''' <summary>
    ''' Only VisualBasic exists in this stub; DevExpress also offers CSharp and JScript for report
    ''' scripts.
    ''' </summary>
    Public Enum ScriptLanguage
        VisualBasic
    End Enum

End Namespace

Namespace DevExpress.XtraReports.UI

    ''' <summary>
    ''' Only None and AfterBand exist here, while DevExpress also has BeforeBand and the variants
    ''' that skip the first or last entry.
    ''' </summary>
    Public Enum PageBreak
        None
        AfterBand
    End Enum

    ''' <summary>
    ''' Only Ascending exists in this stub; DevExpress's XRColumnSortOrder also has None and
    ''' Descending.
    ''' </summary>
    Public Enum XRColumnSortOrder
        Ascending
    End Enum

    ''' <summary>
    ''' These arguments carry nothing in this stub, unlike DevExpress's PrintOnPageEventArgs, which
    ''' gives handlers the page index, the page count and a Cancel flag.
    ''' </summary>
    Public Class PrintOnPageEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub PrintOnPageEventHandler(ByVal sender As Object, ByVal e As PrintOnPageEventArgs)

    Public Class StyleUsing
        Public Property UseFont As Boolean = True
        Public Property UseBackColor As Boolean = True
    End Class

    ' Binds a control property (only "Text" is used) to "table.column" of the report's data,
    ' with an optional composite format such as "{0:#,##0.00}".
    Public Class XRBinding
        Friend ReadOnly PropertyName As String
        Friend ReadOnly DataMember As String
        Friend ReadOnly FormatString As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub

        ''' <summary>
        ''' The dataSource argument is dropped in this stub, unlike DevExpress's XRBinding, which
        ''' keeps it as its DataSource, so a binding here can only name a member of the report's own
        ''' data.
        ''' </summary>
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    Public Class XRBindingCollection
        Friend ReadOnly Items As New List(Of XRBinding)

        Public Sub AddRange(ByVal bindings() As XRBinding)
            Items.AddRange(bindings)
        End Sub
    End Class

    Public Class GroupField
        Friend ReadOnly FieldName As String

        ''' <summary>
        ''' The sort order is dropped in this stub, unlike DevExpress's GroupField, which keeps it
        ''' in SortOrder and sorts the group by it.
        ''' </summary>
        Public Sub New(ByVal fieldName As String, ByVal sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
        End Sub
    End Class

    Public Class GroupFieldCollection
        Friend ReadOnly Items As New List(Of GroupField)

        Public Sub AddRange(ByVal fields() As GroupField)
            Items.AddRange(fields)
        End Sub
    End Class

    ' Child controls of a band, a table (its rows) or a table row (its cells), found by Name.
    Public Class XRControlCollection
        Implements IEnumerable

        Friend ReadOnly Items As New List(Of XRControl)

        Public Sub AddRange(ByVal controls() As XRControl)
            Items.AddRange(controls)
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As XRControl
            Get
                For Each control As XRControl In Items
                    If String.Equals(control.Name, name, StringComparison.OrdinalIgnoreCase) Then Return control
                Next
                Return Nothing
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator()
        End Function
    End Class

    Public Class BandCollection
        Implements IEnumerable

        Friend ReadOnly Items As New List(Of Band)

        Public Sub Add(ByVal band As Band)
            Items.Add(band)
        End Sub

        Public Sub AddRange(ByVal bands() As Band)
            Items.AddRange(bands)
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Band
            Get
                For Each band As Band In Items
                    If String.Equals(band.Name, name, StringComparison.OrdinalIgnoreCase) Then Return band
                Next
                Return Nothing
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator()
        End Function
    End Class

    ' Base of every report element. Position and size are kept in report units (1/100 inch).
    ' For Each over a control yields its child controls.
    Public Class XRControl
        Inherits Component
        Implements IEnumerable

        Friend X As Single
        Friend Y As Single
        Friend W As Single
        Friend H As Single

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Tag As Object
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property Borders As BorderSide
        Public Property BorderWidth As Integer
        Public Property CanGrow As Boolean
        Public Property KeepTogether As Boolean
        Public Property Multiline As Boolean
        Public Property TextAlignment As TextAlignment
        Public Property Padding As PaddingInfo
        Public ReadOnly Property ParentStyleUsing As New StyleUsing
        Public ReadOnly Property Controls As New XRControlCollection
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Property LocationFloat As PointFloat
            Get
                Return New PointFloat(X, Y)
            End Get
            Set(ByVal value As PointFloat)
                X = value.X
                Y = value.Y
            End Set
        End Property

        Public Property Location As Point
            Get
                Return New Point(CInt(X), CInt(Y))
            End Get
            Set(ByVal value As Point)
                X = value.X
                Y = value.Y
            End Set
        End Property

        Public Property SizeF As SizeF
            Get
                Return New SizeF(W, H)
            End Get
            Set(ByVal value As SizeF)
                W = value.Width
                H = value.Height
            End Set
        End Property

        Public Property Size As Size
            Get
                Return New Size(CInt(W), CInt(H))
            End Get
            Set(ByVal value As Size)
                W = value.Width
                H = value.Height
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return CInt(W)
            End Get
            Set(ByVal value As Integer)
                W = value
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return CInt(H)
            End Get
            Set(ByVal value As Integer)
                H = value
            End Set
        End Property

        Public Property HeightF As Single
            Get
                Return H
            End Get
            Set(ByVal value As Single)
                H = value
            End Set
        End Property

        Public Event BeforePrint As PrintEventHandler
        Public Event PrintOnPage As PrintOnPageEventHandler

        ' Raises BeforePrint; False when a handler cancelled the printing.
        Friend Function RaiseBeforePrint() As Boolean
            Dim e As New PrintEventArgs()
            RaiseEvent BeforePrint(Me, e)
            Return Not e.Cancel
        End Function

        Friend ReadOnly Property HasPrintOnPage As Boolean
            Get
                Return PrintOnPageEvent IsNot Nothing
            End Get
        End Property

        Friend Sub RaisePrintOnPage()
            RaiseEvent PrintOnPage(Me, New PrintOnPageEventArgs())
        End Sub

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Controls.GetEnumerator()
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRLine
        Inherits XRControl

        Public Property LineWidth As Integer = 1
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    ' Prints another report, with its own data source, where it is placed.
    Public Class XRSubreport
        Inherits XRControl

        Public Property ReportSource As XtraReport
    End Class

    ' For Each over a table yields its rows.
    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As XRControlCollection
            Get
                Return Controls
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' For Each over a table row yields its cells.
    Public Class XRTableRow
        Inherits XRControl

        Public Property Weight As Double

        Public ReadOnly Property Cells As XRControlCollection
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRTableCell
        Inherits XRLabel

        Public Property Weight As Double
    End Class

    Public Class Band
        Inherits XRControl

        Public Property PageBreak As PageBreak
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    ' Printed before the rows of each group; the highest Level is the outermost group.
    Public Class GroupHeaderBand
        Inherits Band

        Public Property Level As Integer
        Public ReadOnly Property GroupFields As New GroupFieldCollection
    End Class

    ' Printed after the rows of the group of the same Level.
    Public Class GroupFooterBand
        Inherits Band

        Public Property Level As Integer
    End Class

    ' A report: its bands, its data (a DataSet and the table named by DataMember) and the document
    ' built by CreateDocument. For Each over a report yields its bands.
    Partial Public Class XtraReport
        Inherits Band
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New BandCollection
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property DetailPrintCountOnEmptyDataSource As Integer = 1
        Public Property Margins As Margins
        Public Property Version As String = ""
        Public Property ScriptLanguage As ScriptLanguage
        Public ReadOnly Property Watermark As New Watermark
        Public ReadOnly Property PrintingSystem As New PrintingSystem

        Public Overrides Function GetEnumerator() As IEnumerator
            Return Bands.GetEnumerator()
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
