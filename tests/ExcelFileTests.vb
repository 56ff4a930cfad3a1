Imports System.IO

Public Class ExcelFileTests
    Private Shared Function LandUses() As String
        Dim t As New DataTable
        queries.RunQuery("select LandUseSubType, LandUseUnitAmount from tblLandUse order by LineID", t)
        Return String.Join(";", t.Rows.Cast(Of DataRow).Select(Function(r) r(0) & "=" & r(1)))
    End Function

    <Fact>
    Public Sub ProjectTablesRoundTripThroughAWorkbook()
        TestProgram.Run(Sub()
                            queries.RunQuery("delete from tblLandUse")
                            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (1, 'Residential', 'Single Family Housing', 12, 'Dwelling Unit')")
                            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (2, 'Commercial', 'Strip Mall', 3.5, '1000sqft')")
                            Dim file As String = Path.Combine(Path.GetTempPath(), "calEEModXl" & Guid.NewGuid().ToString("N") & ".xls")
                            Assert.True(xl.PutAllTablesIntoExcel(file))

                            Dim names() As String = Nothing, tables() As DataTable = Nothing
                            Assert.True(xl.GetExcelTables(file, "", names, tables))
                            Assert.Contains("tblLandUse", names)
                            Assert.Contains("tblRemarks", names)
                            Assert.Contains("tblConstructionPhase", names)

                            TestProgram.MainForm.ClearAllTables()
                            Assert.True(xl.FillAllTablesFromExcel(file))
                            Assert.Equal("Single Family Housing=12;Strip Mall=3.5", LandUses())

                            ' A page's import (its table emptied first) takes the sheet's rows.
                            queries.RunQuery("delete from tblLandUse")
                            Assert.True(xl.FillTableFromExcel(StartupTests.SubModuleOfTable("tblLandUse"), file))
                            Assert.Equal("Single Family Housing=12;Strip Mall=3.5", LandUses())
                            datagridhandling.ReloadPage()
                        End Sub)
    End Sub

    <Fact>
    Public Sub AFileThatIsNoWorkbookIsRefusedWithTheProvidersMessage()
        TestProgram.Run(Sub()
                            Dim file As String = Path.Combine(Path.GetTempPath(), "calEEModBad" & Guid.NewGuid().ToString("N") & ".xls")
                            IO.File.WriteAllText(file, "not a workbook")
                            TestProgram.Messages.Clear()
                            Dim names() As String = Nothing, tables() As DataTable = Nothing
                            Assert.False(xl.GetExcelTables(file, "", names, tables))
                            Assert.Contains(TestProgram.Messages, Function(m) m.Contains("External table is not in the expected format."))
                        End Sub)
    End Sub
End Class
