' Stand-in for the report controls of the commercial DevExpress XtraReports engine: only the
' members that the report's layout and its print handlers use. ReportViewer prints them.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions
Imports System.Net
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>A list of report parts that the designer fills with AddRange.</summary>
    Public Class XRCollection(Of T)
        Inherits Collection(Of T)

        Public Sub AddRange(items As T())
            For Each entry In items
                Add(entry)
            Next
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UsePadding As Boolean = True
    End Class

    ''' <summary>Fills a property of a control from a column, named "Table.Column", of a DataSet.</summary>
    Public Class XRBinding
        Private ReadOnly PropertyName As String
        Private ReadOnly DataSource As DataSet
        Private ReadOnly DataMember As String

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.PropertyName = propertyName
            ' Assigning the source to the DataSet field converts it, so only a DataSet binds in
            ' this stub; XtraReports also binds to other sources, such as lists.
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub

        ''' <summary>Sets the property from the given row of the table; a table without that row leaves it.</summary>
        Friend Sub Bind(control As XRControl, row As Integer)
            Dim dot As Integer = DataMember.LastIndexOf("."c)
            Dim table As DataTable = DataSource.Tables(DataMember.Substring(0, dot))
            If row < table.Rows.Count Then
                ' The column value goes in as Convert.ToString writes it under the current
                ' culture, with no format string, whereas an XtraReports binding can carry one.
                CallByName(control, PropertyName, CallType.Set, Convert.ToString(table.Rows(row)(DataMember.Substring(dot + 1))))
            End If
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)

        Public Overloads Sub Add(propertyName As String, dataSource As Object, dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub
    End Class

    Public Class XRControl
        Inherits Component

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property Padding As PaddingInfo
        Public Property BorderColor As Color
        Public Property BorderWidth As Single
        Public Property Borders As BorderSide
        Public Property TextAlignment As TextAlignment
        Public Property Visible As Boolean = True
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New XRCollection(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Event BeforePrint As PrintEventHandler

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        ''' <summary>
        ''' The event args are created here and then dropped, so a handler that sets Cancel does not
        ''' stop the control printing in this stub, unlike XtraReports, where a cancelled
        ''' BeforePrint leaves the control out.
        ''' </summary>
        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, New PrintEventArgs())
        End Sub

        ''' <summary>The HTML element that the print writes for this control.</summary>
        Friend Overridable ReadOnly Property HtmlTag As String
            Get
                Return "div"
            End Get
        End Property

        ''' <summary>The controls printed inside this one; when there are none, its text is.</summary>
        Friend Overridable ReadOnly Property Parts As IEnumerable(Of XRControl)
            Get
                Return Controls
            End Get
        End Property

        Friend Overridable Function HtmlText() As String
            Return WebUtility.HtmlEncode(Text)
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean
        ''' <summary>
        ''' The stub computes nothing from the summary, so the label prints its Text as it stands,
        ''' whereas XtraReports works the summary out over the printed rows.
        ''' </summary>
        Public Property Summary As XRSummary

        Friend Overrides Function HtmlText() As String
            Return If(Multiline, Regex.Replace(MyBase.HtmlText(), "\r?\n", "<br />"), MyBase.HtmlText())
        End Function
    End Class

    Public Class XRSummary
        Public Property FormatString As String
    End Class

    Public Class XRTableCell
        Inherits XRLabel

        Friend Overrides ReadOnly Property HtmlTag As String
            Get
                Return "td"
            End Get
        End Property
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New XRCollection(Of XRTableCell)

        Friend Overrides ReadOnly Property HtmlTag As String
            Get
                Return "tr"
            End Get
        End Property

        Friend Overrides ReadOnly Property Parts As IEnumerable(Of XRControl)
            Get
                Return Cells
            End Get
        End Property
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New XRCollection(Of XRTableRow)

        Friend Overrides ReadOnly Property HtmlTag As String
            Get
                Return "table"
            End Get
        End Property

        Friend Overrides ReadOnly Property Parts As IEnumerable(Of XRControl)
            Get
                Return Rows
            End Get
        End Property

        ''' <summary>
        ''' Both are empty in this stub, while in XtraReports they bracket the designer's setup of
        ''' the table.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property ImageUrl As String

        Friend Overrides Function HtmlText() As String
            Return "<img src=""" & WebUtility.HtmlEncode(ImageUrl) & """ />"
        End Function
    End Class

    Public Class Band
        Inherits XRControl
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    ''' <summary>A report: its bands, and the DataSet table (DataSource, DataMember) whose rows the detail band repeats for.</summary>
    Public Class XtraReport
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New XRCollection(Of Band)
        Public ReadOnly Property Parameters As New Global.DevExpress.XtraReports.Parameters.ParameterCollection
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property Margins As Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As PaperKind
        Public Property Version As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Public Property Name As String
        Public Property Value As Object
    End Class

    ''' <summary>The report's parameters, found by name.</summary>
    Public Class ParameterCollection
        Inherits KeyedCollection(Of String, Parameter)

        Public Sub AddRange(items As Parameter())
            For Each entry In items
                Add(entry)
            Next
        End Sub

        Protected Overrides Function GetKeyForItem(item As Parameter) As String
            Return item.Name
        End Function
    End Class

End Namespace
