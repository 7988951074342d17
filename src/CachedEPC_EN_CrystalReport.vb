' Wraps a report cache entry that always produces a fresh EPC_EN_CrystalReport. The cache-related
' properties return fixed values and discard assignments: cacheable is true, database logon info
' is not shared, and the timeout is CachedReportConstants.DEFAULT_TIMEOUT. CreateReport builds a
' new report and hands it this component's Site. GetCustomizedCacheKey returns Nothing for every
' request, so no request-specific key is added.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing
<ToolboxBitmapAttribute(GetType(ExportOptions),"report.bmp")>  _
Public Class CachedEPC_EN_CrystalReport
    Inherits Component
    Implements ICachedReport
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' The setters below are empty, so these constants are the only values callers can ever
            ' read.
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
        Dim oRpt AS EPC_EN_CrystalReport = New EPC_EN_CrystalReport
        ' The new report gets the same Site as this component, so it sits in the same container
        ' context as the component that created it.
        oRpt.Site = Me.Site
        return oRpt
    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request AS CrystalDecisions.Shared.RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        return Nothing
    End Function
End Class
