' Builds and shows one of three local ReportViewer reports for the current project: a summary
' report, a non-mitigation report with emission subreports, or a mitigation report with
' percent-reduction rows. On load the form refreshes the shared report tables through the reports
' and calcs helpers, then picks a loader from gReportType. Each loader reads an .rdlc definition
' from UserFileDirectory, copies database tables into dsReportDataSet with queries.RunQuery, binds
' them as named report data sources, sets report parameters and refreshes the viewer.
' Percent-reduction rows are computed in memory from rptReportGenericEmissions by matching
' FilteringInfo codes, and they are appended to that same table before the report renders. Each
' table name is added to dsReportDataSet only once, so a loader can run only once per form
' instance.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports Breeze.Common.Logging

''' <summary>
''' Report viewer form. rptReport is the viewer whose LocalReport every loader configures, and
''' dsReportDataSet is the single store that all loaders and calculators read and write.
''' </summary>
Public Class frmReport

    ''' <summary>
    ''' Report-number codes that prefix FilteringInfo values in rptReportGenericEmissions.
    ''' CreatePercentReductionRow combines a code with gSeason, and with an M suffix for mitigated
    ''' rows, to find the rows it compares. These are Shared fields rather than constants, and only
    ''' Mobile_155 is referenced by name; the other cases repeat the literal text.
    ''' </summary>
    Public Class RptNo

        Public Shared Mobile_155 As String = "155"
        Public Shared Natural_Gas_156 As String = "156"
        Public Shared Electricity_157 As String = "157"
        Public Shared Hearth_158 As String = "158"
        Public Shared Consumer_Products_159 As String = "159"
        Public Shared Architectural_Coating_190 As String = "190"
        Public Shared Landscaping_191 As String = "191"
        Public Shared Water_Indoor_192 As String = "192"
        Public Shared Water_Outdoor_193 As String = "193"
        Public Shared Solid_Waste_194 As String = "194"

    End Class

    ''' <summary>
    ''' Holds every table the report binds to. DataSet.Tables.Add(name) throws when the name already
    ''' exists, so each table name may be added only once per form instance. The loaders,
    ''' FillDefaultValuesTable and the percent-reduction methods all look tables up here by these
    ''' exact names.
    ''' </summary>
    Friend dsReportDataSet As New DataSet

    ''' <summary>
    ''' Prepares the data and chooses which report to build. Report tables are cleared and reloaded
    ''' first, then construction peak-daily trip corrections and missing operational rows are
    ''' applied, and only after those are the summary tables loaded. Any exception stops the
    ''' sequence, is shown to the user and logged, and the viewer stays empty.
    ''' </summary>
    Private Sub frmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Lets pending window messages, such as painting the form, run before the long
            ' blocking data work starts on the UI thread.
            Application.DoEvents()
            ' Shows the wait cursor during loading; each loader resets it to the arrow just before
            ' RefreshReport.
            Cursor.Current = Cursors.WaitCursor
            reports.ClearAllReportTables() ' clear the report tables
            reports.LoadAllReportTables() ' load the report tables
            calcs.SW_Construction_Peak_Daily_Correction() ' calculate worker and vendor trips for summer and winter for peak daily only for constr phases
            calcs.SW_Construction_Peak_Daily_Correction_Totals() ' calculate worker and vendor trips for summer and winter for peak daily only for total constr

            'update the stationary results because we added new sources in 2020.2.  Here's handling legacy files
            reports.AddMissingOperationalToGenericEmissions(New List(Of String) From {"Stationary"})

            ' Summary tables are loaded for every report type, after the corrections above.
            reports.LoadAllSummaryReportTables()

            ' gReportType selects the report: "M" builds the mitigation report, "X" the summary
            ' report, and any other value the non-mitigation report. Only the summary path skips
            ' LoadQuarterlyReportTables.
            If gReportType = "M" Then  ' Mitigation Report
                reports.LoadQuarterlyReportTables()
                LoadMitigationReport()
            ElseIf gReportType = "X" Then 'CalEEMod report
                LoadSummaryReport()
            Else
                reports.LoadQuarterlyReportTables()
                LoadNonMitigationReport()
            End If


        Catch ex As Exception
            ' The message box shows only the exception text; the full exception goes to the log.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Logger.Log(LoggerType.Error, "Error in load.", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the summary report from ReportSummary.rdlc. The main, comments, land use,
    ''' construction phase, default-value and generic-emissions tables are bound under
    ''' CalEEModDataSet_ names. Three more tables are bound under DataSet names, and
    ''' SubreportProcessing supplies the generic emissions table to any subreport. Two
    ''' percent-reduction rows, for codes 21 and 22, are appended before binding. A failure anywhere
    ''' in the block is shown and logged, and the viewer is not refreshed.
    ''' </summary>
    Friend Sub LoadSummaryReport()
        Dim strQuery As String
        ' All binding goes through the viewer's LocalReport. The definition must be loaded before
        ' data sources and parameters are set, because SetParameters checks parameter names
        ' against it.
        With rptReport.LocalReport
            ' A one-element array, because VB array bounds are inclusive; it holds only the
            ' version number parameter.
            Dim reportParameters(0) As ReportParameter
            Try
                ' FileMode.Open throws when the definition file is missing, which sends control to
                ' the Catch below. The Using block closes the file once LoadReportDefinition has
                ' read it.
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportSummary.rdlc", System.IO.FileMode.Open)
                    .LoadReportDefinition(strmReportDefinition)
                End Using


                strQuery = "select * from rptReportMain"
                ' Tables.Add creates an empty named table that RunQuery fills. The
                ' ReportDataSource name on the next line must match a dataset name inside the
                ' .rdlc, or rendering reports a missing data source.
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptReportMain"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportMain", dsReportDataSet.Tables("rptReportMain")))
                strQuery = "select * from rptComments"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptComments"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptComments", dsReportDataSet.Tables("rptComments")))
                strQuery = "select * from rptLandUse"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptLandUse"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptLandUse", dsReportDataSet.Tables("rptLandUse")))
                strQuery = "select * from rptConstructionPhase"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptConstructionPhase"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptConstructionPhase", dsReportDataSet.Tables("rptConstructionPhase")))

                ' This table is not queried directly. FillDefaultValuesTable assembles it by
                ' comparing every def* table with its tbl* counterpart.
                FillDefaultValuesTable(dsReportDataSet.Tables.Add("tblDefaultValues"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblDefaultValues", dsReportDataSet.Tables("tblDefaultValues")))

                strQuery = "select * from rptReportGenericEmissions"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptReportGenericEmissions"))
                ' Appends percent-reduction rows to rptReportGenericEmissions, so the table must
                ' be filled first. Codes 21 and 22 match no case in CreatePercentReductionRow, so
                ' these rows get no RowDescription and their FilteringInfo is 21PR and 22PR.
                CreatePercentReductionRow("21")
                CreatePercentReductionRow("22")

                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportGenericEmissions", dsReportDataSet.Tables("rptReportGenericEmissions")))

                ' Rows arrive grouped by GHG_Activity and in ascending Year within each activity.
                strQuery = "select * from rptAnnualGHGSub order by GHG_Activity, Year asc"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptAnnualGHGSub"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSetAnnualGHGSub", dsReportDataSet.Tables("rptAnnualGHGSub")))
                strQuery = "select * from rptPeakDailyConstSub"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptPeakDailyConstSub"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSetPeakDailyConstSub", dsReportDataSet.Tables("rptPeakDailyConstSub")))
                strQuery = "select * from rptPeakDailySub"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptPeakDailySub"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSetPeakDailySub", dsReportDataSet.Tables("rptPeakDailySub")))
                ' Subreports request their data at render time through this event; the handler
                ' gives each one the generic emissions table.
                AddHandler .SubreportProcessing, AddressOf SubreportProcessingEventHandler


                ' GetDisplayedVersion supplies the version text. SetParameters throws if a name
                ' here is not declared in the loaded definition.
                reportParameters(0) = New ReportParameter("pVersionNumber", GetDisplayedVersion())
                .SetParameters(reportParameters)


                ' Restores the arrow before rendering; RefreshReport then processes the report
                ' with the data sources and parameters set above.
                Cursor.Current = Cursors.Arrow
                rptReport.RefreshReport()



            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Logger.Log(LoggerType.Error, "Error in LoadSummaryReport.", ex)
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Builds the standard report from ReportMain.rdlc. Each subreport name used by the main
    ''' definition is given the ReportEmissionsSub.rdlc layout, and then the detail tables are
    ''' bound. Grading acres, parking acreage, coating areas and a demolition flag are read into
    ''' parameters. Percent-reduction rows for codes 21 and 22 are added to the generic emissions
    ''' table before it is bound.
    ''' </summary>
    Friend Sub LoadNonMitigationReport()
        Dim strQuery As String
        With rptReport.LocalReport
            ' Seven parameters, indices 0 to 6, which are set at the end of the block.
            Dim reportParameters(6) As ReportParameter
            Try
                ' *************Main************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportMain.rdlc", System.IO.FileMode.Open)
                    ' Loads the main layout first; the LoadSubreportDefinition calls below attach
                    ' layouts to subreport names that this definition refers to.
                    .LoadReportDefinition(strmReportDefinition)
                End Using
                ' *************subOverallConstruction************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    ' All twelve subreports share the ReportEmissionsSub.rdlc layout. Each call
                    ' opens a fresh stream, because the previous stream is closed when its Using
                    ' block ends.
                    .LoadSubreportDefinition("subOverallConstruction", strmReportDefinition)
                End Using
                ' *************subOverallOperational************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subOverallOperational", strmReportDefinition)
                End Using
                ' *************subOverallVegetation************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subOverallVegetation", strmReportDefinition)
                End Using
                ' *************subConstructionDetail************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subConstructionDetail", strmReportDefinition)
                End Using
                ' *************subMobileDetail************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subMobileDetail", strmReportDefinition)
                End Using
                ' *************subEnergyDetail************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subEnergyDetail", strmReportDefinition)
                End Using
                ' *************subAreaDetail************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subAreaDetail", strmReportDefinition)
                End Using
                ' *************subWaterDetail************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subWaterDetail", strmReportDefinition)
                End Using
                ' *************subWasteDetail************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subWasteDetail", strmReportDefinition)
                End Using

                ' *************subVegetation************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subVegetation", strmReportDefinition)
                End Using
                ' *************subOperationalOffRoad************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subOperationalOffRoad", strmReportDefinition)
                End Using
                ' *************subStationary************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportEmissionsSub.rdlc", System.IO.FileMode.Open)
                    .LoadSubreportDefinition("subStationary", strmReportDefinition)
                End Using

                ' Binds the same main, land-use and comments sources as the summary report, plus
                ' the trip, construction, equipment, fleet and stationary tables.
                strQuery = "select * from rptReportMain"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptReportMain"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportMain", dsReportDataSet.Tables("rptReportMain")))
                strQuery = "select * from rptLandUse"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptLandUse"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptLandUse", dsReportDataSet.Tables("rptLandUse")))
                strQuery = "select * from rptTripType"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripType"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripType", dsReportDataSet.Tables("rptTripType")))
                strQuery = "select * from rptTripSummary"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripSummary"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripSummary", dsReportDataSet.Tables("rptTripSummary")))
                strQuery = "select * from rptComments"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptComments"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptComments", dsReportDataSet.Tables("rptComments")))

                strQuery = "select * from rptConstMaxROGNOX"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptConstMaxROGNOX"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptConstMaxROGNOX", dsReportDataSet.Tables("rptConstMaxROGNOX")))

                strQuery = "select * from rptConstructionPhase"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptConstructionPhase"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptConstructionPhase", dsReportDataSet.Tables("rptConstructionPhase")))
                strQuery = "select * from rptOffRoadEquipment"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptOffRoadEquipment"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptOffRoadEquipment", dsReportDataSet.Tables("rptOffRoadEquipment")))
                strQuery = "select * from rptTripsAndVMT"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripsAndVMT"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripsAndVMT", dsReportDataSet.Tables("rptTripsAndVMT")))
                strQuery = "select * from rptDemolition"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptDemolition"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptDemolition", dsReportDataSet.Tables("rptDemolition")))
                ' Only the FleetMix emission rows of tblVehicleEF are loaded, and this subset is
                ' bound under the tblVehicleEF name.
                strQuery = "select * from tblVehicleEF where EmissionType = 'FleetMix' "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblVehicleEF"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblVehicleEF", dsReportDataSet.Tables("tblVehicleEF")))
                strQuery = "select * from tblFleetMix "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblFleetMix"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblFleetMix", dsReportDataSet.Tables("tblFleetMix")))
                strQuery = "select * from tblOperationalOffRoadEquipment "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblOperationalOffRoadEquipment"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblOperationalOffRoadEquipment", dsReportDataSet.Tables("tblOperationalOffRoadEquipment")))

                strQuery = "select * from tblStationaryBoilersUse"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblStationaryBoilersUse"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblStationaryBoilersUse", dsReportDataSet.Tables("tblStationaryBoilersUse")))

                strQuery = "select * from tblStationaryGeneratorsPumpsUse"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblStationaryGeneratorsPumpsUse"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblStationaryGeneratorsPumpsUse", dsReportDataSet.Tables("tblStationaryGeneratorsPumpsUse")))

                strQuery = "select * from tblStationaryUserDefined"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblStationaryUserDefined"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblStationaryUserDefined", dsReportDataSet.Tables("tblStationaryUserDefined")))

                ' Holds one row for every input whose project value differs from its default;
                ' FillDefaultValuesTable builds it.
                FillDefaultValuesTable(dsReportDataSet.Tables.Add("tblDefaultValues"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblDefaultValues", dsReportDataSet.Tables("tblDefaultValues")))

                ' The lookups stored as tblSitePrepGrading, tblGrading and tblPaving are never
                ' bound as data sources; they only feed parameters.
                strQuery = "select * from tblGrading where PhaseName = 'Site Preparation' "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblSitePrepGrading"))
                Dim dblSitePrepGrading As Double = 0
                ' Only the first matching row is read, and the acres stay 0 when the phase has no
                ' grading row.
                If (dsReportDataSet.Tables("tblSitePrepGrading").Rows.Count > 0) Then dblSitePrepGrading = Convert.ToDouble(dsReportDataSet.Tables("tblSitePrepGrading").Rows(0).Item("AcresOfGrading"))

                strQuery = "select * from tblGrading where PhaseName = 'Grading' "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblGrading"))
                Dim dblGrading As Double = 0
                If (dsReportDataSet.Tables("tblGrading").Rows.Count > 0) Then dblGrading = Convert.ToDouble(dsReportDataSet.Tables("tblGrading").Rows(0).Item("AcresOfGrading"))

                ' SUM over no rows yields NULL in SQL, so coalesce makes the result 0 when the
                ' project has no Parking land uses. An aggregate without GROUP BY always returns
                ' one row.
                strQuery = "SELECT 0 As LineID, coalesce(SUM(tblLandUse.LotAcreage),0) AS ParkingLotAcreage FROM tblLandUse " &
                "WHERE tblLandUse.LandUseType = 'Parking'"

                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblPaving"))
                Dim dblParkingLotAcreage As Double = 0
                If (dsReportDataSet.Tables("tblPaving").Rows.Count > 0) Then dblParkingLotAcreage = Convert.ToDouble(dsReportDataSet.Tables("tblPaving").Rows(0).Item("ParkingLotAcreage"))

                Dim strArchitecturalCoating As String = String.Empty
                strQuery = "select * from tblArchitecturalCoating "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblArchitecturalCoating"))
                Dim dblResIndoor As Double = 0
                Dim dblResOutdoor As Double = 0
                Dim dblNresIndoor As Double = 0
                Dim dblNresOutdoor As Double = 0
                Dim dblParking As Double = 0
                ' Each area is taken from the first coating row. It stays 0 when that row is
                ' missing or the column is NULL, so the parameter text always carries five
                ' numbers.
                If (dsReportDataSet.Tables("tblArchitecturalCoating").Rows.Count > 0) Then
                    If Not IsDBNull(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Residential_Interior")) Then dblResIndoor = Convert.ToDouble(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Residential_Interior"))
                    If Not IsDBNull(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Residential_Exterior")) Then dblResOutdoor = Convert.ToDouble(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Residential_Exterior"))
                    If Not IsDBNull(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Nonresidential_Interior")) Then dblNresIndoor = Convert.ToDouble(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Nonresidential_Interior"))
                    If Not IsDBNull(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Nonresidential_Exterior")) Then dblNresOutdoor = Convert.ToDouble(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Nonresidential_Exterior"))
                    If Not IsDBNull(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Parking")) Then dblParking = Convert.ToDouble(dsReportDataSet.Tables("tblArchitecturalCoating").Rows(0).Item("ConstArea_Parking"))
                End If
                ' The n0 format rounds to whole numbers with culture group separators. For
                ' example, 12345.6 sq ft of residential interior shows as 12,346 under an en-US
                ' culture.
                strArchitecturalCoating = String.Format("Residential Indoor: {0:n0}; Residential Outdoor: {1:n0}; Non-Residential Indoor: {2:n0}; Non-Residential Outdoor: {3:n0}; Striped Parking Area: {4:n0} (Architectural Coating – sqft)", dblResIndoor, dblResOutdoor, dblNresIndoor, dblNresOutdoor, dblParking)

                'Demolition
                strQuery = "select * from rptReportGenericEmissions"
                ' Loaded before the demolition test and before any rows are appended, so
                ' bHasDemolition sees only rows that came from the database.
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptReportGenericEmissions"))
                Dim bHasDemolition As Boolean = False
                If dsReportDataSet.Tables("rptReportGenericEmissions").Rows.Count > 0 Then
                    ' Any row whose SectionHeader contains Demolition turns the flag on; the
                    ' report receives it as the text True or False.
                    bHasDemolition = dsReportDataSet.Tables("rptReportGenericEmissions").Select("SectionHeader like '%Demolition%'").Count > 0
                End If

                CreatePercentReductionRow("21")
                CreatePercentReductionRow("22")

                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportGenericEmissions", dsReportDataSet.Tables("rptReportGenericEmissions")))

                ' Each of the twelve subreports raises this event when it renders and receives the
                ' generic emissions table.
                AddHandler .SubreportProcessing, AddressOf SubreportProcessingEventHandler

                ' gSeason is passed unchanged. It is the same value that CalculatePercentReduction
                ' appends to report codes when it matches FilteringInfo.
                reportParameters(0) = New ReportParameter("pSeason", gSeason)
                ' Numbers are sent as Double.ToString text, which uses the current culture's
                ' decimal separator.
                reportParameters(1) = New ReportParameter("pSitePrepAcres", dblSitePrepGrading.ToString)
                reportParameters(2) = New ReportParameter("pGradingAcres", dblGrading.ToString)
                reportParameters(3) = New ReportParameter("pParkingLotAcres", dblParkingLotAcreage.ToString)
                reportParameters(4) = New ReportParameter("pArchitecturalCoating", strArchitecturalCoating)
                reportParameters(5) = New ReportParameter("pHasDemolition", bHasDemolition.ToString)
                reportParameters(6) = New ReportParameter("pVersionNumber", GetDisplayedVersion())

                ' Throws if any of the seven names is not declared in ReportMain.rdlc, which sends
                ' control to the Catch.
                .SetParameters(reportParameters)


                Cursor.Current = Cursors.Arrow
                rptReport.RefreshReport()



            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Logger.Log(LoggerType.Error, "Error in LoadNonMitigationReport.", ex)
            End Try
        End With
    End Sub


    ''' <summary>
    ''' Fills the caller's new, column-less table with TableName, ColumnName, DefaultValue and Value
    ''' rows for inputs that differ from their defaults. It reads the database schema for tables
    ''' named def* and pairs each column DefaultX of defY with column X of tblY. Tables that have a
    ''' LineID column are compared row by row on LineID, and the rest are compared column by column
    ''' in a second pass. tblTempDefaultValues and tblDefaultTables must not already exist in
    ''' dsReportDataSet.
    ''' </summary>
    Friend Sub FillDefaultValuesTable(table As DataTable)
        Dim strQuery As String
        Dim strTable As String
        Dim strTableName As String
        Dim strColumnName As String

        ' All four columns are strings so that values of many types from many tables can share
        ' them. The first pass formats numbers and dates before storing them.
        table.Columns.Add("TableName", GetType(System.String))
        table.Columns.Add("ColumnName", GetType(System.String))
        table.Columns.Add("DefaultValue", GetType(System.String))
        table.Columns.Add("Value", GetType(System.String))

        Dim newtable As DataTable

        ' Scratch table that every comparison query below runs into.
        newtable = dsReportDataSet.Tables.Add("tblTempDefaultValues")

        Dim arrDefaultTableNames As New List(Of String)
        ' Returns one row per column of every table whose name starts with def, ordered by table.
        ' Later passes filter this list in memory instead of querying the schema again.
        strQuery = "SELECT table_name, column_name " &
        "FROM information_schema.COLUMNS " &
        "WHERE TABLE_NAME LIKE 'def%' " &
        "ORDER BY table_name "

        queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblDefaultTables"))

        Dim rowsDefaultTables() As DataRow
        ' Get distinct tables with a LineID field
        rowsDefaultTables = dsReportDataSet.Tables("tblDefaultTables").Select("column_name = 'LineID'")

        ' One pass per def* table that has a LineID column. These tables are remembered in
        ' arrDefaultTableNames so that the second pass skips them.
        For i As Integer = 0 To rowsDefaultTables.Length - 1
            strTableName = rowsDefaultTables(i)("table_name").ToString
            arrDefaultTableNames.Add(strTableName)
            Dim rowsDefaultColumns() As DataRow
            ' All columns of the current def table except LineID.
            rowsDefaultColumns = dsReportDataSet.Tables("tblDefaultTables").Select("table_name = '" & strTableName & "' AND column_name <> 'LineID'")
            For j As Integer = 0 To rowsDefaultColumns.Length - 1
                ' Name mapping example: table defLandUse with column DefaultLotAcreage becomes
                ' tblLandUse and LotAcreage. Replace is case-sensitive and changes every
                ' occurrence of the text, not only the prefix.
                strTable = rowsDefaultColumns(j)("table_name").ToString.Replace("def", "tbl")
                strColumnName = rowsDefaultColumns(j)("column_name").ToString.Replace("Default", "")
                ' LineID itself was excluded by the Select filter; this check also skips a column
                ' that becomes LineID once Default is removed, such as DefaultLineID.
                If strColumnName <> "LineID" Then
                    ' Selects the rows whose default and current values differ, matched on lineID.
                    ' A row where either side is NULL is dropped, because a != comparison with
                    ' NULL is not true in SQL.
                    strQuery = "SELECT '" & strTable & "' AS TableName, '" & strColumnName & "' AS ColumnName, Default" & strColumnName & " AS DefaultValue, " &
                    strColumnName & " AS Value " &
                    "FROM " & strTableName & " AS def " &
                    "INNER JOIN " & strTable & " AS tbl ON def.lineID = tbl.lineID " &
                    "WHERE default" & strColumnName & " != " & strColumnName
                    queries.RunQuery(strQuery, dsReportDataSet.Tables("tblTempDefaultValues"))

                    ' Select() with no filter returns every row currently held in the scratch
                    ' table, and each row becomes one output row.
                    Dim rowDefaultValues() As DataRow = dsReportDataSet.Tables("tblTempDefaultValues").Select()
                    For k As Integer = 0 To rowDefaultValues.Length - 1

                        ' Three square-feet columns are never listed, even when they differ from
                        ' their defaults.
                        If strColumnName <> "GreenSpaceSquareFeet" And strColumnName <> "BuildingSpaceSquareFeet" And strColumnName <> "RecSwimmingAreaSquareFeet" Then
                            Dim rowDefaultValue As DataRow = table.NewRow
                            rowDefaultValue.Item("TableName") = strTable
                            rowDefaultValue.Item("ColumnName") = strColumnName
                            ' Values are turned into text: NULL becomes an empty string, dates use
                            ' the general date format, strings pass through unchanged, and numbers
                            ' follow the rule below.
                            If rowDefaultValues(k).Item("DefaultValue") Is DBNull.Value Then
                                rowDefaultValue.Item("DefaultValue") = String.Empty
                            ElseIf TypeOf rowDefaultValues(k).Item("DefaultValue") Is Date Then
                                rowDefaultValue.Item("DefaultValue") = FormatDateTime(rowDefaultValues(k).Item("DefaultValue"), DateFormat.GeneralDate)
                            ElseIf TypeOf rowDefaultValues(k).Item("DefaultValue") Is String Then
                                rowDefaultValue.Item("DefaultValue") = rowDefaultValues(k).Item("DefaultValue")
                            Else
                                ' Numbers strictly between 0 and 0.01 use scientific notation with
                                ' four decimals, so 0.0045 becomes 4.5000e-003. All other numbers,
                                ' including 0 and negatives, get two decimals, so 1234.567 becomes
                                ' 1,234.57 under en-US. IIf evaluates both format calls before it
                                ' chooses.
                                rowDefaultValue.Item("DefaultValue") = IIf(rowDefaultValues(k).Item("DefaultValue") > 0 And rowDefaultValues(k).Item("DefaultValue") < 0.01, Format(rowDefaultValues(k).Item("DefaultValue"), "e4"), FormatNumber(rowDefaultValues(k).Item("DefaultValue"), 2))
                            End If
                            If rowDefaultValues(k).Item("Value") Is DBNull.Value Then
                                rowDefaultValue.Item("Value") = String.Empty
                            ElseIf TypeOf rowDefaultValues(k).Item("Value") Is Date Then
                                rowDefaultValue.Item("Value") = FormatDateTime(rowDefaultValues(k).Item("Value"), DateFormat.GeneralDate)
                            ElseIf TypeOf rowDefaultValues(k).Item("Value") Is String Then
                                rowDefaultValue.Item("Value") = rowDefaultValues(k).Item("Value")
                            Else
                                ' Applies the same formatting rule to the project value.
                                rowDefaultValue.Item("Value") = IIf(rowDefaultValues(k).Item("Value") > 0 And rowDefaultValues(k).Item("Value") < 0.01, Format(rowDefaultValues(k).Item("Value"), "e4"), FormatNumber(rowDefaultValues(k).Item("Value"), 2))
                            End If

                            table.Rows.Add(rowDefaultValue)
                        End If

                    Next
                End If

            Next
        Next

        ' Second pass over every schema row, each of which is one column of a def* table.
        rowsDefaultTables = dsReportDataSet.Tables("tblDefaultTables").Select()
        For i As Integer = 0 To rowsDefaultTables.Length - 1
            ' Rows of tables handled in the first pass are skipped, and the remaining tables are
            ' compared one column at a time.
            If Not arrDefaultTableNames.Contains(rowsDefaultTables(i).Item("table_name")) Then
                strTableName = rowsDefaultTables(i)("table_name").ToString
                strTable = rowsDefaultTables(i)("table_name").ToString.Replace("def", "tbl")
                ' Uses the same def-to-tbl and Default-prefix mapping as the first pass.
                strColumnName = rowsDefaultTables(i)("column_name").ToString.Replace("Default", "")
                If strColumnName <> "LineID" Then
                    ' Tables without LineID have no key to join on, so the default column is
                    ' joined to the tbl* column wherever the two values differ. Values here are
                    ' stored without the date and number formatting of the first pass.
                    strQuery = "SELECT '" & strTable & "' AS TableName, '" & strColumnName & "' AS ColumnName, Default" & strColumnName & " AS DefaultValue, " &
                    strColumnName & " AS Value " &
                    "FROM " & strTableName & " AS def " &
                    "LEFT JOIN " & strTable & " AS tbl ON def.Default" & strColumnName & " != tbl." & strColumnName &
                    " WHERE default" & strColumnName & " != " & strColumnName
                    queries.RunQuery(strQuery, dsReportDataSet.Tables("tblTempDefaultValues"))
                    Dim rowDefaultValues() As DataRow = dsReportDataSet.Tables("tblTempDefaultValues").Select()
                    For j As Integer = 0 To rowDefaultValues.Length - 1

                        If strColumnName <> "GreenSpaceSquareFeet" And strColumnName <> "BuildingSpaceSquareFeet" And strColumnName <> "RecSwimmingAreaSquareFeet" Then
                            Dim rowDefaultValue As DataRow = table.NewRow
                            rowDefaultValue.Item("TableName") = strTable
                            rowDefaultValue.Item("ColumnName") = strColumnName

                            ' Only NULL is converted explicitly; any other value is stored through
                            ' the string column's own conversion.
                            rowDefaultValue.Item("DefaultValue") = If(rowDefaultValues(j).Item("DefaultValue") Is DBNull.Value, String.Empty, rowDefaultValues(j).Item("DefaultValue"))

                            rowDefaultValue.Item("Value") = If(rowDefaultValues(j).Item("Value") Is DBNull.Value, String.Empty, rowDefaultValues(j).Item("Value"))

                            table.Rows.Add(rowDefaultValue)
                        End If
                    Next
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Builds the mitigation report from ReportMitigationMain.rdlc. Besides the shared project
    ''' tables, it binds each mitigation input table and derives the fugitive dust table and the
    ''' construction percent-reduction rows from rptReportGenericEmissions. It then appends
    ''' operational percent-reduction rows for ten source codes and per-row reductions for code 133,
    ''' and passes twenty-seven trip-reduction and version parameters. No subreport definitions are
    ''' loaded and no SubreportProcessing handler is attached here.
    ''' </summary>
    Friend Sub LoadMitigationReport()
        Dim strQuery As String
        With rptReport.LocalReport
            ' Twenty-seven parameters, indices 0 to 26.
            Dim reportParameters(26) As ReportParameter
            Try
                ' *************Main************
                Using strmReportDefinition As New FileStream(UserFileDirectory & "\ReportMitigationMain.rdlc", System.IO.FileMode.Open)
                    .LoadReportDefinition(strmReportDefinition)
                End Using


                strQuery = "select * from rptReportMain"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptReportMain"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportMain", dsReportDataSet.Tables("rptReportMain")))
                strQuery = "select * from rptLandUse"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptLandUse"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptLandUse", dsReportDataSet.Tables("rptLandUse")))
                strQuery = "select * from rptTripType"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripType"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripType", dsReportDataSet.Tables("rptTripType")))
                strQuery = "select * from rptTripSummary"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripSummary"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripSummary", dsReportDataSet.Tables("rptTripSummary")))
                strQuery = "select * from rptComments"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptComments"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptComments", dsReportDataSet.Tables("rptComments")))

                strQuery = "select * from rptConstMaxROGNOX"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptConstMaxROGNOX"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptConstMaxROGNOX", dsReportDataSet.Tables("rptConstMaxROGNOX")))

                strQuery = "select * from rptConstructionPhase"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptConstructionPhase"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptConstructionPhase", dsReportDataSet.Tables("rptConstructionPhase")))
                strQuery = "select * from rptOffRoadEquipment"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptOffRoadEquipment"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptOffRoadEquipment", dsReportDataSet.Tables("rptOffRoadEquipment")))
                strQuery = "select * from rptTripsAndVMT"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptTripsAndVMT"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptTripsAndVMT", dsReportDataSet.Tables("rptTripsAndVMT")))
                strQuery = "select * from rptDemolition"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptDemolition"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptDemolition", dsReportDataSet.Tables("rptDemolition")))
                strQuery = "select * from tblVehicleEF where EmissionType = 'FleetMix' "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblVehicleEF"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblVehicleEF", dsReportDataSet.Tables("tblVehicleEF")))
                strQuery = "select * from tblFleetMix "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblFleetMix"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblFleetMix", dsReportDataSet.Tables("tblFleetMix")))
                strQuery = "select * from tblOperationalOffRoadEquipment "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblOperationalOffRoadEquipment"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblOperationalOffRoadEquipment", dsReportDataSet.Tables("tblOperationalOffRoadEquipment")))


                ' Mitigation input tables, each bound under its own name with the CalEEModDataSet_
                ' prefix.
                strQuery = "select * from tblConstEquipMitigation "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblConstEquipMitigation"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblConstEquipMitigation", dsReportDataSet.Tables("tblConstEquipMitigation")))

                strQuery = "select * from tblConstDustMitigation "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblConstDustMitigation"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblConstDustMitigation", dsReportDataSet.Tables("tblConstDustMitigation")))

                strQuery = "select * from tblAreaMitigation "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblAreaMitigation"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblAreaMitigation", dsReportDataSet.Tables("tblAreaMitigation")))

                strQuery = "select * from tblEnergyMitigation "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblEnergyMitigation"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblEnergyMitigation", dsReportDataSet.Tables("tblEnergyMitigation")))

                strQuery = "select * from tblApplianceMitigation "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblApplianceMitigation"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblApplianceMitigation", dsReportDataSet.Tables("tblApplianceMitigation")))

                strQuery = "select * from tblWaterMitigation "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblWaterMitigation"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblWaterMitigation", dsReportDataSet.Tables("tblWaterMitigation")))

                strQuery = "select * from tblWasteMitigation "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblWasteMitigation"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblWasteMitigation", dsReportDataSet.Tables("tblWasteMitigation")))
                strQuery = "select * from tblLandUseMitigation "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblLandUseMitigation"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblLandUseMitigation", dsReportDataSet.Tables("tblLandUseMitigation")))

                strQuery = "select * from tblCommuteMitigation "
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("tblCommuteMitigation"))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_tblCommuteMitigation", dsReportDataSet.Tables("tblCommuteMitigation")))

                ' Loaded before any derived rows are built, and bound only after all of them have
                ' been appended.
                strQuery = "select * from rptReportGenericEmissions"
                queries.RunQuery(strQuery, dsReportDataSet.Tables.Add("rptReportGenericEmissions"))

                'rptFugitiveDustMitigation
                FillFugitiveDustMitigationTable(dsReportDataSet.Tables.Add("rptFugitiveDustMitigation"))

                ' The fugitive dust table was built from the generic emissions rows before any
                ' percent-reduction rows existed.
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptFugitiveDustMitigation", dsReportDataSet.Tables("rptFugitiveDustMitigation")))

                ' Adds one 144PR row per construction phase to the generic emissions table.
                FillConstructionMitigationPercentReduction()

                ' Codes 155 to 159 and 190 to 193 get FilteringInfo OperationReductionSummary,
                ' while 194 keeps 194PR. The order of these calls sets the order in which the rows
                ' are appended.
                CreatePercentReductionRow("155")
                CreatePercentReductionRow("158")
                CreatePercentReductionRow("159")
                CreatePercentReductionRow("190")
                CreatePercentReductionRow("191")
                CreatePercentReductionRow("156")
                CreatePercentReductionRow("157")
                CreatePercentReductionRow("192")
                CreatePercentReductionRow("193")
                CreatePercentReductionRow("194")

                ' Builds one row for each code-133 mitigated row (FilteringInfo 133AM) and
                ' compares it with the unmitigated rows that share its RowDescription. The filter
                ' string argument is not read by that method.
                CreatePercentReductionRowByRowDescription("133", "")


                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportGenericEmissions", dsReportDataSet.Tables("rptReportGenericEmissions")))

                ' Parameter values come from globals set elsewhere, and each ReportParameter holds
                ' its value as text.
                reportParameters(0) = New ReportParameter("pSeason", gSeason)
                reportParameters(1) = New ReportParameter("pIncreaseDensityFractionReduction", gIncreaseDensityFractionReduction)
                reportParameters(2) = New ReportParameter("pIncreaseDiversityFractionReduction", gIncreaseDiversityFractionReduction)
                reportParameters(3) = New ReportParameter("pImproveWalkabilityDesignFractionReduction", gImproveWalkabilityDesignFractionReduction)
                reportParameters(4) = New ReportParameter("pImproveDestinationAccessibilityFractionReduction", gImproveDestinationAccessibilityFractionReduction)
                reportParameters(5) = New ReportParameter("pIncreaseTransitAccessibilityFractionReduction", gIncreaseTransitAccessibilityFractionReduction)
                reportParameters(6) = New ReportParameter("pIntegrateBelowMarketRateHousingFractionReduction", gIntegrateBelowMarketRateHousingFractionReduction)
                reportParameters(7) = New ReportParameter("pLandUseTotalFractionReduction", gLandUseTotalFractionReduction)
                reportParameters(8) = New ReportParameter("pImplementNEVNetworkFractionReduction", gImplementNEVNetworkFractionReduction)
                reportParameters(9) = New ReportParameter("pImprovePedestrianNetworkTotalFractionReduction", gImprovePedestrianNetworkTotalFractionReduction)
                reportParameters(10) = New ReportParameter("pLimitParkingSupplySpaceFractionReduction", gLimitParkingSupplySpaceFractionReduction)
                reportParameters(11) = New ReportParameter("pUnbundleParkingCostFractionReduction", gUnbundleParkingCostFractionReduction)
                reportParameters(12) = New ReportParameter("pOnStreetMarketPricingPriceFractionReduction", gOnStreetMarketPricingPriceFractionReduction)
                reportParameters(13) = New ReportParameter("pLimitParkingSupplyTotalFractionReduction", gLimitParkingSupplyTotalFractionReduction)
                reportParameters(14) = New ReportParameter("pProvideBRTSystemFractionReduction", gProvideBRTSystemFractionReduction)
                reportParameters(15) = New ReportParameter("pExpandTransitNetworkFractionReduction", gExpandTransitNetworkFractionReduction)
                reportParameters(16) = New ReportParameter("pIncreaseTransitFrequencyFractionReduction", gIncreaseTransitFrequencyFractionReduction)
                reportParameters(17) = New ReportParameter("pTransitImprovementTotalFractionReduction", gTransitImprovementTotalFractionReduction)
                reportParameters(18) = New ReportParameter("pLandUseNSiteEnhancementTotalFractionReduction", gLandUseNSiteEnhancementTotalFractionReduction)
                reportParameters(19) = New ReportParameter("pEncourageTelecommutingPercentReduction", gEncourageTelecommutingPercentReduction)
                reportParameters(20) = New ReportParameter("pMarketCommuteTripReductionOptionFractionReduction", gMarketCommuteTripReductionOptionFractionReduction)
                reportParameters(21) = New ReportParameter("pEmployeeVanpoolFractionReduction", gEmployeeVanpoolFractionReduction)
                reportParameters(22) = New ReportParameter("pCommuteVMTReduction", gCommuteVMTReduction)
                reportParameters(23) = New ReportParameter("pImplementSchoolBusProgramFractionReduction", gImplementSchoolBusProgramFractionReduction)
                reportParameters(24) = New ReportParameter("pTotalVMTReduction", gTotalVMTReduction)
                reportParameters(25) = New ReportParameter("pLandUseIndex", gLandUseIndex)
                reportParameters(26) = New ReportParameter("pVersionNumber", GetDisplayedVersion())

                ' Sets all twenty-seven parameters at once, after every data source is bound.
                .SetParameters(reportParameters)


                Cursor.Current = Cursors.Arrow
                rptReport.RefreshReport()

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Logger.Log(LoggerType.Error, "error in LoadMitigationReport.", ex)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Gives every subreport the whole generic emissions table. It does not look at which subreport
    ''' is asking, so all of them receive the same source. The name must match the dataset name
    ''' declared in the subreport layout.
    ''' </summary>
    Public Sub SubreportProcessingEventHandler(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)
        e.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CalEEModDataSet_rptReportGenericEmissions", dsReportDataSet.Tables("rptReportGenericEmissions")))
    End Sub

    ''' <summary>
    ''' Appends one row to rptReportGenericEmissions. For every pollutant column, the row holds the
    ''' percent reduction between the mitigated and unmitigated totals of one report code for the
    ''' current season. A code with no case leaves RowDescription unset.
    ''' </summary>
    Friend Sub CreatePercentReductionRow(reportNumber As String)
        Dim newRow As DataRow
        Dim table As DataTable = dsReportDataSet.Tables("rptReportGenericEmissions")
        newRow = table.NewRow
        Select Case reportNumber
            Case RptNo.Mobile_155
                newRow("RowDescription") = "Mobile"
            Case "156"
                newRow("RowDescription") = "Natural Gas"
            Case "157"
                newRow("RowDescription") = "Electricity"
            Case "158"
                newRow("RowDescription") = "Hearth"
            Case "159"
                newRow("RowDescription") = "Consumer Products"
            Case "190"
                newRow("RowDescription") = "Architectural Coating"
            Case "191"
                newRow("RowDescription") = "Landscaping"
            Case "192"
                newRow("RowDescription") = "Water Indoor"
            Case "193"
                newRow("RowDescription") = "Water Outdoor"
            Case "194"
                newRow("RowDescription") = "Solid Waste"

        End Select
        ' Each value is a percentage from the two-argument overload, between 0 and 100 when
        ' mitigation lowers emissions.
        newRow("PM10_FUG") = CalculatePercentReduction("PM10_FUG", reportNumber)
        newRow("PM10_EX") = CalculatePercentReduction("PM10_EX", reportNumber)
        newRow("PM10") = CalculatePercentReduction("PM10", reportNumber)
        newRow("PM25_FUG") = CalculatePercentReduction("PM25_FUG", reportNumber)
        newRow("PM25_EX") = CalculatePercentReduction("PM25_EX", reportNumber)
        newRow("PM2_5") = CalculatePercentReduction("PM2_5", reportNumber)
        newRow("SO2") = CalculatePercentReduction("SO2", reportNumber)
        newRow("NOX") = CalculatePercentReduction("NOX", reportNumber)
        newRow("ROG") = CalculatePercentReduction("ROG", reportNumber)
        newRow("CO2_BIO") = CalculatePercentReduction("CO2_BIO", reportNumber)
        newRow("CO2_NBIO") = CalculatePercentReduction("CO2_NBIO", reportNumber)
        newRow("CO") = CalculatePercentReduction("CO", reportNumber)
        newRow("CO2") = CalculatePercentReduction("CO2", reportNumber)
        newRow("CH4") = CalculatePercentReduction("CH4", reportNumber)
        newRow("N2O") = CalculatePercentReduction("N2O", reportNumber)
        newRow("CO2E") = CalculatePercentReduction("CO2E", reportNumber)

        ' FilteringInfo ends in PR, so these rows never match the code-plus-season filters that
        ' were used to compute them.
        newRow("DescriptionColumnSubHeader") = "percent reduction"
        newRow("FilteringInfo") = reportNumber & "PR"
        ' Codes 155 to 159 and 190 to 193 are regrouped under one FilteringInfo value; 194 and any
        ' other code keep the code followed by PR.
        If reportNumber = "155" Or reportNumber = "156" Or reportNumber = "157" Or reportNumber = "158" Or reportNumber = "159" Or reportNumber = "190" Or reportNumber = "191" Or reportNumber = "192" Or reportNumber = "193" Then
            newRow("FilteringInfo") = "OperationReductionSummary"
        End If

        table.Rows.Add(newRow)
    End Sub
    ''' <summary>
    ''' For each row whose FilteringInfo is reportNumber followed by AM, appends a copy of its
    ''' labels in which every pollutant value is replaced by the fraction reduced against the
    ''' unmitigated total for the same RowDescription. A NULL pollutant counts as 0 mitigated, which
    ''' gives 1 wherever the unmitigated total is non-zero. The rows array is taken before any
    ''' appends, so new rows are not visited.
    ''' </summary>
    Friend Sub CreatePercentReductionRowByRowDescription(reportNumber As String, filterString As String)
        Dim newRow As DataRow
        Dim rows() As DataRow
        Dim table As DataTable = dsReportDataSet.Tables("rptReportGenericEmissions")
        ' The AM suffix is fixed here, while the unmitigated lookup inside
        ' CalculatePercentReduction appends gSeason to the code.
        rows = dsReportDataSet.Tables("rptReportGenericEmissions").Select("FilteringInfo = '" & reportNumber & "AM'")
        For i As Integer = 0 To rows.Length - 1
            newRow = table.NewRow

            newRow("SectionHeader") = rows(i)("SectionHeader")
            newRow("RowDescription") = rows(i)("RowDescription")
            newRow("DescriptionColumnHeader") = rows(i)("DescriptionColumnHeader")
            newRow("DescriptionColumnSubHeader") = rows(i)("DescriptionColumnSubHeader")
            newRow("ColumnVisibility") = rows(i)("ColumnVisibility")

            newRow("FilteringInfo") = reportNumber & "PR"
            ' Example: a mitigated PM10_FUG of 3 against an unmitigated total of 4 for the same
            ' description gives 1 - 3/4 = 0.25. This is a fraction, not the percentage that
            ' CreatePercentReductionRow produces.
            newRow("PM10_FUG") = CalculatePercentReduction("PM10_FUG", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("PM10_FUG") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("PM10_FUG"))))
            newRow("PM10_EX") = CalculatePercentReduction("PM10_EX", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("PM10_EX") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("PM10_EX"))))
            newRow("PM10") = CalculatePercentReduction("PM10", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("PM10") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("PM10"))))
            newRow("PM25_FUG") = CalculatePercentReduction("PM25_FUG", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("PM25_FUG") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("PM25_FUG"))))
            newRow("PM25_EX") = CalculatePercentReduction("PM25_EX", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("PM25_EX") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("PM25_EX"))))
            newRow("PM2_5") = CalculatePercentReduction("PM2_5", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("PM2_5") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("PM2_5"))))
            newRow("SO2") = CalculatePercentReduction("SO2", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("SO2") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("SO2"))))
            newRow("NOX") = CalculatePercentReduction("NOX", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("NOX") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("NOX"))))
            newRow("ROG") = CalculatePercentReduction("ROG", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("ROG") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("ROG"))))
            newRow("CO2_BIO") = CalculatePercentReduction("CO2_BIO", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("CO2_BIO") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("CO2_BIO"))))
            newRow("CO2_NBIO") = CalculatePercentReduction("CO2_NBIO", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("CO2_NBIO") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("CO2_NBIO"))))
            newRow("CO") = CalculatePercentReduction("CO", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("CO") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("CO"))))
            newRow("CO2") = CalculatePercentReduction("CO2", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("CO2") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("CO2"))))
            newRow("CH4") = CalculatePercentReduction("CH4", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("CH4") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("CH4"))))
            newRow("N2O") = CalculatePercentReduction("N2O", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("N2O") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("N2O"))))
            newRow("CO2E") = CalculatePercentReduction("CO2E", reportNumber, If(rows(i)("RowDescription") Is DBNull.Value, String.Empty, rows(i)("RowDescription").ToString), If(rows(i)("CO2E") Is DBNull.Value, 0, Convert.ToDouble(rows(i)("CO2E"))))


            table.Rows.Add(newRow)

        Next
    End Sub
    ''' <summary>
    ''' Fills the caller's new, column-less table with two rows per construction phase: one for
    ''' fugitive dust, and one for road dust from worker, vendor and hauling trips. Each row holds
    ''' unmitigated and mitigated PM10 and PM2.5 fugitive totals and their reductions. Phases are
    ''' the distinct RowDescription values among generic emission rows whose FilteringInfo starts
    ''' with 14.
    ''' </summary>
    Friend Sub FillFugitiveDustMitigationTable(table As DataTable)
        Dim newrow As DataRow
        Dim lstDescriptions As New List(Of String)
        table.Columns.Add("PhaseName", GetType(System.String))
        table.Columns.Add("Source", GetType(System.String))
        table.Columns.Add("PM10FUGUnmitigated", GetType(System.Double))
        table.Columns.Add("PM25FUGUnmitigated", GetType(System.Double))
        table.Columns.Add("PM10FUGMitigated", GetType(System.Double))
        table.Columns.Add("PM25FUGMitigated", GetType(System.Double))
        table.Columns.Add("PM10Reduction", GetType(System.Double))
        table.Columns.Add("PM25Reduction", GetType(System.Double))
        Dim rows() As DataRow
        ' LIKE '14%' matches every code that begins with 14, including 144A and 144AM.
        rows = dsReportDataSet.Tables("rptReportGenericEmissions").Select("FilteringInfo LIKE '14%'")
        For i As Integer = 0 To rows.Length - 1
            ' Only the first row for each phase creates output; later rows with the same
            ' description are skipped.
            If Not lstDescriptions.Contains(rows(i)("RowDescription")) Then
                Dim dblPM10FUGUnMitigated As Double = 0
                Dim dblPM25FUGUnMitigated As Double = 0
                Dim dblPM10FUGMitigated As Double = 0
                Dim dblPM25FUGMitigated As Double = 0
                Dim dblPM10Reduction As Double = 0
                Dim dblPM25Reduction As Double = 0
                lstDescriptions.Add(rows(i)("RowDescription"))
                newrow = table.NewRow
                newrow("PhaseName") = rows(i)("RowDescription")
                newrow("Source") = "Fugitive Dust"
                ' Compute returns DBNull when no rows match, and its text is empty, so TryParse
                ' fails and leaves the total at 0. Single quotes in the description are doubled to
                ' keep the filter expression valid. Unmitigated rows have a
                ' DescriptionColumnHeader starting with Un, and mitigated ones start with Mit.
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Un%' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader = 'Fugitive Dust'").ToString, dblPM10FUGUnMitigated)
                newrow("PM10FUGUnmitigated") = dblPM10FUGUnMitigated
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Un%' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader = 'Fugitive Dust'").ToString, dblPM25FUGUnMitigated)
                newrow("PM25FUGUnmitigated") = dblPM25FUGUnMitigated
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Mit%' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader = 'Fugitive Dust'").ToString, dblPM10FUGMitigated)
                newrow("PM10FUGMitigated") = dblPM10FUGMitigated
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Mit%' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader = 'Fugitive Dust'").ToString, dblPM25FUGMitigated)
                newrow("PM25FUGMitigated") = dblPM25FUGMitigated
                ' Fraction reduced: mitigated 2 against unmitigated 8 gives 0.75, and the result
                ' is 0 when the unmitigated total is 0.
                newrow("PM10Reduction") = CalculatePercentReduction(dblPM10FUGMitigated, dblPM10FUGUnMitigated)
                newrow("PM25Reduction") = CalculatePercentReduction(dblPM25FUGMitigated, dblPM25FUGUnMitigated)
                table.Rows.Add(newrow)

                dblPM10FUGUnMitigated = 0
                dblPM25FUGUnMitigated = 0
                dblPM10FUGMitigated = 0
                dblPM25FUGMitigated = 0
                dblPM10Reduction = 0
                dblPM25Reduction = 0
                newrow = table.NewRow
                newrow("PhaseName") = rows(i)("RowDescription")
                newrow("Source") = "Roads"
                ' Road rows sum the Worker, Vendor and Hauling sub-headers instead of Fugitive
                ' Dust.
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Un%' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader IN ('Worker', 'Vendor', 'Hauling')").ToString, dblPM10FUGUnMitigated)
                newrow("PM10FUGUnmitigated") = dblPM10FUGUnMitigated
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Un%' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader IN ('Worker', 'Vendor', 'Hauling')").ToString, dblPM25FUGUnMitigated)
                newrow("PM25FUGUnmitigated") = dblPM25FUGUnMitigated
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Mit%' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader IN ('Worker', 'Vendor', 'Hauling')").ToString, dblPM10FUGMitigated)
                newrow("PM10FUGMitigated") = dblPM10FUGMitigated
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_FUG)", "FilteringInfo like '14%' AND DescriptionColumnHeader LIKE 'Mit%' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "' AND DescriptionColumnSubHeader IN ('Worker', 'Vendor', 'Hauling')").ToString, dblPM25FUGMitigated)
                newrow("PM25FUGMitigated") = dblPM25FUGMitigated
                newrow("PM10Reduction") = CalculatePercentReduction(dblPM10FUGMitigated, dblPM10FUGUnMitigated)
                newrow("PM25Reduction") = CalculatePercentReduction(dblPM25FUGMitigated, dblPM25FUGUnMitigated)
                table.Rows.Add(newrow)


            End If
        Next
    End Sub
    ''' <summary>
    ''' Appends one 144PR row per construction phase found among rows whose FilteringInfo starts
    ''' with 144. Each pollutant holds the fraction reduced between that phase's 144AM (mitigated)
    ''' and 144A (unmitigated) totals.
    ''' </summary>
    Friend Sub FillConstructionMitigationPercentReduction()


        Dim lstDescriptions As New List(Of String)
        Dim newRow As DataRow
        Dim rows() As DataRow
        Dim table As DataTable = dsReportDataSet.Tables("rptReportGenericEmissions")
        ' The array is taken before appending, so the 144PR rows added below are not visited in
        ' this loop.
        rows = dsReportDataSet.Tables("rptReportGenericEmissions").Select("FilteringInfo LIKE '144%'")
        For i As Integer = 0 To rows.Length - 1
            ' Only the first row of each phase creates output.
            If Not lstDescriptions.Contains(rows(i)("RowDescription")) Then
                lstDescriptions.Add(rows(i)("RowDescription"))
                Dim dblUnMitigatedROG As Double = 0.0
                Dim dblUnMitigatedNOX As Double = 0.0
                Dim dblUnMitigatedCO As Double = 0.0
                Dim dblUnMitigatedSO2 As Double = 0.0
                Dim dblUnMitigatedPM10 As Double = 0.0
                Dim dblUnMitigatedPM25 As Double = 0.0
                Dim dblUnMitigatedCO2_BIO As Double = 0.0
                Dim dblUnMitigatedCO2_NBIO As Double = 0.0
                Dim dblUnMitigatedCO2 As Double = 0.0
                Dim dblUnMitigatedCH4 As Double = 0.0
                Dim dblUnMitigatedN2O As Double = 0.0
                Dim dblUnMitigatedCO2E As Double = 0.0
                Dim dblMitigatedROG As Double = 0.0
                Dim dblMitigatedNOX As Double = 0.0
                Dim dblMitigatedCO As Double = 0.0
                Dim dblMitigatedSO2 As Double = 0.0
                Dim dblMitigatedPM10 As Double = 0.0
                Dim dblMitigatedPM25 As Double = 0.0
                Dim dblMitigatedCO2_BIO As Double = 0.0
                Dim dblMitigatedCO2_NBIO As Double = 0.0
                Dim dblMitigatedCO2 As Double = 0.0
                Dim dblMitigatedCH4 As Double = 0.0
                Dim dblMitigatedN2O As Double = 0.0
                Dim dblMitigatedCO2E As Double = 0.0
                newRow = table.NewRow

                ' Labels come from whichever 144 row was met first for this phase, mitigated or
                ' unmitigated.
                newRow("SectionHeader") = rows(i)("SectionHeader")
                newRow("RowDescription") = rows(i)("RowDescription")
                newRow("DescriptionColumnHeader") = rows(i)("DescriptionColumnHeader")
                newRow("DescriptionColumnSubHeader") = rows(i)("DescriptionColumnSubHeader")
                newRow("ColumnVisibility") = rows(i)("ColumnVisibility")
                newRow("FilteringInfo") = "144PR"

                '****** getting the UnMitigated values
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(ROG)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedROG)
                ' Particulates use the exhaust columns PM10_EX and PM25_EX, and an empty Compute
                ' result parses to 0.
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(NOX)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedNOX)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedCO)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(SO2)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedSO2)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_EX)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedPM10)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_EX)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedPM25)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2_BIO)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedCO2_BIO)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2_NBIO)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedCO2_NBIO)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedCO2)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CH4)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedCH4)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(N2O)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedN2O)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2E)", "FilteringInfo = '144A' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblUnMitigatedCO2E)

                ' Mitigated totals come from the same phase's 144AM rows.
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(ROG)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedROG)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(NOX)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedNOX)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedCO)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(SO2)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedSO2)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM10_EX)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedPM10)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(PM25_EX)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedPM25)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2_BIO)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedCO2_BIO)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2_NBIO)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedCO2_NBIO)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedCO2)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CH4)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedCH4)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(N2O)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedN2O)
                Double.TryParse(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(CO2E)", "FilteringInfo = '144AM' AND RowDescription = '" & rows(i)("RowDescription").ToString.Replace("'", "''") & "'").ToString, dblMitigatedCO2E)

                ' Example: ROG of 0.6 mitigated against 1.0 unmitigated stores 0.4. The fugitive
                ' columns, PM10 and PM2_5 are left unset on these rows.
                newRow("ROG") = CalculatePercentReduction(dblMitigatedROG, dblUnMitigatedROG)
                newRow("NOX") = CalculatePercentReduction(dblMitigatedNOX, dblUnMitigatedNOX)
                newRow("CO") = CalculatePercentReduction(dblMitigatedCO, dblUnMitigatedCO)
                newRow("SO2") = CalculatePercentReduction(dblMitigatedSO2, dblUnMitigatedSO2)
                newRow("PM10_EX") = CalculatePercentReduction(dblMitigatedPM10, dblUnMitigatedPM10)
                newRow("PM25_EX") = CalculatePercentReduction(dblMitigatedPM25, dblUnMitigatedPM25)
                newRow("CO2_BIO") = CalculatePercentReduction(dblMitigatedCO2_BIO, dblUnMitigatedCO2_BIO)
                newRow("CO2_NBIO") = CalculatePercentReduction(dblMitigatedCO2_NBIO, dblUnMitigatedCO2_NBIO)
                newRow("CO2") = CalculatePercentReduction(dblMitigatedCO2, dblUnMitigatedCO2)
                newRow("CH4") = CalculatePercentReduction(dblMitigatedCH4, dblUnMitigatedCH4)
                newRow("N2O") = CalculatePercentReduction(dblMitigatedN2O, dblUnMitigatedN2O)
                newRow("CO2E") = CalculatePercentReduction(dblMitigatedCO2E, dblUnMitigatedCO2E)

                table.Rows.Add(newRow)

            End If
        Next


    End Sub

    ''' <summary>
    ''' Percent reduction for one pollutant column and one report code in the current season.
    ''' Mitigated rows carry FilteringInfo of code + gSeason + M, and unmitigated rows carry code +
    ''' gSeason. Example: totals of 8 mitigated and 10 unmitigated give (1 - 0.8) * 100 = 20. A
    ''' Compute error, such as an unknown column name, is logged and returns 0. Unlike the other
    ''' overloads, the result is multiplied by 100.
    ''' </summary>
    Friend Function CalculatePercentReduction(columnName As String, reportNumber As String) As Double
        Try
            Dim dblMitigatedValue As Double = DbValueToDouble(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(" & columnName & ")", "FilteringInfo = '" & reportNumber & gSeason & "M'"))
            Dim dblUnMitigatedValue As Double = DbValueToDouble(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(" & columnName & ")", "FilteringInfo = '" & reportNumber & gSeason & "'"))
            ' Returns 0 even when the mitigated total is non-zero, so a source with only mitigated
            ' emissions shows no change.
            If dblUnMitigatedValue = 0 Then Return 0
            Return (1 - (dblMitigatedValue / dblUnMitigatedValue)) * 100
        Catch ex As Exception
            Logger.Log(LoggerType.Error, "Error in CalculatePercentReduction.", ex)
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Fraction reduced for one row. The caller supplies the mitigated value, and the unmitigated
    ''' total is summed over rows with FilteringInfo of code + gSeason and the same RowDescription.
    ''' Mitigated 3 against unmitigated 4 returns 0.25, and mitigated 5 against 4 returns -0.25.
    ''' </summary>
    Friend Function CalculatePercentReduction(columnName As String, reportNumber As String, rowDescription As String, mitigatedValue As Double) As Double
        Try
            Dim dblUnMitigatedValue As Double = DbValueToDouble(dsReportDataSet.Tables("rptReportGenericEmissions").Compute("Sum(" & columnName & ")", "FilteringInfo = '" & reportNumber & gSeason & "' AND RowDescription = '" & rowDescription.Replace("'", "''") & "'"))
            If dblUnMitigatedValue = 0 Then Return 0
            Return 1 - (mitigatedValue / dblUnMitigatedValue)
        Catch ex As Exception
            Logger.Log(LoggerType.Error, "Error in CalculatePercentReduction.", ex)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Fraction reduced from two known totals, and 0 when the unmitigated total is 0. Mitigated 2
    ''' against unmitigated 8 returns 0.75, and a mitigated value larger than the unmitigated one
    ''' gives a negative result.
    ''' </summary>
    Friend Function CalculatePercentReduction(mitigatedValue As Double, unmitigatedValue As Double) As Double
        Try
            If unmitigatedValue = 0 Then Return 0
            Return 1 - (mitigatedValue / unmitigatedValue)
        Catch ex As Exception
            Logger.Log(LoggerType.Error, "Error in CalculatePercentReduction.", ex)
            Return 0
        End Try
    End Function

End Class
