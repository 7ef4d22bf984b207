' Stand-in for the report engine behind the Telerik.Reporting namespace, which can't be had here.
' It holds only the types and members that the project's reports call, each keeping what it is
' given; it evaluates and renders nothing.

Public Class ReportItemBase
    Public Property Name As String
    Public ReadOnly Property Style As New Drawing.Style()
End Class

Public Class TextBox
    Inherits ReportItemBase
    Public Property Value As String
    Public Property Format As String
    Public Property Location As Drawing.PointU
    Public Property Size As Drawing.SizeU
    Public Property Dock As System.Windows.Forms.DockStyle
End Class

Public MustInherit Class ReportSection
    Inherits ReportItemBase
    Public Property Height As Drawing.Unit
    Public ReadOnly Property Items As New List(Of ReportItemBase)()
End Class

Public Class PageHeaderSection
    Inherits ReportSection
End Class

Public Class DetailSection
    Inherits ReportSection
End Class

Public Class PageFooterSection
    Inherits ReportSection
End Class

Public Class GroupHeaderSection
    Inherits ReportSection
    Public Property KeepTogether As Boolean
    Public Property PrintOnEveryPage As Boolean
End Class

Public Class GroupFooterSection
    Inherits ReportSection
End Class

Public Enum GroupKeepTogether
    FirstDetail
    All
End Enum

Public Class Group
    Public ReadOnly Property Grouping As New List(Of Data.Grouping)()
    Public Property GroupHeader As GroupHeaderSection
    Public Property GroupFooter As GroupFooterSection
    Public Property GroupKeepTogether As GroupKeepTogether
End Class

Public Class PageSettings
    Public Property Landscape As Boolean
    Public ReadOnly Property Margins As New Drawing.MarginsU()
    Public Property PaperKind As System.Drawing.Printing.PaperKind
End Class

Public Class Report
    Inherits ReportItemBase
    Implements System.ComponentModel.ISupportInitialize
    Public Property DataSource As Object
    Public ReadOnly Property Groups As New List(Of Group)()
    Public ReadOnly Property Items As New List(Of ReportItemBase)()
    Public ReadOnly Property PageSettings As New PageSettings()

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Namespace Data
    Public Class Grouping
        Public ReadOnly Property Expression As String

        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class
End Namespace

Namespace Drawing
    Public Enum UnitType
        ''' <summary>
        ''' Only Inch exists here, while Telerik's UnitType also has other units such as Cm, Mm,
        ''' Point and Pixel.
        ''' </summary>
        Inch
    End Enum

    ''' <summary>
    ''' This stub lacks the Left and Justify members that Telerik's HorizontalAlign has, so a Style
    ''' whose TextAlign is never set reads Center here.
    ''' </summary>
    Public Enum HorizontalAlign
        Center
        Right
    End Enum

    Public Structure Unit
        Public ReadOnly Value As Double
        Public ReadOnly Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub
    End Structure

    Public Structure PointU
        Public ReadOnly X, Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public ReadOnly Width, Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Class MarginsU
        Public Property Top As Unit
        Public Property Bottom As Unit
        Public Property Left As Unit
        Public Property Right As Unit
    End Class

    Public Class Font
        Public Property Bold As Boolean
    End Class

    Public Class Style
        Public Property BackgroundColor As System.Drawing.Color
        Public Property TextAlign As HorizontalAlign
        Public ReadOnly Property Font As New Font()
    End Class
End Namespace
