Imports System.IO

Public Class ProjectFileTests
    <Fact>
    Public Sub SavedProjectReopensWithItsLandUsesAndPhases()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.EnterProjectCharacteristics()
                            Project.EnterLandUses()
                            ' The defaults a new project gets follow from its land uses (construction phases among them).
                            datagridhandling.RecalcAllDefaults(True)
                            ' A new start of construction re-dates the phases (once the picker settles).
                            f.dtpConstructionPhaseStartDate.Value = New Date(2026, 11, 2)
                            Dim settled = Date.Now.AddSeconds(5)
                            Do While Date.Now < settled AndAlso Project.Rows("select min(PhaseStartDate) from tblConstructionPhase") <> "11/2/2026 12:00:00 AM"
                                Application.DoEvents()
                            Loop
                            Dim landUses As String = Project.Rows("select LandUseSubType, LandUseUnitAmount from tblLandUse order by LineID")
                            Dim phases As String = Project.Rows("select PhaseName, PhaseType, PhaseStartDate from tblConstructionPhase order by PhaseName")
                            Assert.Contains("=11/2/2026 12:00:00 AM", phases)
                            Dim file As String = TestProgram.NewFile("calEEModProject", ".xls")
                            TestProgram.FileToPick = file
                            TestProgram.Messages.Clear()
                            f.SaveAsToolStripMenuItem.PerformClick()
                            ' A name typed just before Save, the field still being typed in.
                            f.txtProjectName.Focus()
                            f.txtProjectName.Text = "Typed project"
                            f.SaveToolStripMenuItem.PerformClick()
                            Assert.Contains(TestProgram.Messages, Function(m) m.Contains("File was saved successfully."))
                            Assert.True(IO.File.Exists(file))

                            queries.RunQuery("delete from tblLandUse")
                            queries.RunQuery("delete from tblConstructionPhase")
                            f.OpenProjectToolStripMenuItem.PerformClick()
                            Assert.Equal("Single Family Housing=12;Strip Mall=3.5", landUses)
                            Assert.Equal(landUses, Project.Rows("select LandUseSubType, LandUseUnitAmount from tblLandUse order by LineID"))
                            Assert.Equal(phases, Project.Rows("select PhaseName, PhaseType, PhaseStartDate from tblConstructionPhase order by PhaseName"))
                            Assert.Equal("Typed project=11/2/2026 12:00:00 AM", Project.Rows("select ProjectName, ConstructionPhaseStartDate from tblProjectCharacteristics"))
                            Assert.Equal(file, gProjectFileName)
                        End Sub)
    End Sub

    <Fact>
    Public Sub PageImportReadsACsvFileAndRefusesAnUnknownColumn()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.EnterProjectCharacteristics()
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Dim file As String = TestProgram.NewFile("calEEModLandUse", ".csv")
                            IO.File.WriteAllText(file, "LandUseType,LandUseSubType,LandUseUnitAmount,LandUseSizeMetric" & vbLf & "Commercial,Strip Mall,7,1000sqft" & vbLf)
                            TestProgram.FileToPick = file
                            f.Button169.PerformClick()
                            Assert.Equal("Strip Mall=7", Project.Rows("select LandUseSubType, LandUseUnitAmount from tblLandUse"))
                            Assert.Equal("Strip Mall", f.DataGridLandUse.Rows(0).Cells("LandUseSubType").Value)

                            IO.File.WriteAllText(file, "LandUseType,Colour" & vbLf & "Commercial,Red" & vbLf)
                            TestProgram.Messages.Clear()
                            f.Button169.PerformClick()
                            Assert.Contains(TestProgram.Messages, Function(m) m.Contains("Error: Field Colour not found in the table."))
                            Assert.Equal("", Project.Rows("select LandUseSubType from tblLandUse"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub NewProjectClearsTheProject()
        TestProgram.Run(Sub()
                            queries.RunQuery("delete from tblLandUse")
                            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (1, 'Commercial', 'Strip Mall', 3.5, '1000sqft')")
                            TestProgram.MainForm.NewProjectToolStripMenuItem.PerformClick()
                            Assert.Equal("", Project.Rows("select LandUseSubType from tblLandUse"))
                            Assert.Equal("", Project.Rows("select EMFAC_ID from tblProjectCharacteristics where EMFAC_ID is not null"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub SignedFilePassesItsCheckAndAnEditedOneFails()
        TestProgram.Run(Sub()
                            ' Signatures are random; over several files some hold characters that are not valid text.
                            For i = 1 To 10
                                Dim file As String = TestProgram.NewFile("calEEModSigned", ".txt")
                                IO.File.WriteAllText(file, "Project " & i, Text.Encoding.Unicode)
                                Assert.True(gEncrypt.EncryptFile(file))
                                Assert.True(gEncrypt.CheckFile(file), "file " & i)
                                IO.File.AppendAllText(file, "!", Text.Encoding.Unicode)
                                Assert.False(gEncrypt.CheckFile(file))
                            Next
                        End Sub)
    End Sub
End Class
