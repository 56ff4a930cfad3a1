Imports System.IO

Public Class ProjectFileTests
    Private Shared Function Rows(sql As String) As String
        Dim t As New DataTable
        queries.RunQuery(sql, t)
        Return String.Join(";", t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("=", r.ItemArray)))
    End Function

    <Fact>
    Public Sub SavedProjectReopensWithItsLandUsesAndPhases()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.EnterProjectCharacteristics()
                            queries.RunQuery("delete from tblLandUse")
                            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (1, 'Residential', 'Single Family Housing', 12, 'Dwelling Unit')")
                            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (2, 'Commercial', 'Strip Mall', 3.5, '1000sqft')")
                            ' The defaults a new project gets follow from its land uses (construction phases among them).
                            datagridhandling.RecalcAllDefaults(True)
                            Dim landUses As String = Rows("select LandUseSubType, LandUseUnitAmount from tblLandUse order by LineID")
                            Dim phases As String = Rows("select PhaseName, PhaseType from tblConstructionPhase order by PhaseName")
                            Assert.NotEqual("", phases)
                            Dim file As String = Path.Combine(Path.GetTempPath(), "calEEModProject" & Guid.NewGuid().ToString("N") & ".xls")
                            TestProgram.FileToPick = file
                            TestProgram.Messages.Clear()
                            f.SaveAsToolStripMenuItem.PerformClick()
                            Assert.Contains(TestProgram.Messages, Function(m) m.Contains("File was saved successfully."))
                            Assert.True(IO.File.Exists(file))

                            queries.RunQuery("delete from tblLandUse")
                            queries.RunQuery("delete from tblConstructionPhase")
                            f.OpenProjectToolStripMenuItem.PerformClick()
                            Assert.Equal("Single Family Housing=12;Strip Mall=3.5", landUses)
                            Assert.Equal(landUses, Rows("select LandUseSubType, LandUseUnitAmount from tblLandUse order by LineID"))
                            Assert.Equal(phases, Rows("select PhaseName, PhaseType from tblConstructionPhase order by PhaseName"))
                            Assert.Equal(file, gProjectFileName)
                        End Sub)
    End Sub
End Class
