''' <summary>
''' Tests that drive the main form as a user would and then read the project database to check what
''' each page saved. Each test runs its steps inside TestProgram.Run and moves between pages with
''' ChangeToSubModule. That call returns False when the page refuses to be left, and every True
''' return is preceded by a save of the page being left. Any text the program reports is gathered in
''' TestProgram.Messages, and tests join it with "|" as the failure text. TestProgram.Answer sets
''' the reply given to a prompt. Project.Type, Project.Run and Project.Rows enter grid values and
''' read back stored rows.
''' </summary>
Public Class PageTests
    <Fact>
    Public Sub EditedFormFieldAndGridCellAreSavedAndShownAgain()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            ' Picks the first entry in any of the five location drop-downs that is
                            ' still empty, then types a remark, so the page has a complete set of
                            ' choices to save.
                            Project.EnterProjectCharacteristics()
                            ' Moving on once applies the defaults that follow a newly chosen location.
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Assert.True(f.ChangeToSubModule("ProjectCharacteristics", "", ""))
                            ' A typed value, committed as the user leaves the field.
                            f.txtWindSpeed.Text = "3.5"
                            ' Setting Text does not raise Validated, so the protected OnValidated
                            ' is called through reflection to run the form's commit code as if
                            ' focus had left the box.
                            GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.txtWindSpeed, New Object() {EventArgs.Empty})
                            ' A check box cell of the pollutant grid, unticked through its editor.
                            Dim g = f.DataGridPollutants
                            ' The row's LineID is kept so the same record can be found in the
                            ' table and in the grid after a reload, whatever order the rows come
                            ' back in.
                            Dim lineID = g.Rows(0).Cells("LineID").Value
                            g.CurrentCell = g.Rows(0).Cells("PollutantSelection")
                            g.BeginEdit(True)
                            ' The value is set on the cell's editor; EndEdit then pushes it into
                            ' the cell as a completed edit.
                            CType(g.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = False
                            g.EndEdit()

                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Dim t As New DataTable
                            ' RunQuery fills the table passed to it, so row 0, column 0 is the
                            ' stored wind speed.
                            queries.RunQuery("select WindSpeed from tblProjectCharacteristics", t)
                            Assert.Equal(3.5, CDbl(t.Rows(0)(0)))
                            ' lineID is bound to @p0 by Project.Run.
                            t = Project.Run("select PollutantSelection from tblPollutants where LineID=@p0", lineID)
                            Assert.Equal(False, t.Rows(0)(0))

                            ' Text in a number field is reported before it is saved as blank.
                            Assert.True(f.ChangeToSubModule("ProjectCharacteristics", "", ""))
                            f.txtWindSpeed.Text = "windy"
                            TestProgram.Messages.Clear()
                            ' The warning is answered with Cancel, so the page change is refused
                            ' and ChangeToSubModule returns False.
                            TestProgram.Answer = "Cancel"
                            Assert.False(f.ChangeToSubModule("LandUse", "", ""))
                            TestProgram.Answer = "OK"
                            Assert.Contains(TestProgram.Messages, Function(m) m.StartsWith("Warning: Invalid data in field(s) Wind Speed"))
                            ' Project.Rows gives a single value as plain text, so "3.5" shows the
                            ' invalid text was not stored while the change was refused.
                            Assert.Equal("3.5", Project.Rows("select WindSpeed from tblProjectCharacteristics"))
                            ' A valid value is restored so the next page change can succeed.
                            f.txtWindSpeed.Text = "3.5"
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))

                            ' Back on the page, an unsaved edit is dropped by Undo, which shows the saved values.
                            Assert.True(f.ChangeToSubModule("ProjectCharacteristics", "", ""))
                            f.txtWindSpeed.Text = "7"
                            f.Button156.PerformClick()
                            Assert.Equal("3.5", f.txtWindSpeed.Text)
                            ' After Undo the grid is reloaded, so the row is found again by its
                            ' LineID rather than by its index.
                            Dim row = f.DataGridPollutants.Rows.Cast(Of DataGridViewRow).First(Function(r) Equals(r.Cells("LineID").Value, lineID))
                            Assert.Equal(False, row.Cells("PollutantSelection").Value)

                            ' Clear All and Select All set the whole column as the check boxes show it, and each choice is saved on its own.
                            f.btnClearAllPollutants.PerformClick()
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            ' Project.Rows returns an empty string when no row matches, so ""
                            ' means no pollutant is still selected.
                            Assert.Equal("", Project.Rows("select LineID from tblPollutants where PollutantSelection = 1"))
                            Assert.True(f.ChangeToSubModule("ProjectCharacteristics", "", ""))
                            f.btnSelectAllPollutants.PerformClick()
                            ' FormattedValue is what the check box displays, which is what Select
                            ' All has to change.
                            Assert.All(f.DataGridPollutants.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal(True, r.Cells("PollutantSelection").FormattedValue))
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Assert.Equal("", Project.Rows("select LineID from tblPollutants where PollutantSelection = 0"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub PhaseEditIsSavedOnItsOwnAndReCalculateChainsThePhases()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            f.NewProjectToolStripMenuItem.PerformClick()
                            Project.EnterProjectCharacteristics()
                            Assert.True(f.ChangeToSubModule("ConstructionPhase", "", ""), String.Join("|", TestProgram.Messages))
                            Dim g = f.DataGridConstructionPhase
                            ' First throws if the project has no Demolition phase, which would
                            ' fail the test here.
                            Dim row = g.Rows.Cast(Of DataGridViewRow).First(Function(r) Equals(r.Cells("PhaseType").Value, "Demolition"))
                            Dim endDate = CDate(row.Cells("PhaseEndDate").Value)
                            ' Five more working days move the phase's end date on.
                            Project.Type(g, row.Index, "NumDays", CStr(CInt(row.Cells("NumDays").Value) + 5), "PhaseName")
                            Assert.True(CDate(row.Cells("PhaseEndDate").Value) > endDate)
                            ' The end date after the longer phase is kept, to compare with the
                            ' saved value once the page is left.
                            endDate = CDate(row.Cells("PhaseEndDate").Value)

                            ' Re-Calculate starts each phase the day after the one before it ends, also when pressed again.
                            f.ButtonRecalculatePhase.PerformClick()
                            ' Pressing Re-Calculate a second time checks that a repeat press gives
                            ' the same chain.
                            f.ButtonRecalculatePhase.PerformClick()
                            ' The last grid row is the blank new row and is left out. For five
                            ' rows (four phases plus the new row), i runs from 1 to 3 and compares
                            ' the pairs 0–1, 1–2 and 2–3.
                            For i = 1 To g.Rows.Count - 2
                                ' Each row must still have one cell per column after the repeated
                                ' recalculation.
                                Assert.Equal(g.Columns.Count, g.Rows(i).Cells.Count)
                                Assert.Equal(CDate(g.Rows(i - 1).Cells("PhaseEndDate").Value).AddDays(1), CDate(g.Rows(i).Cells("PhaseStartDate").Value))
                            Next

                            ' Next >> twice without a remark: the message each time, and the page stays.
                            TestProgram.Messages.Clear()
                            f.Button60.PerformClick()
                            f.Button60.PerformClick()
                            ' Pending window messages are processed before the count, so any
                            ' message still queued from the clicks is counted too.
                            Application.DoEvents()
                            ' The two messages show that the second click was refused in the same
                            ' way as the first.
                            Assert.Equal(2, TestProgram.Messages.Count)
                            Assert.Same(f.SubModuleConstructionPhase, f.TabConstruction.SelectedTab)
                            ' A click into the Remarks selects the box, which then takes the typing.
                            f.txtConstructionPhaseRemarks.Select()
                            Assert.True(f.txtConstructionPhaseRemarks.Focused)

                            ' The edit, the only change on the page, is saved when the page is left (its justification given).
                            f.txtConstructionPhaseRemarks.Text = "Longer demolition"
                            TestProgram.Messages.Clear()
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            ' Both dates are compared as yyyy-MM-dd text so that a time part in
                            ' either value does not matter.
                            Assert.Equal(endDate.ToString("yyyy-MM-dd"), CDate(Project.Rows("select PhaseEndDate from tblConstructionPhase where PhaseType = 'Demolition'")).ToString("yyyy-MM-dd"))

                            ' A new phase is named, then dated while its days a week are still blank, then typed; ten days
                            ' at five a week end it on the Friday of the next week.
                            Assert.True(f.ChangeToSubModule("ConstructionPhase", "", ""))
                            ' (once the grid's cells are settled by the page's timer)
                            Dim settled = Date.Now.AddSeconds(5)
                            ' The loop pumps messages so Timer1 can tick, and it stops once the
                            ' timer disables itself or after five seconds, whichever comes first.
                            Do While f.Timer1.Enabled AndAlso Date.Now < settled
                                Application.DoEvents()
                            Loop
                            ' NewRowIndex is the blank row at the bottom; typing into it creates
                            ' the new phase.
                            Dim n = g.NewRowIndex
                            Project.Type(g, n, "PhaseDescription", "Fence line", "PhaseName")
                            Project.Type(g, n, "PhaseName", "Fencing", "PhaseDescription")
                            ' The expected end date shows the text is read as 7 January 2030,
                            ' which is a Monday.
                            Project.Type(g, n, "PhaseStartDate", "01/07/2030", "PhaseDescription")
                            Project.Type(g, n, "PhaseType", "Grading", "PhaseDescription")
                            Project.Type(g, n, "NumDaysWeek", "5", "PhaseName")
                            Project.Type(g, n, "NumDays", "10", "PhaseName")
                            ' Ten working days at five a week run from Monday 7 to Friday 11
                            ' January and from Monday 14 to Friday 18 January, so the phase ends
                            ' on 18 January.
                            Assert.Equal(New Date(2030, 1, 18), CDate(g.Rows(n).Cells("PhaseEndDate").Value))
                            TestProgram.Messages.Clear()
                            ' Leaving the page saves the new phase; the messages are cleared first
                            ' so a failure shows only what this save reported.
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                        End Sub)
    End Sub

    <Fact>
    Public Sub WastewaterPercentagesAreRefusedWhenOneIsNegative()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.NewWithLandUses()
                            Assert.True(f.ChangeToSubModule("Water", "", ""), String.Join("|", TestProgram.Messages))
                            ' The three shares still add up to 100.
                            Dim lagoons = CDbl(f.DataGridWater.Rows(0).Cells("AnaerobicandFacultativeLagoonsPercent").Value)
                            Project.Type(f.DataGridWater, 0, "SepticTankPercent", "-10", "AerobicPercent")
                            ' With lagoons at 20, for example, aerobic becomes 90 and the shares
                            ' are -10 + 90 + 20 = 100. The sum rule is therefore met, and only the
                            ' negative share can cause the refusal.
                            Project.Type(f.DataGridWater, 0, "AerobicPercent", CStr(110 - lagoons), "SepticTankPercent")
                            f.txtWaterRemarks.Text = "Treatment shares"
                            TestProgram.Messages.Clear()
                            Assert.False(f.ChangeToSubModule("LandUse", "", ""))
                            ' The reported text must be exactly this one message; Trim removes any
                            ' surrounding whitespace it carries.
                            Assert.Equal("The Septic Tank (%), Aerobic (%), and Facultative Lagoons (%) cannot be negative.", String.Join("|", TestProgram.Messages).Trim())
                            ' Nothing negative reached tblWater, so the refused page was not
                            ' saved.
                            Assert.Equal("", Project.Rows("select LineID from tblWater where SepticTankPercent < 0"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub RemarkAloneIsSaved()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.NewWithLandUses()
                            Assert.True(f.ChangeToSubModule("FleetMix", "", ""), String.Join("|", TestProgram.Messages))
                            f.txtFleetMixRemarks.Text = "Fleet remark"
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            ' The remark is looked up by its own text through @p0, so the test
                            ' does not depend on which row holds the Fleet Mix remark.
                            Assert.Equal("Fleet remark", Project.Rows("select Remarks from tblRemarks where Remarks = @p0", "Fleet remark"))
                        End Sub)
    End Sub
    <Fact>
    Public Sub OffRoadEquipmentShowsThePhaseItListsAndStepsThroughThePhases()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            f.NewProjectToolStripMenuItem.PerformClick()
                            Project.EnterProjectCharacteristics()
                            f.OffRoadEquipmentToolStripMenuItem.PerformClick()
                            ' Project.Rows joins rows with ";", so splitting gives the phase names
                            ' in PhaseNumber order.
                            Dim phases = Project.Rows("select PhaseName from tblConstructionPhase order by PhaseNumber").Split(";"c)
                            ' Builds an IN list from the LineIDs of the grid's rows, leaving out
                            ' the new row, and returns the distinct phase names of those records.
                            ' One name means the grid lists a single phase.
                            Dim listed = Function() Project.Rows("select distinct PhaseName from tblOffRoadEquipment where LineID in (" & String.Join(",", f.DataGridOffRoadEquipment.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("LineID").Value)) & ")")
                            ' The page opens on the first phase, named above the equipment the grid lists.
                            Assert.Equal(phases(0), f.cbxPhaseNameOffRoadEquipment.Text)
                            Assert.Equal(phases(0), listed())
                            ' Button62 moves the page from the first phase to the second, and the
                            ' grid follows it.
                            f.Button62.PerformClick()
                            Assert.Equal(phases(1), f.cbxPhaseNameOffRoadEquipment.Text)
                            Assert.Equal(phases(1), listed())
                            ' Button63 moves back from the second phase to the first.
                            f.Button63.PerformClick()
                            Assert.Equal(phases(0), f.cbxPhaseNameOffRoadEquipment.Text)
                        End Sub)
    End Sub
End Class
