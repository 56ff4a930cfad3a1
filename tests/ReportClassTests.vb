Imports CalEEMod.Report

Public Class ReportClassTests
    <Fact>
    Public Sub GenericEmissionTotalsThroughAddEmissions()
        ' The total starts with no emissions. Its filter and units match those of the entry added
        ' to it.
        Dim total As New GenericEmission("2.1", "2020", "Unmitigated Construction", "Year", "", "", "1111", "21S", "lb/day", "lb/day", "")
        Dim a As New GenericEmission("h", "r", "d", "s", "", "", "1", "21S", "lb/day", "lb/day", "", "Grading", 10, #1/1/2020#, #1/10/2020#)
        a.NOX = 2.5D
        a.CO2E = 100D
        ' Adding the same entry twice gives NOX 2.5 + 2.5 = 5 and CO2E 100 + 100 = 200.
        total.AddEmissions(a)
        total.AddEmissions(a)
        Assert.Equal(5D, total.NOX)
        Assert.Equal(200D, total.CO2E)
    End Sub

    <Fact>
    Public Sub IdentityListsKeepOneEntryPerKey()
        Dim r As New Reporting
        Dim c As New List(Of ConstReport)
        ' The second call repeats the key (year, phase name, number) and adds nothing. The third
        ' call differs only in year, so it is appended as the second entry.
        r.RptIdentity(c, 2021, "Grading", 10)
        r.RptIdentity(c, 2021, "Grading", 10)
        r.RptIdentity(c, 2022, "Grading", 10)
        Assert.Equal(2, c.Count)
        Assert.Equal(2022, c(1).Year)

        Dim o As New List(Of OperationReport)
        r.OperationRptIdentity(o, 2021, "Area", "On-Site")
        r.OperationRptIdentity(o, 2021, "Area", "On-Site")
        ' On-Site and Off-Site count as different keys, while the repeated On-Site call is
        ' dropped.
        r.OperationRptIdentity(o, 2021, "Area", "Off-Site")
        Assert.Equal(2, o.Count)
    End Sub

    Private Function Emission(header As String, filter As String, startDate As Date, endDate As Date, nox As Decimal) As GenericEmission
        ' Every entry shares the same phase and number, so only the header, filter, dates and NOX
        ' tell the entries apart.
        Dim e As New GenericEmission(header, "r", "d", "s", "", "", "1", filter, "lb/day", "lb/day", "", "P", 1, startDate, endDate)
        e.NOX = nox
        Return e
    End Function

    <Fact>
    Public Sub PeakDailyIsTheLargestDaySumPerYearAndBucket()
        Dim l As New List(Of GenericEmission)
        ' Two overlapping summer phases in 2021 (peak day 3 + 4 = 7), one later alone (5), one mitigated.
        l.Add(Emission("3.2 Grading - 2021", "30S 2021 Grading", #3/1/2021#, #3/10/2021#, 3D))
        l.Add(Emission("3.3 Paving - 2021", "30S 2021 Grading", #3/5/2021#, #3/20/2021#, 4D))
        l.Add(Emission("3.4 Coating - 2021", "30S 2021 Grading", #6/1/2021#, #6/2/2021#, 5D))
        l.Add(Emission("3.2 Grading - 2021", "30S 2021M", #3/1/2021#, #3/10/2021#, 1D))
        l.Add(Emission("3.2 Grading - 2022", "30W 2022 Grading", #1/1/2022#, #1/2/2022#, 9D))
        ' The five inputs give eight rows. Row 0 is the mitigated 2021 entry with 1. Row 2 is 7,
        ' because the overlapping phases' 3 + 4 beat the lone phase's 5. Row 3 holds 0. Rows 4 to
        ' 7 belong to 2022, with the single 2022 entry's 9 in the last row.
        Dim result As List(Of GenericEmission) = Reporting.Get_Peak_Daily_From_List(l)
        Assert.Equal(8, result.Count)
        Assert.Equal("21SM", result(0).FilteringInfo)
        Assert.Equal(1D, result(0).NOX)
        Assert.Equal(7D, result(2).NOX)
        Assert.Equal(0D, result(3).NOX)
        Assert.Equal("2022", result(4).RowDescription)
        Assert.Equal(9D, result(7).NOX)
    End Sub
End Class
