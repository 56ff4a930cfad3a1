Public Class DefaultsTests
    <Fact>
    Public Sub LandUsesGiveTheirDefaultedRowsAndTheDefaultButtonRestoresThem()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.EnterProjectCharacteristics()
                            Project.EnterLandUses()
                            datagridhandling.RecalcAllDefaults(True)
                            ' Size defaults follow the land use's unit amount (12 dwelling units x 0.32 acres).
                            Assert.Equal("Single Family Housing=3.84", Project.Rows("select LandUseSubType, LotAcreage from tblLandUse where LineID = 1"))
                            ' Each land use gets its row on the pages that follow the land uses.
                            Assert.Equal("Single Family Housing;Strip Mall", Project.Rows("select VehicleTripsLandUseSubType from tblVehicleTrips order by VehicleTripsLandUseSubType"))
                            Assert.Equal("Single Family Housing;Strip Mall", Project.Rows("select WaterLandUseSubType from tblWater order by WaterLandUseSubType"))
                            Assert.NotEqual("", Project.Rows("select PhaseName from tblConstructionPhase"))

                            ' A changed amount recalculates the size defaults that depend on it.
                            queries.RunQuery("update tblLandUse set LandUseUnitAmount = 24 where LineID = 1")
                            datagridhandling.RecalcAllDefaults(True)
                            Assert.Equal("7.68", Project.Rows("select DefaultLotAcreage from defLandUse where LineID = 1"))

                            ' An edited value on a page goes back to its default with the page's Default button.
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Dim cell = f.DataGridLandUse.Rows(0).Cells("LotAcreage")
                            cell.Value = 99
                            f.Button170.PerformClick()
                            Assert.Equal(7.68, CDbl(f.DataGridLandUse.Rows(0).Cells("LotAcreage").Value))
                        End Sub)
    End Sub
End Class
