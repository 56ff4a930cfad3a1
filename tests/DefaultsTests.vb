Public Class DefaultsTests
    Private Shared Function Rows(sql As String) As String
        Dim t As New DataTable
        queries.RunQuery(sql, t)
        Return String.Join(";", t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("=", r.ItemArray)))
    End Function

    <Fact>
    Public Sub LandUsesGiveTheirDefaultedRowsAndTheDefaultButtonRestoresThem()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.EnterProjectCharacteristics()
                            queries.RunQuery("delete from tblLandUse")
                            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (1, 'Residential', 'Single Family Housing', 12, 'Dwelling Unit')")
                            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (2, 'Commercial', 'Strip Mall', 3.5, '1000sqft')")
                            datagridhandling.RecalcAllDefaults(True)
                            ' Size defaults follow the land use's unit amount (12 dwelling units x 0.32 acres).
                            Assert.Equal("Single Family Housing=3.84", Rows("select LandUseSubType, LotAcreage from tblLandUse where LineID = 1"))
                            ' Each land use gets its row on the pages that follow the land uses.
                            Assert.Equal("Single Family Housing;Strip Mall", Rows("select VehicleTripsLandUseSubType from tblVehicleTrips order by VehicleTripsLandUseSubType"))
                            Assert.Equal("Single Family Housing;Strip Mall", Rows("select WaterLandUseSubType from tblWater order by WaterLandUseSubType"))
                            Assert.NotEqual("", Rows("select PhaseName from tblConstructionPhase"))

                            ' A changed amount recalculates the size defaults that depend on it.
                            queries.RunQuery("update tblLandUse set LandUseUnitAmount = 24 where LineID = 1")
                            datagridhandling.RecalcAllDefaults(True)
                            Assert.Equal("7.68", Rows("select DefaultLotAcreage from defLandUse where LineID = 1"))

                            ' An edited value on a page goes back to its default with the page's Default button.
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Dim cell = f.DataGridLandUse.Rows(0).Cells("LotAcreage")
                            cell.Value = 99
                            f.Button170.PerformClick()
                            Assert.Equal(7.68, CDbl(f.DataGridLandUse.Rows(0).Cells("LotAcreage").Value))
                        End Sub)
    End Sub
End Class
