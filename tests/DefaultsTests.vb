Public Class DefaultsTests
    <Fact>
    Public Sub LandUsesGiveTheirDefaultedRowsAndTheDefaultButtonRestoresThem()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.NewWithLandUses()
                            ' Size defaults follow the land use's unit amount (12 dwelling units x 0.32 acres).
                            Assert.Equal("Single Family Housing=3.84", Project.Rows("select LandUseSubType, LotAcreage from tblLandUse where LineID = 1"))
                            ' Each land use gets its row on the pages that follow the land uses, the fleet mix its shares.
                            Assert.Equal("Single Family Housing;Strip Mall", Project.Rows("select VehicleTripsLandUseSubType from tblVehicleTrips order by VehicleTripsLandUseSubType"))
                            Assert.Equal("Single Family Housing;Strip Mall", Project.Rows("select WaterLandUseSubType from tblWater order by WaterLandUseSubType"))
                            Assert.Equal("Single Family Housing=0.556;Strip Mall=0.556", Project.Rows("select FleetMixLandUseSubType, LDA from tblFleetMix order by FleetMixLandUseSubType"))
                            ' Each phase gets its equipment list, and its worker trips from the equipment count (1.25 a piece).
                            Assert.Equal("Demolition", Project.Rows("select PhaseName from tblConstructionPhase where PhaseType = 'Demolition'"))
                            Assert.Equal("Concrete/Industrial Saws=1=8;Excavators=3=8;Rubber Tired Dozers=2=8", Project.Rows("select OffRoadEquipmentType, OffRoadEquipmentUnitAmount, UsageHours from tblOffRoadEquipment where PhaseName = 'Demolition' order by OffRoadEquipmentType"))
                            Assert.Equal("6=7.5=10.8", Project.Rows("select OffRoadEquipmentCount, WorkerTripNumber, WorkerTripLength from tblTripsAndVMT where PhaseName = 'Demolition'"))
                            Assert.Equal("Demolition", Project.Rows("select PhaseName from tblDemolition"))

                            ' A changed amount, typed into the grid, recalculates the size defaults that depend on it.
                            Dim grid = f.DataGridLandUse
                            Project.Type(grid, 0, "LandUseUnitAmount", "24", "LotAcreage")
                            Assert.Equal(7.68, CDbl(grid.Rows(0).Cells("LotAcreage").Value), 6)

                            ' An overridden default is highlighted; the page's Default button puts the default back.
                            Project.Type(grid, 0, "LotAcreage", "99", "LandUseUnitAmount")
                            Assert.Equal(Drawing.Color.Yellow, grid.Rows(0).Cells("LotAcreage").Style.BackColor)
                            grid.CurrentCell = grid.Rows(0).Cells("LotAcreage")
                            f.Button170.PerformClick()
                            Assert.Equal(7.68, CDbl(grid.Rows(0).Cells("LotAcreage").Value), 6)

                            ' A value picked in a drop-down cell cascades too (24 low rise apartments x 0.06 acres).
                            grid.CurrentCell = grid.Rows(0).Cells("LandUseSubType")
                            grid.BeginEdit(True)
                            CType(grid.EditingControl, ComboBox).SelectedIndex = CType(grid.EditingControl, ComboBox).FindStringExact("Apartments Low Rise")
                            grid.CurrentCell = grid.Rows(0).Cells("LotAcreage")
                            Application.DoEvents()
                            Assert.True(f.ChangeToSubModule("ProjectCharacteristics", "", ""), String.Join("|", TestProgram.Messages))
                            Assert.Equal("Apartments Low Rise=24=1.44", Project.Rows("select LandUseSubType, LandUseUnitAmount, LotAcreage from tblLandUse where LineID = 1"))

                            ' After the land uses are left by Next (every default cascades), a changed amount is a
                            ' default-driven change: the page is left again with no remark anywhere.
                            f.txtProjectCharacteristicsRemarks.Text = ""
                            queries.RunQuery("delete from tblRemarks")
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Assert.True(f.ChangeToSubModule("ConstructionPhase", "", ""), String.Join("|", TestProgram.Messages))
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Project.Type(grid, 0, "LandUseUnitAmount", "48", "LotAcreage")
                            Assert.True(f.ChangeToSubModule("ConstructionPhase", "", ""), String.Join("|", TestProgram.Messages))

                            ' New Project shows the emptied database: no county, no highlight left, no totals or defaults.
                            Assert.True(f.ChangeToSubModule("ProjectCharacteristics", "", ""), String.Join("|", TestProgram.Messages))
                            Project.Choose(f.cbxUrbanizationLevel, f.cbxUrbanizationLevel.FindStringExact("Rural"))
                            f.NewProjectToolStripMenuItem.PerformClick()
                            Assert.Equal("", f.cbxEMFAC_ID.Text)
                            Assert.NotEqual(Drawing.Color.Yellow, f.cbxUrbanizationLevel.BackColor)
                            Project.EnterProjectCharacteristics()
                            f.txtProjectCharacteristicsRemarks.Text = ""
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Assert.Equal("", f.txtDefaultTotalPopulation.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub LandUseTotalsAreTheirOwnDefaultsSoProjectCharacteristicsNeedNoJustification()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.NewWithLandUses()
                            ' An amount typed in the grid sums the totals (worker trip factor 0.36 a house, 0.00032 a commercial sq ft); Next >> cascades the defaults.
                            Project.Type(f.DataGridLandUse, 0, "LandUseUnitAmount", "40", "LotAcreage")
                            Assert.True(f.ChangeToSubModule("ConstructionPhase", "", ""), String.Join("|", TestProgram.Messages))
                            Assert.True(f.ChangeToSubModule("ProjectCharacteristics", "", ""), String.Join("|", TestProgram.Messages))
                            ' A new name alone, with no remark, is saved without a message.
                            f.txtProjectCharacteristicsRemarks.Text = ""
                            f.txtProjectName.Text = "Renamed"
                            TestProgram.Messages.Clear()
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Assert.Equal("Renamed=15.52=114", Project.Rows("select ProjectName, WorkerTripFactor, TotalPopulation from tblProjectCharacteristics"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ATypePickedInANewLandUseRowNarrowsItsSubtypes()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            f.NewProjectToolStripMenuItem.PerformClick()
                            Project.EnterProjectCharacteristics()
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            ' A click into the empty grid's new row gives the type's list there.
                            Dim grid = f.DataGridLandUse
                            grid.Focus()
                            grid.CurrentCell = grid.Rows(0).Cells("LandUseType")
                            GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, New Object() {New DataGridViewCellEventArgs(grid.CurrentCell.ColumnIndex, 0)})
                            grid.BeginEdit(True)
                            Dim combo As ComboBox = grid.EditingControl
                            combo.SelectedIndex = combo.FindStringExact("Residential")
                            ' A type picked there narrows the subtypes to its own, in the cell the user moves on to.
                            grid.CurrentCell = grid.Rows(0).Cells("LandUseSubType")
                            Application.DoEvents()
                            Dim subtypes = CType(grid.Rows(0).Cells("LandUseSubType"), DataGridViewComboBoxCell).Items.Cast(Of DataRowView).Select(Function(r) CStr(r("ValueField")))
                            Assert.Equal(Project.Rows("select distinct LandUseSubType from lkpLandUseTypes where LandUseType = 'Residential' order by LandUseSubType"), String.Join(";", subtypes))
                            Assert.Same(grid.Rows(0).Cells("LandUseSubType"), grid.CurrentCell)
                        End Sub)
    End Sub
End Class
