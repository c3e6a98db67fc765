' Stand-in for Crystal Reports for .NET (CrystalDecisions.CrystalReports.Engine, .Shared,
' .ReportSource and .Windows.Forms), a report engine and viewer that can't be had here. A plain
' stand-in: a report keeps what the code gives it (record selection formula, parameter values,
' table logon info), and the viewer shows, as text, the report's name, its record selection
' formula and each parameter value that was set.
Namespace CrystalDecisions.Shared

    Public Class ConnectionInfo
        Public Property DatabaseName As String
        Public Property Password As String
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

    Public Interface IParameterField
        ReadOnly Property Name As String
        ReadOnly Property CurrentValue As Object
    End Interface

End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class Section
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class DataDefinition
        Public Property RecordSelectionFormula As String = ""
        Public ReadOnly Property ParameterFields As New List(Of CrystalDecisions.Shared.IParameterField)
    End Class

    Public Class Table
        Public Property LogOnInfo As New CrystalDecisions.Shared.TableLogOnInfo

        Public Sub ApplyLogOnInfo(ByVal LogOnInfo As CrystalDecisions.Shared.TableLogOnInfo)
            Me.LogOnInfo = LogOnInfo
        End Sub
    End Class

    Public Class Tables
        Inherits List(Of Table)
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private Class ParameterField
            Implements CrystalDecisions.Shared.IParameterField
            Public Property Name As String Implements CrystalDecisions.Shared.IParameterField.Name
            Public Property CurrentValue As Object Implements CrystalDecisions.Shared.IParameterField.CurrentValue
        End Class

        Public Overridable Property ResourceName As String
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property Database As New Database

        ' The definition is the class itself (ResourceName); there is no .rpt to read.
        Public Sub Load()
        End Sub

        ' Drops what was set on the report.
        Public Sub Close()
            DataDefinition.RecordSelectionFormula = ""
            DataDefinition.ParameterFields.Clear()
        End Sub

        Public Sub SetParameterValue(ByVal Name As String, ByVal Value As Object)
            Dim field As ParameterField = CType(DataDefinition.ParameterFields.Find(Function(f) f.Name = Name), ParameterField)
            If field Is Nothing Then
                field = New ParameterField With {.Name = Name}
                DataDefinition.ParameterFields.Add(field)
            End If
            field.CurrentValue = Value
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.TextBox

        Private m_ReportSource As Object

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = System.Windows.Forms.ScrollBars.Both
        End Sub

        Public Property ReportSource As Object
            Get
                Return m_ReportSource
            End Get
            Set(ByVal Value As Object)
                m_ReportSource = Value
                Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If report Is Nothing Then
                    Me.Text = ""
                    Exit Property
                End If
                Dim rows As New List(Of String)
                rows.Add(report.ResourceName)
                rows.Add(report.DataDefinition.RecordSelectionFormula)
                For Each field As CrystalDecisions.Shared.IParameterField In report.DataDefinition.ParameterFields
                    rows.Add(field.Name & ": " & CStr(field.CurrentValue))
                Next
                Me.Lines = rows.ToArray()
            End Set
        End Property
    End Class

End Namespace
