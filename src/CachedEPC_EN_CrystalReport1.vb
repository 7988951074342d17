' Wraps a report cache entry that always produces a fresh EPC_EN_CrystalReport1, the companion
' layout class. Every cache property is hard-coded and ignores assignments: cacheable true, logon
' info unshared, timeout CachedReportConstants.DEFAULT_TIMEOUT. CreateReport constructs the report
' and copies this component's Site onto it. GetCustomizedCacheKey always returns Nothing, so
' requests get no custom key from here.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing
<ToolboxBitmapAttribute(GetType(ExportOptions),"report.bmp")>  _
Public Class CachedEPC_EN_CrystalReport1
    Inherits Component
    Implements ICachedReport
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Assignments to these properties are dropped by their empty setters, so changing
            ' caching behaviour means editing these return values.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim oRpt AS EPC_EN_CrystalReport1 = New EPC_EN_CrystalReport1
        ' The Site is copied before the report is returned, so the report belongs to the same
        ' container context as this component.
        oRpt.Site = Me.Site
        return oRpt
    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request AS CrystalDecisions.Shared.RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        return Nothing
    End Function
End Class
