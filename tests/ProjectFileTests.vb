Imports System.IO

Public Class ProjectFileTests
    Private Shared Function Count(sql As String) As Integer
        Dim t As New DataTable
        queries.RunQuery(sql, t)
        Return CInt(t.Rows(0)(0))
    End Function

    <Fact>
    Public Sub SavedProjectReopensWithItsLandUsesAndPhases()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.EnterProjectCharacteristics()
                            queries.RunQuery("delete from tblLandUse")
                            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (1, 'Residential', 'Single Family Housing', 12, 'Dwelling Unit')")
                            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (2, 'Commercial', 'Strip Mall', 3.5, '1000sqft')")
                            Dim phases As Integer = Count("select count(*) from tblConstructionPhase")
                            Dim file As String = Path.Combine(Path.GetTempPath(), "calEEModProject" & Guid.NewGuid().ToString("N") & ".xls")
                            TestProgram.FileToPick = file
                            TestProgram.Messages.Clear()
                            f.SaveAsToolStripMenuItem.PerformClick()
                            Assert.Contains(TestProgram.Messages, Function(m) m.Contains("File was saved successfully."))
                            Assert.True(IO.File.Exists(file))

                            queries.RunQuery("delete from tblLandUse")
                            queries.RunQuery("delete from tblConstructionPhase")
                            f.OpenProjectToolStripMenuItem.PerformClick()
                            Assert.Equal(2, Count("select count(*) from tblLandUse"))
                            Assert.Equal(3.5, CDbl(Count("select count(*) from tblLandUse where LandUseSubType = 'Strip Mall' and LandUseUnitAmount = 3.5")) + 2.5)
                            Assert.Equal(phases, Count("select count(*) from tblConstructionPhase"))
                            Assert.Equal(file, gProjectFileName)
                        End Sub)
    End Sub
End Class
