' Stand-in for the commercial reporting library (DevExpress), which no registry serves: the
' report controls and bands. Layout and style properties are only stored; Text, Visible,
' DataBindings, Summary and the events are what the stand-in's printing (XtraReport.vb) uses.
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        VisualBasic
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Enum SummaryFunc
        Sum
        RecordNumber
        RunningSum
        Custom
    End Enum

    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    Public Enum ValueSuppressType
        SuppressAndShrink
    End Enum

    Public Enum PrintOnPages
        NotWithReportFooter
    End Enum

    Public Enum ReportUnit
        TenthsOfAMillimeter
    End Enum

    Public Class StylePriority
        Public Property UseFont As Boolean
        Public Property UseTextAlignment As Boolean
        Public Property UseBorders As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UsePadding As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderWidth As Boolean
    End Class

    Public Class XRBinding
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub

        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String
    End Class

    ''' <summary>One binding a property: a later Add for the same property replaces the earlier.</summary>
    Public Class XRBindingCollection
        Inherits ObjectModel.KeyedCollection(Of String, XRBinding)

        Public Overloads Sub Add(propertyName As String, dataSource As Object, dataMember As String, Optional formatString As String = Nothing)
            Remove(propertyName)
            Add(New XRBinding(propertyName, dataSource, dataMember, formatString))
        End Sub

        Protected Overrides Function GetKeyForItem(item As XRBinding) As String
            Return item.PropertyName
        End Function
    End Class

    Public Class XRControl
        Public Event BeforePrint As PrintEventHandler

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property LocationFloat As New PointFloat(0, 0)
        Public Property SizeF As SizeF
        Public Property Weight As Double = 1
        Public Property Dpi As Single
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Single
        Public Property Borders As BorderSide
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property Multiline As Boolean
        Public Property XlsxFormatString As String
        Public Property ProcessDuplicates As ValueSuppressType
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Property LeftF As Single
            Get
                Return LocationFloat.X
            End Get
            Set(value As Single)
                LocationFloat = New PointFloat(value, LocationFloat.Y)
            End Set
        End Property

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, New PrintEventArgs())
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Event SummaryReset As EventHandler
        Public Event SummaryRowChanged As EventHandler
        Public Event SummaryGetResult As SummaryGetResultEventHandler

        Public Property Summary As XRSummary

        Friend Sub OnSummaryReset()
            Summary.Count = 0
            Summary.Total = 0
            RaiseEvent SummaryReset(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnSummaryRowChanged(value As Object)
            Summary.Count += 1
            If value IsNot Nothing AndAlso Not IsDBNull(value) Then Summary.Total += Convert.ToDecimal(value)
            RaiseEvent SummaryRowChanged(Me, EventArgs.Empty)
        End Sub

        Friend Function SummaryResult() As Object
            Select Case Summary.Func
                Case SummaryFunc.RecordNumber
                    Return Summary.Count
                Case SummaryFunc.Custom
                    Dim e As New SummaryGetResultEventArgs()
                    RaiseEvent SummaryGetResult(Me, e)
                    Return If(e.Handled, e.Result, Nothing)
                Case Else
                    Return Summary.Total
            End Select
        End Function
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    ''' <summary>Its cells share the row's width by Weight.</summary>
    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property
    End Class

    ''' <summary>Its rows share the table's height by Weight.</summary>
    Public Class XRTable
        Inherits XRControl
        Implements ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property Rows As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRLine
        Inherits XRControl

        Public Property LineWidth As Integer
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRSubreport
        Inherits XRControl

        Public Property ReportSource As XtraReport
    End Class

    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property IgnoreNullValues As Boolean
        Friend Count As Integer
        Friend Total As Decimal
    End Class

    Public Delegate Sub SummaryGetResultEventHandler(sender As Object, e As SummaryGetResultEventArgs)

    Public Class SummaryGetResultEventArgs
        Inherits EventArgs

        Public Property Result As Object
        Public Property Handled As Boolean
    End Class

    Public Class GroupField
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName
        End Sub

        Public ReadOnly Property FieldName As String
    End Class

    Public Class FormattingRule
        Public Property Name As String
        Public ReadOnly Property Formatting As New Formatting
    End Class

    Public Class Formatting
        Public Property TextAlignment As TextAlignment
    End Class

    Public Class Band
        Inherits XRControl

        Public Property SnapLinePadding As PaddingInfo
        Public Property KeepTogetherWithDetailReports As Boolean
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band

        Public Property PrintOn As PrintOnPages
    End Class

    Public Class GroupHeaderBand
        Inherits Band

        Public ReadOnly Property GroupFields As New List(Of GroupField)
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

    Public Class Watermark
        Public Property Image As Image
        Public Property ImageTransparency As Integer
    End Class
End Namespace
