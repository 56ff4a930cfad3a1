Public Class ReportTests
    ' The tables the report viewer shows, by data source name (the label above each grid; the first of a name).
    Private Shared Function Shown(viewer As Control) As Dictionary(Of String, DataTable)
        Dim result As New Dictionary(Of String, DataTable)
        Dim name As String = ""
        For Each c As Control In viewer.Controls(0).Controls
            If TypeOf c Is Label Then name = c.Text
            If TypeOf c Is DataGridView AndAlso Not result.ContainsKey(name) Then result(name) = CType(CType(c, DataGridView).DataSource, DataTable)
        Next
        Return result
    End Function

    Private Shared Function Sum(sql As String, ParamArray values() As Object) As Double
        Return CDbl(Project.Run(sql, values).Rows(0)(0))
    End Function

    <Fact>
    Public Sub RunReportShowsTheProjectsEmissions()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.NewWithLandUses()
                            ' The last phase runs on into November of its year, its end date picked on the phase page.
                            Assert.True(f.ChangeToSubModule("ConstructionPhase", "", ""))
                            Dim g = f.DataGridConstructionPhase
                            Dim last = g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).OrderBy(Function(r) CDate(r.Cells("PhaseEndDate").Value)).Last()
                            Dim novemberEnd = New Date(CDate(last.Cells("PhaseEndDate").Value).Year, 11, 30)
                            Project.Type(g, last.Index, "PhaseEndDate", novemberEnd.ToString("MM/dd/yyyy"), "PhaseName")
                            f.txtConstructionPhaseRemarks.Text = "Longer last phase"
                            Assert.True(f.ChangeToSubModule("Reporting", "", ""))
                            datagridhandling.LoadSeasonChoices()
                            f.cbxSeason.SelectedIndex = f.cbxSeason.FindStringExact("Annual")
                            TestProgram.Messages.Clear()
                            GetType(frmMain).GetMethod("btnRunReport_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {Nothing, EventArgs.Empty})
                            Application.DoEvents()
                            Dim report = Application.OpenForms.OfType(Of frmReport)().Single()
                            Dim tables = If(TestProgram.Messages.Count = 0, Shown(report.rptReport), Nothing)
                            report.Close()
                            Assert.Empty(TestProgram.Messages)
                            Assert.Equal({"Single Family Housing", "Strip Mall"}, tables("CalEEModDataSet_rptLandUse").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("LandUseSubType"))))
                            ' Overall operational Area, unmitigated tons/yr: the year's area source rows of the project.
                            Dim area = tables("CalEEModDataSet_rptReportGenericEmissions").Select("RowDescription='Area' and FilteringInfo like '22A%' and DescriptionColumnHeader='Unmitigated Operational'").Single()
                            Dim rog = Sum("select sum(ROG) from clcEmissionsDetail as d inner join sysSubModule as s on s.SubModuleID=d.SubModuleID where s.ModuleName='Area' and Season='A' and MitigationFlag is null")
                            Assert.True(rog > 0)
                            Assert.Equal(rog, CDbl(area("ROG")), 4)
                            ' Mobile, from the installed vehicle emission factors and fleet mix the defaults fill in.
                            Dim mobile = tables("CalEEModDataSet_rptReportGenericEmissions").Select("RowDescription='Mobile' and FilteringInfo like '22A%' and DescriptionColumnHeader='Unmitigated Operational'").Single()
                            Assert.True(CDbl(mobile("NOx")) > 0)
                            ' Construction with no measure: each quarter's mitigated ROG is the unmitigated, and the
                            ' summary's annual GHG has unmitigated and mitigated CO2e for each construction year.
                            Dim quarters = tables("CalEEModDataSet_rptConstMaxROGNOX").Rows.Cast(Of DataRow)().ToList()
                            Assert.NotEmpty(quarters)
                            Assert.All(quarters, Sub(q) Assert.Equal(CDbl(q("UnMit_ROG")), CDbl(q("Mit_ROG")), 6))
                            Assert.True(quarters.Max(Function(q) CDate(q("EndDate"))) >= novemberEnd)
                            ' Water: indoor and outdoor use each have their row in the operational percent reduction summary.
                            Assert.Equal({"192A", "192AM", "193A", "193AM"}, tables("CalEEModDataSet_rptReportGenericEmissions").Select("FilteringInfo like '192A%' or FilteringInfo like '193A%'").Select(Function(r) CStr(r("FilteringInfo")).Trim()).Distinct().OrderBy(Function(k) k))
                            Assert.Equal(Project.Rows("select distinct EmissionsYear from clcPhaseYearBreakdown order by EmissionsYear"), Project.Rows("select Year from rptAnnualGHGSub where GHG_Activity='Construction' and UnMit_CO2e>0 and Mit_CO2e>0 order by Year"))

                            ' Low VOC cleaning supplies lower the mitigated consumer product ROG only.
                            Dim consumer = "select sum(ROG) from clcEmissionsDetail where Season='A' and SubModuleID=@p0 and MitigationFlag is "
                            Dim id = StartupTests.SubModuleOfTable("tblConsumerProducts").SubModuleID
                            Dim empty As udtSubModuleInfo
                            queries.RunQuery("update tblAreaMitigation set UseLowVOCCleaningSuppliesCheck=1")
                            calcs.RecalculateEmissions(empty, "", "")
                            queries.RunQuery("update tblAreaMitigation set UseLowVOCCleaningSuppliesCheck=0")
                            Assert.True(Sum(consumer & "not null", id) < Sum(consumer & "null", id))
                        End Sub)
    End Sub
End Class
