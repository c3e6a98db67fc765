' Types the layout stored as "SMS Charts_ar.rpt" with the same member set as SMS_Charts: thirteen
' sections and two parameters, reached by position in the loaded definition. Because the names and
' indices match that class one for one, code written against one works against the other only
' while both .rpt files keep the same order. CachedSMS_Charts_ar serves new SMS_Charts_ar
' instances through ICachedReport, with caching on, logon sharing off and the default timeout, all
' fixed.
Option Strict On
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


''' <summary>
''' Adds no state beyond the ReportClass base; only the resource name differs from SMS_Charts.
''' </summary>
Public Class SMS_Charts_ar
    Inherits ReportClass
    
    ''' <summary>
    ''' The resource name uses a space before "Charts" and an underscore before "ar", and must match
    ''' the embedded file exactly for the base to find it. Writes are ignored.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "SMS Charts_ar.rpt"
        End Get
        Set
            '[do nothing]
        End Set
    End Property
    
    ''' <summary>
    ''' Position, not the digit in the name, decides which section is returned: Section15 is index
    ''' 0, Section2 is index 1, and Section5 is the last at index 12. If this layout's band order
    ''' drifts from SMS_Charts, the same property name will point at different bands in the two
    ''' classes. Both attributes keep these properties out of the property grid and out of designer
    ''' serialization.
    ''' </summary>
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section15() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section9() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section13() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section7() As Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section11() As Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section16() As Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section17() As Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section19() As Section
        Get
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section12() As Section
        Get
            Return Me.ReportDefinition.Sections(11)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As Section
        Get
            Return Me.ReportDefinition.Sections(12)
        End Get
    End Property
    
    ''' <summary>
    ''' Head1 is ParameterFields index 0 and Head2 is index 1, the same slots as in SMS_Charts.
    ''' </summary>
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Head1() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Head2() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
End Class

''' <summary>
''' The toolbox icon is the report.bmp resource found beside ExportOptions.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedSMS_Charts_ar
    Inherits Component
    Implements ICachedReport
    
    ''' <summary>
    ''' Creates a fresh SMS_Charts_ar per call and gives it this component's Site so it shares the
    ''' same container.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As SMS_Charts_ar = New SMS_Charts_ar
        report.Site = Me.Site
        Return report
    End Function
    
    ''' <summary>
    ''' The request is not consulted; the result is Nothing every time.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function
    
    ''' <summary>
    ''' Always True; the setter does nothing with the value passed in.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set (ByVal Value As Boolean)
        End Set
    End Property
    
    ''' <summary>
    ''' Always False, so logon info is not marked as shared, whatever is assigned.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set (ByVal Value As Boolean)
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the library's default timeout; setting a different one has no effect.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set (ByVal Value As TimeSpan)
        End Set
    End Property
End Class
