Public Class CalculationTests
    ' One construction phase (Jan 2024, 5 days a week: 23 working days) with one grader
    ' (1 x 8 h x 187 hp x 0.41 load) and worker trips (15/day x 10 miles), run through
    ' RecalculateEmissions as Run Report does. Returns NOx of the off-road rows by Season+flag and
    ' of the worker trips by "Worker"+Season+flag.
    Private Shared Function GraderNOx(hours As Double, tier As String) As Dictionary(Of String, Double)
        For Each t In {"tblConstructionPhase", "tblOffRoadEquipment", "tblTripsAndVMT", "tblConstEquipMitigation", "clcEmissionsDetail"}
            queries.RunQuery("delete from " & t)
        Next
        queries.RunQuery("insert into tblConstructionPhase (LineID,PhaseNumber,PhaseName,PhaseType,PhaseStartDate,PhaseEndDate,NumDaysWeek,NumDays) values (1,1,'Grading','Grading','2024/01/01','2024/01/31',5,23)")
        Project.Run("insert into tblOffRoadEquipment (LineID,PhaseName,OffRoadEquipmentType,OffRoadEquipmentUnitAmount,UsageHours,HorsePower,LoadFactor) values (1,'Grading','Graders',1,@p0,187,0.41)", hours)
        queries.RunQuery("insert into tblTripsAndVMT (LineID,PhaseName,WorkerTripNumber,VendorTripNumber,HaulingTripNumber,WorkerTripLength,VendorTripLength,HaulingTripLength,WorkerVehicleClass) values (1,'Grading',15,0,0,10,6.5,20,'LD_Mix')")
        Project.Run("insert into tblConstEquipMitigation (LineID,ConstMitigationEquipmentType,FuelType,Tier,NumberOfEquipmentMitigated,TotalNumberOfEquipmentMitigated,DPF,OxidationCatalyst) values (1,'Graders','Diesel',@p0,1,1,'No Change',0)", tier)
        Dim empty As udtSubModuleInfo
        calcs.RecalculateEmissions(empty, "", "")
        Dim dt As New DataTable
        queries.RunQuery("select (case when SubModuleID=6 then 'Worker' else '' end)+Season+coalesce(MitigationFlag,'') as K,sum(NOx) as V from clcEmissionsDetail where (SubModuleID=5 or SubModuleID=6 and TripType='Worker') and EmissionsYear=2024 group by SubModuleID,Season,MitigationFlag", dt)
        Dim result As New Dictionary(Of String, Double)
        For Each r As DataRow In dt.Rows
            result(CStr(r("K"))) = CDbl(r("V"))
        Next
        queries.RunQuery("select count(*) as N from clcEmissionsDetail where SubModuleID=6 and TripType='Worker' and NOx>0", dt)
        result("trips") = CDbl(dt.Rows(0)("N"))
        Return result
    End Function

    ' The project's location, picked on Project Characteristics as a user does (the fields it clears
    ' filled again); leaving the page saves it.
    Private Shared Sub Locate(index As Integer)
        Dim f = TestProgram.MainForm
        Project.EnterProjectCharacteristics()
        Project.Choose(f.cbxEMFAC_ID, index)
        Project.EnterProjectCharacteristics()
        Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
    End Sub

    ' Worker NOx, lb/day: 150 VMT/day x lkpConstEMFAC's LD_Mix factor of 2024 and the season / 453.59237.
    Private Shared Function WorkerNOx(season As String) As Double
        Dim t As New DataTable
        queries.RunQuery("select EmissionFactor from lkpConstEMFAC where VehicleClass='LD_Mix' and [Year]=2024 and Season='" & season & "' and EmissionType='NOx'", t)
        Return 150 * CDbl(t.Rows.Cast(Of DataRow).Single()(0)) / 453.59237
    End Function

    <Fact>
    Public Sub ConstructionOffRoadRowsFollowTheFormula()
        TestProgram.Run(Sub()
                            TestProgram.MainForm.NewProjectToolStripMenuItem.PerformClick()
                            Locate(0)
                            ' 175-750 hp factor 3.0 g NOx/bhp-hr: 613.36 bhp-hr/day x 3.0 / 453.59237 = 4.05668 lb/day.
                            Dim n = GraderNOx(8, "No Change")
                            Assert.Equal(4.05668, n("S"), 5)
                            Assert.Equal(4.05668, n("W"), 5)
                            Assert.Equal(4.05668 * 23 / 2000, n("A"), 6)
                            Assert.Equal(n("S"), n("SM"), 6)
                            Assert.Equal(6, n("trips"))
                            Assert.Equal(WorkerNOx("S"), n("WorkerS"), 6)
                            Assert.Equal(WorkerNOx("W"), n("WorkerW"), 6)
                            Assert.Equal(WorkerNOx("A") * 23 / 2000, n("WorkerA"), 8)
                            Assert.Equal(n("WorkerW"), n("WorkerWM"), 6)
                            ' Another location gives its own factors.
                            Locate(1)
                            Dim elsewhere = GraderNOx(8, "No Change")
                            Assert.NotEqual(n("WorkerW"), elsewhere("WorkerW"), 6)
                            Assert.Equal(WorkerNOx("W"), elsewhere("WorkerW"), 6)
                            Dim more = GraderNOx(10, "No Change")
                            Assert.True(more("A") > n("A"))
                            Dim mitigated = GraderNOx(8, "Tier 4 Final")
                            Assert.Equal(4.05668 * 0.06, mitigated("SM"), 5)
                            Assert.Equal(n("A"), mitigated("A"), 6)
                            ' With no dated phase there is no construction day to take a maximum over, and the
                            ' maximum daily step still runs.
                            queries.RunQuery("update tblConstructionPhase set PhaseStartDate=null,PhaseEndDate=null")
                            calcs.GetMaximumDailyEmissions()
                        End Sub)
    End Sub
End Class
