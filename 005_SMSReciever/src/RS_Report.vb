' Wraps the layout stored as "RS Report.rpt" in a typed report class whose properties reach five
' sections and five parameters by position. CachedRS_Report produces new RS_Report objects on
' request through ICachedReport. Caching is on, logon sharing is off and the default timeout
' applies, none of which callers can change.
Option Strict On
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


''' <summary>
''' Holds no fields of its own; the definition and parameters come from the ReportClass base once it
''' loads the resource named below.
''' </summary>
Public Class RS_Report
    Inherits ReportClass
    
    ''' <summary>
    ''' The fixed name selects which embedded layout the base loads. Writes are ignored.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "RS Report.rpt"
        End Get
        Set
            '[do nothing]
        End Set
    End Property
    
    ''' <summary>
    ''' Each section is taken by index, and the index does not follow the name: Section6 is index 0,
    ''' Section7 is index 1, then Section3 to Section5 are indices 2 to 4. The attributes hide these
    ''' properties from the property grid and from designer serialization.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    <Browsable(False)>  _
    Public ReadOnly Property Section6() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    <Browsable(False)>  _
    Public ReadOnly Property Section7() As Section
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
    Public ReadOnly Property Section5() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    ''' <summary>
    ''' Head1, Head2, Total, Receive and Send are ParameterFields 0 to 4. PN_Report also has Head1,
    ''' Head2 and Total, but at indices 7, 8 and 6, so an index from one class is wrong in the
    ''' other.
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
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Total() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Receive() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Send() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
End Class

''' <summary>
''' Same icon source as the other cached report components, used for the toolbox entry.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedRS_Report
    Inherits Component
    Implements ICachedReport
    
    ''' <summary>
    ''' A new RS_Report is built on each call and inherits this component's Site.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As RS_Report = New RS_Report
        report.Site = Me.Site
        Return report
    End Function
    
    ''' <summary>
    ''' Ignores the request and always returns Nothing rather than building a key from it.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function
    
    ''' <summary>
    ''' Fixed at True; values assigned through the setter have no effect.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set (ByVal Value As Boolean)
        End Set
    End Property
    
    ''' <summary>
    ''' Fixed at False, so logon info is not shared, and the setter cannot change that.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set (ByVal Value As Boolean)
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the library default timeout; assigned values are dropped.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set (ByVal Value As TimeSpan)
        End Set
    End Property
End Class
