' Binds the layout stored as "PN Report.rpt" to a typed report class and exposes its sections and
' parameter fields as named properties. Each property reaches into the loaded definition by fixed
' position, not by name. PN_Report tells the base class which resource to load. CachedPN_Report is
' a component that hands out fresh PN_Report instances through ICachedReport, so a report source
' can cache them. Callers fill in parameter values through the IParameterField objects these
' properties return.
Option Strict On
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


''' <summary>
''' All of its state lives in the ReportClass base; this class only adds the resource name and
''' positional accessors over the loaded definition.
''' </summary>
Public Class PN_Report
    Inherits ReportClass
    
    ''' <summary>
    ''' The base class resolves the embedded layout from this name. The setter discards whatever is
    ''' assigned, so the class stays tied to this one file.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "PN Report.rpt"
        End Get
        Set
            '[do nothing]
        End Set
    End Property
    
    ''' <summary>
    ''' Sections are taken by index into ReportDefinition.Sections, and the digit in a property name
    ''' does not match that index: Section7 is index 0, Section9 is index 1 and Section3 is index 2.
    ''' The two attributes keep these properties out of the property grid and out of
    ''' designer-serialized code.
    ''' </summary>
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section7() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section9() As Section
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
    ''' Parameters use the same positional rule over DataDefinition.ParameterFields, running from 0
    ''' for Phone_number to 9 for Credits in declaration order. If the .rpt reorders its parameters,
    ''' each property keeps its name but returns a different field.
    ''' </summary>
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Phone_number() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Name() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Email() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Group() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Authorized() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Send2Many() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Total() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Head1() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property
    
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Head2() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property
    
    ''' <summary>
    ''' Credits is the tenth and last parameter this class exposes, at index 9.
    ''' </summary>
    <Browsable(False)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Credits() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property
End Class

''' <summary>
''' ToolboxBitmap borrows the report.bmp icon stored beside ExportOptions for this component's
''' toolbox entry.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedPN_Report
    Inherits Component
    Implements ICachedReport
    
    ''' <summary>
    ''' Builds a new PN_Report on every call and passes on this component's Site, so the report
    ''' joins the same container. Nothing here reuses an instance; any reuse comes from whoever
    ''' caches the result.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As PN_Report = New PN_Report
        report.Site = Me.Site
        Return report
    End Function
    
    ''' <summary>
    ''' Always returns Nothing whatever the request holds, so nothing from the RequestContext feeds
    ''' a key here.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function
    
    ''' <summary>
    ''' Always answers True. The empty setter drops assigned values, so turning caching off needs an
    ''' override.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set (ByVal Value As Boolean)
        End Set
    End Property
    
    ''' <summary>
    ''' Always False, and assignments are ignored, so this component never asks for database logon
    ''' info to be shared.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set (ByVal Value As Boolean)
        End Set
    End Property
    
    ''' <summary>
    ''' The timeout comes from the library's default constant. Any TimeSpan assigned is discarded.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set (ByVal Value As TimeSpan)
        End Set
    End Property
End Class
