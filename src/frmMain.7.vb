' Event handlers of the main form keep the module grids, text fields, database tables and shared
' global state in step. Most handlers find their sub-module record by parsing the control's Tag
' with Val as an index into Globals.gSubModule. They then record edits on its DirtyFieldList,
' either as a joined list of field names or as the sentinel "All", which every appending handler
' checks first. Grid handlers map a grid to an active sub-module by name, Timer1 finishes grid
' loading one grid at a time, and other handlers write edits straight to tables through the
' queries object.
Imports System.Threading
Imports System.Timers
Imports Breeze.Common.Logging

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Properies"

#End Region

#Region "Methods"

    ''' <summary>
    ''' Steps back one page in a nest of TabControls. The button's parent is its TabPage, and that
    ''' page's parent is the TabControl. If an earlier page exists, any tab control named after that
    ''' page is set to its last page, so stepping back enters the previous section at its end rather
    ''' than its start. If the current page is the first, the loop climbs one TabControl level and
    ''' tries again.
    ''' </summary>
    Private Sub PreviousSubModule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button136.Click, Button141.Click, Button147.Click, Button152.Click, Button163.Click, Button165.Click, Button172.Click, Button179.Click, Button184.Click, Button168.Click, Button61.Click, Button38.Click, Button53.Click, Button55.Click, Button13.Click, Button57.Click, Button59.Click, Button65.Click, Button3.Click, Button84.Click, Button18.Click, Button40.Click, Button72.Click, Button79.Click, Button93.Click, Button98.Click, Button103.Click, Button108.Click, Button113.Click, Button74.Click, Button154.Click, ButtonFleetMixPrevious.Click, ButtonStationaryGeneratorsPumpsUsePrevious.Click, ButtonStationaryBoilersUsePrevious.Click, ButtonStationaryUserDefinedPrevious.Click, ButtonStationaryGeneratorsPumpsEFPrevious.Click, ButtonStationaryBoilersEFPrevious.Click

        Dim hParent As System.Windows.Forms.TabControl
        Dim currentTab As System.Windows.Forms.TabPage = sender.parent
        hParent = currentTab.Parent
        Dim hParentChild As TabControl = Nothing

        ' The loop ends only through Exit Do, which happens once some level has a page before the
        ' selected one.
        Do While 1
            If hParent.SelectedIndex > 0 Then

                Dim intindex As Integer = hParent.SelectedIndex - 1
                ' First name pattern: "SubModule" becomes "Tab" and then "Module" becomes "xxx".
                ' For example, a page "SubModuleWater" maps to "TabWater", while
                ' "ModuleOperational" maps to "xxxOperational".
                hParentChild = GetControlByName(Replace(Replace(hParent.TabPages(intindex).Name, "SubModule", "Tab"), "Module", "xxx"))

                If Not hParentChild Is Nothing Then
                    If hParentChild.Name <> hParent.Name Then
                        ' The name check stops the control being navigated from being reset to its
                        ' own last page.
                        hParentChild.SelectedIndex = hParentChild.TabPages.Count - 1
                    End If
                End If
                ' Second name pattern: "Module" becomes "Tab". For example, "ModuleOperational"
                ' maps to "TabOperational" and "SubModuleWater" maps to "SubTabWater", so
                ' whichever pattern names a real control is the one used.
                hParentChild = GetControlByName(Replace(hParent.TabPages(intindex).Name, "Module", "Tab"))

                If Not hParentChild Is Nothing Then
                    If hParentChild.Name <> hParent.Name Then
                        hParentChild.SelectedIndex = hParentChild.TabPages.Count - 1
                    End If
                End If
                ' The child control is positioned before this page is selected, so the newly shown
                ' page already displays its last inner page.
                hParent.SelectedIndex = intindex
                Exit Do
            Else
                ' Climb one level: the TabControl's parent is taken as the enclosing TabPage, and
                ' that page's parent as the outer TabControl.
                currentTab = hParent.Parent
                hParent = currentTab.Parent
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Runs when a grid starts a new row. The whole sub-module is marked dirty, and the new row is
    ''' handed to ReloadGrid so that it receives the default values.
    ''' </summary>
    Private Sub DataGrid_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridArchitecturalCoating.DefaultValuesNeeded, DataGridApplianceMitigation.DefaultValuesNeeded, _
        DataGridConstEquipMitigation.DefaultValuesNeeded, _
         DataGridDemolition.DefaultValuesNeeded, _
       DataGridEnergyUse.DefaultValuesNeeded, _
        DataGridFireplaces.DefaultValuesNeeded, _
    DataGridGrading.DefaultValuesNeeded, _
        DataGridTripsAndVMT.DefaultValuesNeeded, _
    DataGridLandUseChange.DefaultValuesNeeded, _
        DataGridLandUse.DefaultValuesNeeded, _
       DataGridOffRoadEquipment.DefaultValuesNeeded, _
        DataGridOnRoadDust.DefaultValuesNeeded, _
        DataGridSequestration.DefaultValuesNeeded, _
        DataGridSolidWaste.DefaultValuesNeeded, _
        DataGridVehicleEFAnnual.DefaultValuesNeeded, _
        DataGridVehicleEFSummer.DefaultValuesNeeded, _
        DataGridVehicleEFWinter.DefaultValuesNeeded, _
        DataGridVehicleTrips.DefaultValuesNeeded, _
        DataGridWater.DefaultValuesNeeded, _
        DataGridWoodstoves.DefaultValuesNeeded, _
        DataGridConstructionPhase.DefaultValuesNeeded, _
        DataGridPollutants.DefaultValuesNeeded, _
        DataGridOperationalOffRoadEquipment.DefaultValuesNeeded, _
        DataGridFleetMix.DefaultValuesNeeded, _
        DataGridStationaryGeneratorsPumpsUse.DefaultValuesNeeded, _
        DataGridStationaryBoilersUse.DefaultValuesNeeded, _
        DataGridStationaryUserDefined.DefaultValuesNeeded, _
        DataGridStationaryGeneratorsPumpsEF.DefaultValuesNeeded, _
        DataGridStationaryBoilersEF.DefaultValuesNeeded
        ' "All" marks every field as changed, and the appending handlers in this form stop adding
        ' single names once it is set.
        Globals.gSubModule(Val(sender.tag)).DirtyFieldList = "All"

        Dim intSubModule, intActiveCount As Long
        ' Matching strips "DataGrid" and any season suffix from the grid name and "tbl" from the
        ' table name. For example, DataGridVehicleEFSummer becomes "VehicleEF", which would match
        ' a table named tblVehicleEF. The list is walked from index 1.
        For intActiveCount = 1 To UBound(Globals.gActiveSubModules)
            If Replace(Globals.gSubModule(Globals.gActiveSubModules(intActiveCount)).DataTableName, "tbl", "") = Replace(Replace(Replace(Replace(sender.name, "DataGrid", ""), "Summer", ""), "Winter", ""), "Annual", "") Then
                Exit For
            End If
        Next intActiveCount

        ' If the For loop finishes without Exit For, the counter ends one past UBound, meaning no
        ' active sub-module matched. The handler then shows a message and skips the reload.
        If intActiveCount > UBound(Globals.gActiveSubModules) Then
            MsgBox("error 10b986bc2b514a849635f092b35c68c9")
            Exit Sub
        End If

        'This forces a reload when the default values have been changed
        Globals.datagridhandling.ReloadGrid(Globals.gSubModule(Globals.gActiveSubModules(intActiveCount)), e.Row)

    End Sub

    Private Sub btnSelectAllPollutants_Click(sender As Object, e As System.EventArgs) Handles btnSelectAllPollutants.Click

        ' The last column whose Tag is "PollutantSelection" sets intCol. If no column matches,
        ' intCol keeps its default of 0.
        Dim DGV As DataGridView = GetControlByName("DataGridPollutants")
        Dim datacol As DataGridViewColumn
        Dim intCol As Integer
        For Each datacol In DGV.Columns
            If datacol.Tag = "PollutantSelection" Then
                intCol = datacol.Index
            End If
        Next
        Dim row As DataGridViewRow
        For Each row In DGV.Rows
            row.Cells(intCol).Value = True
        Next
        ' The column counts as changed, as after a hand edit, so that the page saves it.
        If InStr(1, gSubModule(Val(DGV.Tag)).DirtyFieldList & ", ", ", PollutantSelection, ") = 0 And gSubModule(Val(DGV.Tag)).DirtyFieldList <> "All" Then
            ' Both the list and the search term are padded with ", " so that only a whole entry
            ' matches, including the last one. For example, ", LotAcreage" becomes ", LotAcreage,
            ' PollutantSelection" on the first click and stays unchanged after that.
            gSubModule(Val(DGV.Tag)).DirtyFieldList = gSubModule(Val(DGV.Tag)).DirtyFieldList & ", PollutantSelection"
        End If
    End Sub

    Private Sub btnClearAllPollutants_Click(sender As Object, e As System.EventArgs) Handles btnClearAllPollutants.Click

        ' Mirrors the select-all handler, but writes False into every row's selection cell and
        ' follows the same dirty-list rule.
        Dim DGV As DataGridView = GetControlByName("DataGridPollutants")
        Dim datacol As DataGridViewColumn
        Dim intCol As Integer
        For Each datacol In DGV.Columns
            If datacol.Tag = "PollutantSelection" Then
                intCol = datacol.Index
            End If
        Next
        Dim row As DataGridViewRow
        For Each row In DGV.Rows
            row.Cells(intCol).Value = False
        Next
        ' The column counts as changed, as after a hand edit, so that the page saves it.
        If InStr(1, gSubModule(Val(DGV.Tag)).DirtyFieldList & ", ", ", PollutantSelection, ") = 0 And gSubModule(Val(DGV.Tag)).DirtyFieldList <> "All" Then
            gSubModule(Val(DGV.Tag)).DirtyFieldList = gSubModule(Val(DGV.Tag)).DirtyFieldList & ", PollutantSelection"
        End If

    End Sub

    ''' <summary>
    ''' Together with DataGrid_CellEnter, this keeps at most one of gLastControlFocus and
    ''' gLastCellFocus set. Each handler records its own target and clears the other.
    ''' </summary>
    Public Sub Field_GotFocus(sender As Object, e As System.EventArgs)

        gLastControlFocus = sender
        gLastCellFocus = Nothing

    End Sub

    ''' <summary>
    ''' Records the grid cell just entered as the last focus target, taking the row and column from
    ''' the event arguments.
    ''' </summary>
    Private Sub DataGrid_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridVehicleEFAnnual.CellEnter, DataGridVehicleEFSummer.CellEnter, DataGridVehicleEFWinter.CellEnter, DataGridApplianceMitigation.CellEnter, DataGridArchitecturalCoating.CellEnter, DataGridConstEquipMitigation.CellEnter, DataGridConstructionPhase.CellEnter, DataGridDemolition.CellEnter, DataGridEnergyUse.CellEnter, DataGridFireplaces.CellEnter, DataGridGrading.CellEnter, DataGridLandUse.CellEnter, DataGridSolidWaste.CellEnter, DataGridTripsAndVMT.CellEnter, DataGridVehicleTrips.CellEnter, DataGridWater.CellEnter, DataGridWoodstoves.CellEnter, DataGridLandUseChange.CellEnter, DataGridSequestration.CellEnter, DataGridPollutants.CellEnter, DataGridOnRoadDust.CellEnter, DataGridOffRoadEquipment.CellEnter, DataGridOperationalOffRoadEquipment.CellEnter, DataGridFleetMix.CellEnter, DataGridStationaryGeneratorsPumpsUse.CellEnter, DataGridStationaryBoilersUse.CellEnter, DataGridStationaryUserDefined.CellEnter, DataGridStationaryGeneratorsPumpsEF.CellEnter, DataGridStationaryBoilersEF.CellEnter
        Dim dgv As DataGridView = sender
        gLastCellFocus = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)
        gLastControlFocus = Nothing
    End Sub

    Private Sub txtDefaultLocation_TextChanged(sender As Object, e As EventArgs) Handles txtDefaultLocation.TextChanged
        ' Every edit of the default location is copied into txtLocation, so the two boxes show the
        ' same text.
        txtLocation.Text = txtDefaultLocation.Text
    End Sub

    ''' <summary>
    ''' Only flags a total-acreage change for later handling, and does no work itself.
    ''' </summary>
    Public Sub DataGridLandUse_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridLandUse.CellValueChanged

        ' Events can still arrive while the grid is being torn down, so a disposed grid is left
        ' alone.
        If DataGridLandUse.IsDisposed Then
            Exit Sub
        End If

        ' Edits made while the grid is hidden do not set the flag. Index checks skip header cells,
        ' which report -1.
        If DataGridLandUse.Visible Then
            If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
                If DataGridLandUse.Columns(e.ColumnIndex).Name.Equals("LotAcreage") Then
                    _TotalAcreageChanged = True
                End If
            End If
        End If
    End Sub

    Private Sub txtRemarks_TextChanged(sender As Object, e As System.EventArgs) Handles txtSequestrationRemarks.TextChanged, txtConstEquipMitigationRemarks.TextChanged, txtLandUseMitigationRemarks.TextChanged, txtCommuteMitigationRemarks.TextChanged, txtAreaMitigationRemarks.TextChanged, txtArchitecturalCoatingRemarks.TextChanged, txtConstructionPhaseRemarks.TextChanged, txtConsumerProductsRemarks.TextChanged, txtDemolitionRemarks.TextChanged, txtEnergyMitigationRemarks.TextChanged, txtEnergyUseRemarks.TextChanged, txtGradingRemarks.TextChanged, txtLandscapeEquipmentRemarks.TextChanged, txtLandUseChangeRemarks.TextChanged, txtLandUseRemarks.TextChanged, txtOffRoadEquipmentRemarks.TextChanged, txtOnRoadDustRemarks.TextChanged, txtProjectCharacteristicsRemarks.TextChanged, txtRoadDustRemarks.TextChanged, txtSolidWasteRemarks.TextChanged, txtTripsAndVMTRemarks.TextChanged, txtVehicleEFAnnualRemarks.TextChanged, txtVehicleEFSummerRemarks.TextChanged, txtVehicleEFWinterRemarks.TextChanged, txtVehicleTripsRemarks.TextChanged, txtWaterMitigationRemarks.TextChanged, txtWaterRemarks.TextChanged, txtWoodStovesRemarks.TextChanged, txtWasteMitigationRemarks.TextChanged, txtOperationalOffRoadEquipmentRemarks.TextChanged, txtStationaryGeneratorsPumpsUseRemarks.TextChanged, txtStationaryBoilersUseRemarks.TextChanged, txtStationaryUserDefinedRemarks.TextChanged, txtStationaryGeneratorsPumpsEFRemarks.TextChanged, txtStationaryBoilersEFRemarks.TextChanged, txtAreaCoatingRemarks.TextChanged, txtFleetMixRemarks.TextChanged
        ' The field name is the control name without "txt", so txtWaterRemarks records
        ' "WaterRemarks". Entries here are joined with "," and no space. The list and the search
        ' term are both padded, so ",WaterRemarks," matches only a whole entry.
        If InStr(1, Globals.gSubModule(Val(sender.tag)).DirtyFieldList & ",", "," & Replace(sender.name, "txt", "") & ",") = 0 And Globals.gSubModule(Val(sender.tag)).DirtyFieldList <> "All" Then
            Globals.gSubModule(Val(sender.tag)).DirtyFieldList = Globals.gSubModule(Val(sender.tag)).DirtyFieldList & "," & Replace(sender.name, "txt", "")
        End If
    End Sub

    ''' <summary>
    ''' Chooses the report type and season, recalculates emissions, and opens the report form.
    ''' </summary>
    Private Sub btnRunReport_Click(sender As System.Object, e As System.EventArgs) Handles btnRunReport.Click

        Dim frmReportVar As New frmReport
        ' "Mitigation Report" maps to "M" and "Summary Report" to "X", and any other choice maps
        ' to "NM".
        gReportType = If(cbxSeason.Text = "Mitigation Report", "M", "NM")
        If cbxSeason.Text = "Summary Report" Then gReportType = "X"
        ' Mitigation reports always use season "A". Other reports take the season from the combo
        ' box's SelectedValue.
        gSeason = If(gReportType = "M", "A", CStr(cbxSeason.SelectedValue))

        Dim blnAllow As Boolean = False
        If gReportType.Equals("X") Then
            ' A summary report is allowed only when the remark count is zero or less. All other
            ' report types are always allowed.
            blnAllow = Globals.queries.GetRemarkCount() <= 0
        Else
            blnAllow = True
        End If

        If blnAllow Then

            ' When cascading is on, defaults are recalculated first so that the emission
            ' calculations below read refreshed inputs.
            If CascadeDefaultsCheckbox.Checked Then
                'Recalc defaults for everything we are building into the report
                Globals.datagridhandling.RecalcAllDefaults(True)
            End If
            ' A default udtSubModuleInfo and empty strings are passed to the recalculation and
            ' retotal calls.
            Dim updateModel As udtSubModuleInfo
            Globals.calcs.RecalculateEmissions(updateModel, "", "")
            Globals.calcs.ReTotalEmissions(updateModel, "", "")

            ' The three calculation calls run in this order before the form is shown, so the
            ' report opens on totals and daily maximums that are already computed.
            Globals.calcs.GetMaximumDailyEmissions()

            frmReportVar.Show()
        Else
            ' Reached only for a summary report while remarks exist.
            MsgBox("This report can only be generated when using CalEEMod defaults.", MsgBoxStyle.Exclamation, Title:="CalEEMod")
        End If

    End Sub

    Private Sub DataGrid_UserDeletedRow(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridArchitecturalCoating.UserDeletedRow, DataGridApplianceMitigation.UserDeletedRow, _
        DataGridConstEquipMitigation.UserDeletedRow, _
      DataGridDemolition.UserDeletedRow, _
    DataGridEnergyUse.UserDeletedRow, _
     DataGridFireplaces.UserDeletedRow, _
  DataGridGrading.UserDeletedRow, _
     DataGridTripsAndVMT.UserDeletedRow, _
  DataGridLandUse.UserDeletedRow, _
    DataGridOffRoadEquipment.UserDeletedRow, _
     DataGridOnRoadDust.UserDeletedRow, _
     DataGridSequestration.UserDeletedRow, _
     DataGridLandUseChange.UserDeletedRow, _
     DataGridSolidWaste.UserDeletedRow, _
     DataGridVehicleEFAnnual.UserDeletedRow, _
     DataGridVehicleEFSummer.UserDeletedRow, _
     DataGridVehicleEFWinter.UserDeletedRow, _
     DataGridVehicleTrips.UserDeletedRow, _
     DataGridWater.UserDeletedRow, _
     DataGridWoodstoves.UserDeletedRow, _
     DataGridConstructionPhase.UserDeletedRow, _
     DataGridPollutants.UserDeletedRow, _
     DataGridOperationalOffRoadEquipment.UserDeletedRow, _
     DataGridFleetMix.UserDeletedRow, _
     DataGridStationaryGeneratorsPumpsUse.UserDeletedRow, _
     DataGridStationaryBoilersUse.UserDeletedRow, _
     DataGridStationaryUserDefined.UserDeletedRow, _
     DataGridStationaryGeneratorsPumpsEF.UserDeletedRow, _
     DataGridStationaryBoilersEF.UserDeletedRow

        ' Deleting a row marks the whole sub-module dirty, since a removed row cannot be recorded
        ' as a single field name.
        Globals.gSubModule(Val(sender.tag)).DirtyFieldList = "All"

    End Sub

    ''' <summary>
    ''' Finishes loading the grids after the form has shown them. For each active sub-module whose
    ''' grid is not yet marked loaded, it checks every cell in the forced combo-box columns. Any
    ''' plain cell triggers a full reload, and the work resumes on the next tick. Cells in other
    ''' columns get their default highlighting applied.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The timer is switched off while the work runs. It is switched on again only when a
        ' reload needs another pass.
        Timer1.Enabled = False

        Dim intSubModule As Long
        Dim intActiveCount As Long
        Dim intChild, intRow As Integer
        Dim DGV As DataGridView

        For intActiveCount = 1 To UBound(Globals.gActiveSubModules)
            ' Seasonal sub-modules pick grid 1 for season "A", 2 for "S" and 3 for anything else.
            ' For example, gSeason "W" gives grid 3, and sub-modules without seasons always use
            ' grid 1.
            intSubModule = If(Globals.gSubModule(Globals.gActiveSubModules(intActiveCount)).RequiresSeason, If(gSeason = "A", 1, If(gSeason = "S", 2, 3)), 1)
            DGV = Globals.gSubModule(Globals.gActiveSubModules(intActiveCount)).DataGrid(intSubModule)

            ' The grid is marked loaded before its cells are checked, so the check does not repeat
            ' on later ticks unless a reload clears the flag.
            If Not DGV Is Nothing And Not Globals.gSubModule(Globals.gActiveSubModules(intActiveCount)).SuccessfullyLoadedGrid(intSubModule) Then
                Globals.gSubModule(Globals.gActiveSubModules(intActiveCount)).SuccessfullyLoadedGrid(intSubModule) = True
                For intChild = 1 To DGV.ColumnCount
                    ' ForceComboboxColumns is indexed from zero, hence intChild - 1. The loops run
                    ' from 1 to count.
                    If Globals.gSubModule(Globals.gActiveSubModules(intActiveCount)).ForceComboboxColumns(intChild - 1) Then
                        'Need to check each cell, not just the first...now use changehighlights to force resetting of the comboboxes
                        For intRow = 1 To DGV.Rows.Count
                            If Not DGV.Rows(intRow - 1).IsNewRow Then ' Try to skip add row
                                If Not TypeOf (DGV.Rows(intRow - 1).Cells(intChild - 1)) Is DataGridViewComboBoxCell And Not TypeOf (DGV.Rows(intRow - 1).Cells(intChild - 1)) Is CalendarCell Then
                                    ' A single plain cell in a forced column is enough to reload
                                    ' the whole grid. Any sub-modules later in the list wait for
                                    ' the next tick.
                                    Globals.datagridhandling.ReloadGrid(Globals.gSubModule(Globals.gActiveSubModules(intActiveCount)), Nothing)

                                    'To prevent complications reset our loaded indicator and start over on the next timer tick
                                    Globals.gSubModule(Globals.gActiveSubModules(intActiveCount)).SuccessfullyLoadedGrid(intSubModule) = False
                                    Timer1.Enabled = True
                                    Exit Sub
                                End If
                            End If
                        Next
                    Else
                        'Highlight defaults for each cell...required for CheckHighlights to do its thing
                        For intRow = 1 To DGV.Rows.Count
                            If Not DGV.Rows(intRow - 1).IsNewRow Then ' Try to skip add row
                                ' Highlighting is checked only in columns whose Tag does not
                                ' contain "Default".
                                If InStr(1, DGV.Columns(intChild - 1).Tag, "Default") = 0 Then
                                    Globals.datagridhandling.CheckHighlight(DGV.Rows(intRow - 1).Cells(intChild - 1), Nothing)
                                End If
                            End If
                        Next
                    End If
                Next intChild
            End If
        Next intActiveCount
    End Sub

    Private Sub CascadeDefaultsCheckbox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CascadeDefaultsCheckbox.CheckedChanged
        ' Turning cascading on marks the sub-module at the main tab's selected index as fully
        ' dirty. The Nothing check covers the case where no sub-modules exist yet.
        If CascadeDefaultsCheckbox.Checked Then
            If Not gSubModule Is Nothing Then
                gSubModule(Tab.SelectedIndex).DirtyFieldList = "All"
            End If
        End If
    End Sub

    Private Sub chkCleanPavedRoadCheck_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkCleanPavedRoadCheck.CheckedChanged

        ' Keeps the box permanently checked. Setting Checked to a value it already has raises no
        ' further event, so this does not loop.
        chkCleanPavedRoadCheck.Checked = True

    End Sub

    Private Sub txtCleanPavedRoadPercentReduction_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCleanPavedRoadPercentReduction.TextChanged

        ' An empty or all-blank box is refilled with 0. The refill raises TextChanged again, but
        ' the text is no longer empty, so that second pass does nothing.
        If txtCleanPavedRoadPercentReduction.Text.Trim.Length = 0 Then txtCleanPavedRoadPercentReduction.Text = 0

    End Sub

    ''' <summary>
    ''' Both text and value changes restart _startdatetimer with _timerSPAN, so a burst of edits
    ''' leads to one action after the pause. Changes made during a file import do not restart the
    ''' timer.
    ''' </summary>
    Private Sub dtpConstructionPhaseStartDate_TextChanged(sender As Object, e As EventArgs) Handles dtpConstructionPhaseStartDate.TextChanged, dtpConstructionPhaseStartDate.ValueChanged
        If Not gImportingDataFromFile Then
            ResetTimer(_startdatetimer, _timerSPAN)
        End If
    End Sub

    Private Sub cbxOperationalYear_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cbxOperationalYear.SelectionChangeCommitted
        CheckConstructionPhase()
    End Sub

    ''' <summary>
    ''' Writes a value into every tblAreaMitigation row whose companion "Check" column is 0. For
    ''' example, field "UseLowVOCPaintParkingValue" updates only rows where
    ''' "UseLowVOCPaintParkingCheck" = 0.
    ''' </summary>
    Private Sub ResetAreaMitigationFactors(ByVal fieldName As String, ByVal fieldValue As String)

        ' CDbl parses in the current culture and the result is written in the invariant culture,
        ' so the SQL always uses "." as the decimal point. For example, "1,5" under a
        ' comma-decimal culture becomes "1.5". Input that is not a number makes CDbl throw, which
        ' is why callers test IsNumeric first.
        Dim numericValue As String = CDbl(fieldValue).ToString(System.Globalization.CultureInfo.InvariantCulture)
        Dim querystring As String = String.Format("Update tblAreaMitigation set {0} = {1} where {2}=0", fieldName, numericValue, fieldName.Replace("Value", "Check"))
        Dim resultTable As DataTable = Nothing
        queries.RunQuery(querystring, resultTable)

    End Sub

    ''' <summary>
    ''' Each of the five area handlers skips work while gDisableFieldChanges is set, and ignores
    ''' empty or non-numeric text. Otherwise it passes its own Value column name to
    ''' ResetAreaMitigationFactors.
    ''' </summary>
    Private Sub txtArea_EF_Nonresidential_Exterior_TextChanged(sender As Object, e As EventArgs) Handles txtArea_EF_Nonresidential_Exterior.TextChanged

        If Not gDisableFieldChanges Then

            Dim fieldValue As String = Trim(txtArea_EF_Nonresidential_Exterior.Text)

            If Not String.IsNullOrEmpty(fieldValue) Then
                If IsNumeric(fieldValue) Then
                    ResetAreaMitigationFactors("UseLowVOCPaintNonresidentialExteriorValue", fieldValue)
                End If
            End If

        End If

    End Sub

    Private Sub txtArea_EF_Nonresidential_Interior_TextChanged(sender As Object, e As EventArgs) Handles txtArea_EF_Nonresidential_Interior.TextChanged

        If Not gDisableFieldChanges Then

            Dim fieldValue As String = Trim(txtArea_EF_Nonresidential_Interior.Text)

            If Not String.IsNullOrEmpty(fieldValue) Then
                If IsNumeric(fieldValue) Then
                    ResetAreaMitigationFactors("UseLowVOCPaintNonresidentialInteriorValue", fieldValue)
                End If
            End If

        End If

    End Sub

    Private Sub txtArea_EF_Residential_Exterior_TextChanged(sender As Object, e As EventArgs) Handles txtArea_EF_Residential_Exterior.TextChanged

        If Not gDisableFieldChanges Then

            Dim fieldValue As String = Trim(txtArea_EF_Residential_Exterior.Text)

            If Not String.IsNullOrEmpty(fieldValue) Then
                If IsNumeric(fieldValue) Then
                    ResetAreaMitigationFactors("UseLowVOCPaintResidentialExteriorValue", fieldValue)
                End If
            End If

        End If

    End Sub

    Private Sub txtArea_EF_Residential_Interior_TextChanged(sender As Object, e As EventArgs) Handles txtArea_EF_Residential_Interior.TextChanged

        If Not gDisableFieldChanges Then

            Dim fieldValue As String = Trim(txtArea_EF_Residential_Interior.Text)

            If Not String.IsNullOrEmpty(fieldValue) Then
                If IsNumeric(fieldValue) Then
                    ResetAreaMitigationFactors("UseLowVOCPaintResidentialInteriorValue", fieldValue)
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same rule as the other area handlers, trimming with String.Trim in place of the Trim
    ''' function.
    ''' </summary>
    Private Sub txtArea_EF_Parking_TextChanged(sender As Object, e As EventArgs) Handles txtArea_EF_Parking.TextChanged

        If Not gDisableFieldChanges Then

            Dim fieldValue As String = txtArea_EF_Parking.Text.Trim()

            If Not String.IsNullOrEmpty(fieldValue) Then
                If IsNumeric(fieldValue) Then
                    ResetAreaMitigationFactors("UseLowVOCPaintParkingValue", fieldValue)
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Reacts only to the three percent-paved columns, vehicle speed and moisture content. After
    ''' such an edit, it rescans all rows and writes the resulting speed and moisture into both the
    ''' default and the project dust-mitigation tables.
    ''' </summary>
    Private Sub DataGridOnRoadDust_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridOnRoadDust.CellValueChanged
        If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
            If DataGridOnRoadDust.Columns(e.ColumnIndex).Name.Equals("WorkerPercentPave") Or
                    DataGridOnRoadDust.Columns(e.ColumnIndex).Name.Equals("VendorPercentPave") Or
                    DataGridOnRoadDust.Columns(e.ColumnIndex).Name.Equals("HaulingPercentPave") Or
                    DataGridOnRoadDust.Columns(e.ColumnIndex).Name.Equals("MeanVehicleSpeed") Or
                    DataGridOnRoadDust.Columns(e.ColumnIndex).Name.Equals("MaterialMoistureContent") Then
                Dim currentValue As String = CStr(DbValueToDouble(DataGridOnRoadDust.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
                'Find the highest vehicle speed and lowest moisture content among the records that are not fully paved
                Dim lowestSpeed As Decimal = 0 'Initiate to Zero
                Dim highestMoisture As Decimal = 100 'Initiate to max percent moisture

                ' Get total percent paved for each
                Dim unpavedPct As Decimal
                Dim foundUnpaved As Boolean = False
                For Each row As DataGridViewRow In DataGridOnRoadDust.Rows
                    ' The three percent-paved values of a row are summed. Null and DBNull cells
                    ' add nothing, and speed and moisture fall back to 0 and 100.
                    unpavedPct = 0
                    Dim unpavedRowSpeed As Decimal = 0
                    Dim unpavedRowMoisture As Decimal = 100
                    For Each column As DataGridViewColumn In DataGridOnRoadDust.Columns
                        If column.Name.Equals("WorkerPercentPave") Or
                            column.Name.Equals("VendorPercentPave") Or
                            column.Name.Equals("HaulingPercentPave") Then
                            If Not IsNothing(row.Cells(column.Index).Value) AndAlso Not IsDBNull(row.Cells(column.Index).Value) Then
                                unpavedPct += CDec(row.Cells(column.Index).Value)
                            End If
                        End If
                        If column.Name.Equals("MeanVehicleSpeed") Then
                            If Not IsNothing(row.Cells(column.Index).Value) AndAlso Not IsDBNull(row.Cells(column.Index).Value) Then
                                unpavedRowSpeed = CDec(row.Cells(column.Index).Value)
                            End If
                        ElseIf column.Name.Equals("MaterialMoistureContent") Then
                            If Not IsNothing(row.Cells(column.Index).Value) AndAlso Not IsDBNull(row.Cells(column.Index).Value) Then unpavedRowMoisture = CDec(row.Cells(column.Index).Value)
                        End If
                    Next

                    If unpavedPct < 300 Then ' we have a dirty record..either percent pave error or total not 100.  Get max speed and min modisture from all dirty records
                        ' For example, worker 100, vendor 50 and hauling 100 sum to 250, so the
                        ' row counts as unpaved. A speed of 40 then raises lowestSpeed from 0 to
                        ' 40, and a moisture of 0.5 lowers highestMoisture to 0.5.
                        foundUnpaved = True
                        If unpavedRowSpeed > lowestSpeed Then lowestSpeed = unpavedRowSpeed
                        If unpavedRowMoisture < highestMoisture Then highestMoisture = unpavedRowMoisture
                    End If
                Next
                ' If every row sums to 300 or more, neither table is touched.
                If foundUnpaved Then
                    queries.UpdateTableFieldFromNumericValue("defConstDustMitigation", "DefaultWaterUnpavedRoadMoistureContent", highestMoisture)
                    queries.UpdateTableFieldFromNumericValue("tblConstDustMitigation", "WaterUnpavedRoadMoistureContent", highestMoisture)
                    queries.UpdateTableFieldFromNumericValue("defConstDustMitigation", "DefaultWaterUnpavedRoadVehicleSpeed", lowestSpeed)
                    queries.UpdateTableFieldFromNumericValue("tblConstDustMitigation", "WaterUnpavedRoadVehicleSpeed", lowestSpeed)
                End If

            End If
        End If
    End Sub

    Private Sub txtWaterUnpavedRoadVehicleSpeed_TextChanged(sender As Object, e As EventArgs) Handles txtWaterUnpavedRoadVehicleSpeed.TextChanged
        Dim value As String = Trim(txtWaterUnpavedRoadVehicleSpeed.Text)

        If value <> "" Then
            If IsNumeric(value) Then
                Dim lowestSpeed As Double = queries.GetConstDustMitigationMinVehicleSpeed()
                If CDec(value) > lowestSpeed Then
                End If
            End If
        End If
    End Sub

    Private Sub txtWaterUnpavedRoadMoistureContent_TextChanged(sender As Object, e As EventArgs) Handles txtWaterUnpavedRoadMoistureContent.TextChanged
        Dim value As String = Trim(txtWaterUnpavedRoadMoistureContent.Text)

        If value <> "" Then
            If IsNumeric(value) Then
                Dim max As Double = queries.GetConstDustMitigationMaxMoistureContent()
                If CDec(value) < max Then
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rows in the fleet mix are hidden again whenever any of the three seasonal emission-factor
    ''' grids is shown or re-sorted.
    ''' </summary>
    Private Sub DataGridVehicleEFAnnual_VisibleChanged(sender As Object, e As EventArgs) Handles DataGridVehicleEFAnnual.VisibleChanged, DataGridVehicleEFAnnual.Sorted, DataGridVehicleEFSummer.VisibleChanged, DataGridVehicleEFSummer.Sorted, DataGridVehicleEFWinter.VisibleChanged, DataGridVehicleEFWinter.Sorted
        HideFleetMix()
    End Sub

    Private Sub chkCARB_PM_VMT_CheckStateChanged(sender As Object, e As EventArgs) Handles chkCARB_PM_VMT.CheckStateChanged
        UpdateUnpavedRoadDustView()
    End Sub

    ''' <summary>
    ''' Refreshes the unpaved-road view when the box becomes visible, as well as when its state
    ''' changes.
    ''' </summary>
    Private Sub chkCARB_PM_VMT_VisibleChanged(sender As Object, e As EventArgs) Handles chkCARB_PM_VMT.VisibleChanged
        If chkCARB_PM_VMT.Visible Then UpdateUnpavedRoadDustView()
    End Sub

    ''' <summary>
    ''' Writes the typed building area into the selected land-use row, and stores the remainder of
    ''' that row's total square feet in the green-space or swimming-area column. For example, a
    ''' total of 10000 with 2500 typed gives 7500.
    ''' </summary>
    Private Sub BuildingSpace_TextChanged(sender As Object, e As EventArgs) Handles TextBoxGeenSpaceBuilding.TextChanged, TextBoxSwimmingPoolBuilding.TextChanged
        Dim buildingValue As Integer = 0
        Dim textBox As TextBox = DirectCast(sender, TextBox)

        Try
            Dim currentRow As Integer = 0
            ' With no current row, row 0 is used.
            If Not DataGridLandUse.CurrentRow Is Nothing Then
                currentRow = DataGridLandUse.CurrentRow.Index
            End If

            If Not String.IsNullOrEmpty(textBox.Text) Then
                If IsNumeric(textBox.Text) Then
                    ' CInt rounds fractional input, and values outside Integer range throw. Such
                    ' errors are caught and logged below.
                    buildingValue = CInt(textBox.Text)
                    Dim totalSquareFeet As Object = DataGridLandUse.Item("LandUseSquareFeet", currentRow).Value
                    DataGridLandUse.Item("BuildingSpaceSquareFeet", currentRow).Value = buildingValue
                    ' The remainder is written only when the row's total is not DBNull. The
                    ' building value is still stored either way.
                    If sender Is TextBoxGeenSpaceBuilding AndAlso Not IsDBNull(totalSquareFeet) Then
                        DataGridLandUse.Item("GreenSpaceSquareFeet", currentRow).Value = totalSquareFeet - buildingValue
                    ElseIf sender Is TextBoxSwimmingPoolBuilding AndAlso Not IsDBNull(totalSquareFeet) Then
                        DataGridLandUse.Item("RecSwimmingAreaSquareFeet", currentRow).Value = totalSquareFeet - buildingValue
                    End If

                    ' Unlike the pollutant handlers, this search has no delimiter before the name,
                    ' so any entry containing "BuildingSpaceSquareFeet" already counts as present.
                    If InStr(1, Globals.gSubModule(Val(DataGridLandUse.Tag)).DirtyFieldList & ", ", "BuildingSpaceSquareFeet") = 0 And Globals.gSubModule(Val(DataGridLandUse.Tag)).DirtyFieldList <> "All" Then
                        Globals.gSubModule(Val(DataGridLandUse.Tag)).DirtyFieldList = Globals.gSubModule(Val(DataGridLandUse.Tag)).DirtyFieldList & ", BuildingSpaceSquareFeet"
                    End If
                End If
            End If
        Catch ex As Exception
            Logger.Log(LoggerType.Error, "Error in BuildingSpace_TextChanged.", ex)
        End Try
    End Sub

    Private Sub DataGridLandUse_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridLandUse.CellMouseUp
        Try
            ' e.RowIndex is passed as it is, including -1 for a header click. Any exception is
            ' logged, not raised.
            SetBuildingAreaForGreenSpaceOrSwimmingAreas(e.RowIndex)
        Catch ex As Exception
            Logger.Log(LoggerType.Error, "Error in DataGridLandUse_CellMouseUp.", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stopping _timer makes it fire once per pause in typing. GridUpdateThread then runs on its
    ''' own new thread, so this handler returns at once.
    ''' </summary>
    Private Sub Time_Elapsed_Handler()
        'When the user stops entering values into a textbox on the LandUse tab we update the DataGridLandUse value for apportioning
        _timer.Stop()
        Dim Thread1 As New Thread(AddressOf GridUpdateThread)
        Thread1.Start()
    End Sub


#End Region

End Class
