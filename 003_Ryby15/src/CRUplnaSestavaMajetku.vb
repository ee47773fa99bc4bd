''' <summary>
''' Binds the embedded layout CRUplnaSestavaMajetku.rpt to a typed Crystal report class and pairs it
''' with a component that gives the report cache a new instance on request. The report class fixes
''' its resource names and reaches the layout's five sections by position, with no group sections.
''' The wrapper's cache settings are constants: default key, caching enabled, no shared database
''' logon, library default timeout.
''' </summary>
Public Class CRUplnaSestavaMajetku
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' File name of the layout; assigned values are discarded.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CRUplnaSestavaMajetku.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Fixed True regardless of any assignment.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Ryby15-qualified resource name; renaming or moving the embedded .rpt without changing this
    ''' string leaves the class unable to load its layout.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "Ryby15.CRUplnaSestavaMajetku.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Section accessors index ReportDefinition.Sections from 0 in the order the layout stores
    ''' them; this layout has no groups, so Section1 through Section5 map to indices 0 through 4.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility( _
         Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility( _
         Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility( _
         Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility( _
         Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility( _
         Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4, the fifth and last section this class exposes.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
End Class


''' <summary>
''' Cache-facing component for CRUplnaSestavaMajetku, shown in the toolbox with the report.bmp icon
''' taken from beside ExportOptions.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCRUplnaSestavaMajetku
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' Each call returns a separate CRUplnaSestavaMajetku carrying this component's site, or
    ''' Nothing when the component has none.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport

        Dim report As New CRUplnaSestavaMajetku()

        report.Site = Me.Site

        Return report

    End Function

    ''' <summary>
    ''' Returning Nothing instead of a string is what selects the default key described below; the
    ''' request is not consulted.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        Dim key As String = Nothing

        'The default cache key is produced internally by ReportSource based on the report name 
        'and the parameters passed in from the web page

        Return key

    End Function

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set

        End Set
    End Property

    ''' <summary>
    ''' Fixed False: no database logon information is shared between cached reports.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set

        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set

        End Set
    End Property

End Class
