Imports System.Data.SqlServerCe

''' <summary>
''' The program's T-SQL, run through its own query code on the installed database.
''' </summary>
Public Class SqlQueryTests
    ''' <summary>
    ''' Fills the table through the program's RunQuery, so each statement goes through the same
    ''' query code the program uses.
    ''' </summary>
    Private Shared Function Query(sql As String) As DataTable
        Dim t As New DataTable
        queries.RunQuery(sql, t)
        Return t
    End Function

    <Fact>
    Public Sub PlusConcatenatesTextAndAddsNumbers()
        TestProgram.Run(Sub()
                            ' The derived table supplies exactly one row. Plus joins text to text,
                            ' but it turns '3' into a number when added to 1, giving 4.
                            Dim r = Query("select cast(2020 as nvarchar)+'/01/01' as a, '3'+1 as b, 'a'+'b' as c, 2.5+1 as d, 2*3+1 as e from (select 0 as junk) as q").Rows(0)
                            Assert.Equal("2020/01/01", r("a"))
                            Assert.Equal(4, CInt(r("b")))
                            Assert.Equal("ab", r("c"))
                            Assert.Equal(3.5, CDbl(r("d")))
                            Assert.Equal(7, CInt(r("e")))
                        End Sub)
    End Sub

    <Fact>
    Public Sub WorkingDaysCountOnlyTheDaysOfTheWeekInTheRange()
        ' GetDaysinRange takes a phase's start and end, a year's start and end, and the days
        ' worked per week. As these cases show, it counts days only where the phase and the year
        ' overlap.
        TestProgram.Run(Sub()
                            ' Wed 2020/01/15 to Fri 2020/03/06, five days a week: 38 working days.
                            Assert.Equal(38L, calcs.GetDaysinRange("2020/01/15", "2020/03/06", "2020/01/01", "2020/12/31", 5))
                            ' A phase across two years counts only January and February 2021 (21 + 20).
                            Assert.Equal(41L, calcs.GetDaysinRange("2020/11/01", "2021/02/28", "2021/01/01", "2021/12/31", 5))
                            ' Seven days a week counts every day.
                            Assert.Equal(29L, calcs.GetDaysinRange("2020/02/01", "2020/02/29", "2020/01/01", "2020/12/31", 7))
                        End Sub)
    End Sub

    <Fact>
    Public Sub BulkInsertCopiesEveryListedColumn()
        TestProgram.Run(Sub()
                            ' The scratch table is dropped in Finally, so a failing assertion does
                            ' not leave it behind for later tests.
                            queries.RunQuery("create table tstCopy (Name nvarchar(20), Amount nvarchar(20))")
                            Try
                                Dim source As New DataTable
                                source.Columns.Add("PhaseName")
                                source.Columns.Add("NumDays")
                                source.Rows.Add("Grading", "30")
                                ' Source columns map by position onto target columns: PhaseName
                                ' goes to Name and NumDays goes to Amount.
                                queries.BulkInsert(source, "tstCopy", "PhaseName,NumDays", "Name,Amount")
                                Assert.Equal("Grading=30", Project.Rows("select Name, Amount from tstCopy"))
                            Finally
                                queries.RunQuery("drop table tstCopy")
                            End Try
                        End Sub)
    End Sub

    <Fact>
    Public Sub DatesBitsAndTextCompareAsSqlServerCompactDoes()
        TestProgram.Run(Sub()
                            queries.RunQuery("create table tstDates (Name nvarchar(20), Day datetime, Flag bit)")
                            Try
                                ' The date is written year first and the bit as the text 'True',
                                ' and both must be accepted on insert.
                                queries.RunQuery("insert into tstDates (Name, Day, Flag) values ('Grading', '2020/03/09', 'True')")
                                ' Matches a date given month first against the stored datetime,
                                ' and 'GRADING' against 'Grading', so text comparison here ignores
                                ' case.
                                Dim t = Query("select * from tstDates where Day < '04/01/2020' and Name = 'GRADING'")
                                Assert.Equal(1, t.Rows.Count)
                                Assert.Equal(New Date(2020, 3, 9), t.Rows(0)("Day"))
                                Assert.Equal(True, t.Rows(0)("Flag"))
                                ' Counts 22 days to the end of the stored day's month plus 14 into
                                ' the next month, which gives 36.
                                Assert.Equal(36, CInt(Query("select datediff(dd, Day, '2020/04/14') as n from tstDates").Rows(0)("n")))
                                ' A missing table must raise SqlCeException out of RunQuery rather
                                ' than let the query return an empty table.
                                Assert.Throws(Of SqlCeException)(Sub() Query("select * from tstNoSuchTable"))
                            Finally
                                queries.RunQuery("drop table tstDates")
                            End Try
                        End Sub)
    End Sub
End Class
