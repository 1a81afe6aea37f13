''' <summary>
''' Checks the generated report classes against the layouts they load. The first theory reads
''' Section1 to Section5 by name and compares the Parameter_ properties, in declaration order, with
''' DataDefinition.ParameterFields, position by position. The second theory checks each Cached
''' source: every CreateReport call gives a new report of the matching type on the source's Site,
''' and the cache settings ignore what is assigned to them.
''' </summary>
Public Class ReportTests

    <Theory>
    <InlineData(GetType(RptPendapatan), "to from terbilang")>
    <InlineData(GetType(RptRegistrasi), "")>
    <InlineData(GetType(RptPasienBaru), "to from")>
    <InlineData(GetType(RptObatHampirAbis), "to from")>
    <InlineData(GetType(RptObatExpired), "")>
    Public Sub ReportGivesItsSectionsAndParametersByPosition(ByVal type As Type, ByVal parameters As String)
        ' Late binding on Object lets one test reach Section1 to Section5 and the Parameter_
        ' properties of every report type.
        Dim report As Object = Activator.CreateInstance(type)
        For i As Integer = 1 To 5
            Assert.Equal("Section" & i, CallByName(report, "Section" & i, CallType.Get).Name)
        Next
        Dim names() As String = parameters.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        ' The order matters: the Parameter_ properties must appear in the same order as the names
        ' in InlineData, e.g. to, from, terbilang for RptPendapatan.
        Assert.Equal(names.Select(Function(n) "Parameter_" & n), type.GetProperties().Select(Function(p) p.Name).Where(Function(n) n.StartsWith("Parameter_")))
        For i As Integer = 0 To names.Length - 1
            ' Same object, not just same name: Parameter_to must return ParameterFields(0) itself.
            Assert.Same(report.DataDefinition.ParameterFields(i), CallByName(report, "Parameter_" & names(i), CallType.Get))
            Assert.Equal(names(i), report.DataDefinition.ParameterFields(i).Name)
        Next
        Assert.Equal(names.Length, report.DataDefinition.ParameterFields.Count)
    End Sub

    <Theory>
    <InlineData(GetType(CachedRptPendapatan), GetType(RptPendapatan))>
    <InlineData(GetType(CachedRptPasienBaru), GetType(RptPasienBaru))>
    <InlineData(GetType(CachedRptObatHampirAbis), GetType(RptObatHampirAbis))>
    <InlineData(GetType(CachedRptObatExpired), GetType(RptObatExpired))>
    Public Sub CachedSourceGivesANewReportEachTimeWithFixedSettings(ByVal type As Type, ByVal report As Type)
        Dim source As CrystalDecisions.ReportSource.ICachedReport = Activator.CreateInstance(type)
        Dim container As New ComponentModel.Container()
        ' Adding the source to a container gives it a Site, which the new reports are expected to
        ' share.
        container.Add(source)
        Dim first = source.CreateReport()
        Dim second = source.CreateReport()
        Assert.IsType(report, first)
        Assert.IsType(report, second)
        Assert.NotSame(first, second)
        Assert.Same(CType(source, ComponentModel.Component).Site, first.Site)

        source.IsCacheable = False
        source.ShareDBLogonInfo = True
        source.CacheTimeOut = TimeSpan.Zero
        ' The assignments above have no effect: the source stays cacheable, never shares logon
        ' info, and keeps DEFAULT_TIMEOUT.
        Assert.True(source.IsCacheable)
        Assert.False(source.ShareDBLogonInfo)
        Assert.Equal(CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT, source.CacheTimeOut)
        Assert.Null(source.GetCustomizedCacheKey(New CrystalDecisions.Shared.RequestContext()))
    End Sub

End Class
