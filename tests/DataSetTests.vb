''' <summary>
''' Checks that a boiler row written through the program's query helper comes back intact, with its
''' values, when the typed dataset's table adapter fills its table.
''' </summary>
Public Class DataSetTests
    <Fact>
    Public Sub TableAdapterReadsWhatTheProgramWrote()
        TestProgram.Run(Sub()
                            ' Emptying the table first leaves the inserted row as the only one, so
                            ' Fill must return 1 and Rows(0) must be that row.
                            queries.RunQuery("delete from tblStationaryBoilersUse")
                            queries.RunQuery("insert into tblStationaryBoilersUse (LineID, BoilerEquipmentType, BoilerFuelType, NumberOfEquipment, BoilerRatingValue, DailyHeatInput, DaysPerYear) values (7, 'Boiler', 'Natural Gas', 2, 5.5, 132, 250)")
                            ' Sets the domain's DataDirectory value to UserFileDirectory before
                            ' the adapter is created and filled.
                            AppDomain.CurrentDomain.SetData("DataDirectory", UserFileDirectory)
                            Dim ds As New CalEEModDataSet
                            Dim n As Integer = New CalEEModDataSetTableAdapters.tblStationaryBoilersUseTableAdapter().Fill(ds.tblStationaryBoilersUse)
                            Assert.Equal(1, n)
                            Dim row As DataRow = ds.tblStationaryBoilersUse.Rows(0)
                            Assert.Equal(7, row("LineID"))
                            Assert.Equal("Natural Gas", row("BoilerFuelType"))
                            Assert.Equal(5.5, CDbl(row("BoilerRatingValue")))
                        End Sub)
    End Sub
End Class
