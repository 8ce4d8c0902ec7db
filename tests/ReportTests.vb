Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class ReportTests

    <Fact>
    Public Sub CachedRoomsHandsOutANewRoomsReportWithItsSiteOnEachCall()
        Dim component As New CachedRooms()
        ' Adding the component to a Container gives it a Site, and each created report must share
        ' that Site.
        Call New Container().Add(component)
        Dim cached As ICachedReport = component
        Dim first = cached.CreateReport()
        Dim second = cached.CreateReport()
        Assert.IsType(Of Rooms)(second)
        ' Each CreateReport call must return a new report rather than a cached one.
        Assert.NotSame(first, second)
        Assert.Same(component.Site, second.Site)
        Assert.True(cached.IsCacheable)
        Assert.False(cached.ShareDBLogonInfo)
        Assert.Equal(CachedReportConstants.DEFAULT_TIMEOUT, cached.CacheTimeOut)
        Assert.Null(cached.GetCustomizedCacheKey(New RequestContext()))
    End Sub

    <Fact>
    Public Sub RoomsReadsItsLayoutFromRoomsRptAndItsSectionsInOrder()
        ' ResourceName is assigned here, yet the next assertion expects "Rooms.rpt", so Rooms must
        ' keep its own resource name whatever is assigned.
        Dim report As New Rooms() With {.ResourceName = "Other.rpt"}
        Assert.Equal("Rooms.rpt", report.ResourceName)
        ' Reading ReportDefinition loads the embedded layout resource and throws if it is missing.
        Assert.Equal(report.ReportDefinition.Sections, {report.Section1, report.Section2, report.Section3, report.Section4, report.Section5})
    End Sub
End Class
