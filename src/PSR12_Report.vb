' Binds the embedded layout PSR12_Report.rpt to a typed ReportClass that exposes nine sections and
' four parameters by position. A companion component lets the report engine's cache create new
' instances with fixed policy values. The parameter names match PSR12B_Report, but their indexes
' do not, so code that sets parameters by position must follow each class's own order.
Imports System
Imports System.ComponentModel
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

''' <summary>
''' Each property reads from the layout that the base class loads from the resource named below.
''' </summary>
Public Class PSR12_Report
    Inherits ReportClass
    
    ''' <summary>
    ''' The setter discards assignments, so the resource name is fixed.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "PSR12_Report.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Each section accessor is a fixed-index lookup hidden from the designer. The nine sections
    ''' run from index 0 to index 8.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection10() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection7() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    ''' <summary>
    ''' GroupHeaderSection1 at index 3 and GroupFooterSection1 at index 5 bracket TSection9 at index
    ''' 4. Adding a section inside the group shifts the footer and every later index.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection9() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection11() As Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
    
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection8() As Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property
    
    ''' <summary>
    ''' The order here is BPSDATE 0, EPSDATE 1, PSTYPE 2, BRANCHCODE 3. PSR12B_Report puts
    ''' BRANCHCODE at 1, so for example position 1 means EPSDATE here but BRANCHCODE there.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BPSDATE() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_EPSDATE() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_PSTYPE() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    
    ''' <summary>
    ''' BRANCHCODE is last here at index 3, unlike its position in PSR12B_Report.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BRANCHCODE() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
End Class

''' <summary>
''' Gives the cache fixed policy for PSR12_Report and builds documents on request.
''' </summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedPSR12_Report
    Inherits Component
    Implements ICachedReport
    
    ''' <summary>
    ''' Returns True regardless of any assignment.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Returns False, so cached instances keep separate database logon information.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the library's default timeout. To change it, override this property, since the setter
    ''' does nothing.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' A new PSR12_Report is built on each call, so callers never share a document through this
    ''' method.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As PSR12_Report = New PSR12_Report
        ' Passes this component's Site, possibly Nothing, on to the new report.
        report.Site = Me.Site
        Return report
    End Function
    
    ''' <summary>
    ''' The request is not read and Nothing is returned, so the cache falls back to its own keying.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function
End Class
