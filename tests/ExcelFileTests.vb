Imports System.IO

Public Class ExcelFileTests
    <Fact>
    Public Sub ProjectTablesRoundTripThroughAWorkbook()
        TestProgram.Run(Sub()
                            Project.EnterLandUses()
                            Dim file As String = TestProgram.NewFile("calEEModXl", ".xls")
                            Assert.True(xl.PutAllTablesIntoExcel(file))

                            Dim names() As String = Nothing, tables() As DataTable = Nothing
                            Assert.True(xl.GetExcelTables(file, "", names, tables))
                            Assert.Contains("tblLandUse", names)
                            Assert.Contains("tblRemarks", names)
                            Assert.Contains("tblConstructionPhase", names)

                            TestProgram.MainForm.ClearAllTables()
                            Assert.True(xl.FillAllTablesFromExcel(file))
                            Assert.Equal("Single Family Housing=12;Strip Mall=3.5", Project.Rows("select LandUseSubType, LandUseUnitAmount from tblLandUse order by LineID"))

                            ' A page's import (its table emptied first) takes the sheet's rows.
                            queries.RunQuery("delete from tblLandUse")
                            Assert.True(xl.FillTableFromExcel(StartupTests.SubModuleOfTable("tblLandUse"), file))
                            Assert.Equal("Single Family Housing=12;Strip Mall=3.5", Project.Rows("select LandUseSubType, LandUseUnitAmount from tblLandUse order by LineID"))
                            datagridhandling.ReloadPage()
                        End Sub)
    End Sub

    <Fact>
    Public Sub AFileThatIsNoWorkbookIsRefusedWithTheProvidersMessage()
        TestProgram.Run(Sub()
                            Dim file As String = TestProgram.NewFile("calEEModBad", ".xls")
                            IO.File.WriteAllText(file, "not a workbook")
                            TestProgram.Messages.Clear()
                            Dim names() As String = Nothing, tables() As DataTable = Nothing
                            Assert.False(xl.GetExcelTables(file, "", names, tables))
                            Assert.Contains(TestProgram.Messages, Function(m) m.Contains("External table is not in the expected format."))
                        End Sub)
    End Sub
End Class
