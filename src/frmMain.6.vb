' Shared event handlers for the form's data grids and module navigation. Cell validation marks
' changed columns in the owning submodule's DirtyFieldList, recomputes linked construction-phase
' dates, and then starts the trigger cascade through datagridhandling.CheckForTriggers. The
' validation, error and field-change handlers find their gSubModule entry by the index held in the
' sender's Tag. Before each top-level CheckForTriggers call, gCascadeListProcessed,
' gCascadeListProcessedGroupings and gCascadeTopLevel are reset, and while gDisableFieldChanges is
' set the recalculation and triggers are skipped. Further handlers clear bad cell values, let
' tagged combo boxes accept typed text, switch or step construction phases, and advance to the
' next tab page across nested tab controls.
Option Strict Off
Option Explicit On


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Combo text as last reported by TextChanged; cbxPhaseName_SelectedIndexChanged writes it back
    ''' when ChangeToSubModule refuses the chosen phase.
    ''' </summary>
    Dim _previousPhaseName As String
    ' Set while the phase dates are committed from CellValidating: Mono's CommitEdit validates the
    ' cell again, and on the new row the value never sticks, so it would recurse without end.
    Dim _committingPhaseDates As Boolean

    ''' <summary>
    ''' Runs for every listed grid before a cell edit is accepted. It works in stages: mark the
    ''' column dirty if its value really changed, recompute the partner phase-date cell when a
    ''' phase-date column changed, commit the edit, then fire triggers for the edited cell if a
    ''' change was seen. Nothing here sets e.Cancel, so validation does not reject the input.
    ''' </summary>
    Private Sub DataGrid_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles _
        DataGridLandUse.CellValidating, _
        DataGridApplianceMitigation.CellValidating, _
        DataGridConstEquipMitigation.CellValidating, _
        DataGridOffRoadEquipment.CellValidating, _
        DataGridOnRoadDust.CellValidating, _
        DataGridTripsAndVMT.CellValidating, _
        DataGridSolidWaste.CellValidating, _
        DataGridSequestration.CellValidating, _
        DataGridPollutants.CellValidating, _
        DataGridEnergyUse.CellValidating, _
        DataGridVehicleTrips.CellValidating, _
        DataGridVehicleEFAnnual.CellValidating, _
        DataGridVehicleEFSummer.CellValidating, _
        DataGridVehicleEFWinter.CellValidating, _
        DataGridWater.CellValidating, _
        DataGridDemolition.CellValidating, _
        DataGridGrading.CellValidating, _
        DataGridArchitecturalCoating.CellValidating, _
        DataGridFleetMix.CellValidating, _
        DataGridWoodstoves.CellValidating, _
        DataGridFireplaces.CellValidating, _
        DataGridStationaryGeneratorsPumpsEF.CellValidating, _
        DataGridStationaryGeneratorsPumpsUse.CellValidating, _
        DataGridStationaryBoilersEF.CellValidating, _
        DataGridStationaryUserDefined.CellValidating, _
        DataGridStationaryBoilersUse.CellValidating, _
        DataGridOperationalOffRoadEquipment.CellValidating, _
        DataGridLandUseChange.CellValidating, _
        DataGridConstructionPhase.CellValidating

        Dim dgrid As DataGridView
        Dim Row As Long
        Dim DirtyCheck As Boolean
        Dim udtActiveTable As DataTable
        Dim dgcell2 As DataGridViewCell
        Dim dgcell As DataGridViewCell
        Dim numDaysWeekText As String
        Dim endDateText As String
        Dim startDateText As String
        Dim calcString As String
        Dim numdaysofweek As Long
        Dim NumOfDays As Long


        ' Re-entrant calls caused by the CommitEdit further down return at once, before anything
        ' is marked or triggered.
        If _committingPhaseDates Then Exit Sub
        dgrid = sender
        dgcell = dgrid.Rows(e.RowIndex).Cells(e.ColumnIndex)

        ' DirtyCheck decides at the end whether the trigger cascade runs for this cell.
        DirtyCheck = dgrid.IsCurrentCellDirty
        ' Mono's grid never reports its current cell dirty: there an edited value is parsed into the cell here and counts as the change.
        ' The comparisons below use the cell's value from before that.
        Dim cellValue As Object = dgcell.Value
        ' This fallback applies only when the grid reports the cell clean while an editor is open
        ' with text that differs from the cell's display. A combo cell parses the text into its
        ' value type; other cells take the text as is.
        If Not DirtyCheck AndAlso dgrid.IsCurrentCellInEditMode AndAlso DbValueToString(e.FormattedValue) <> DbValueToString(dgcell.FormattedValue) Then
            dgcell.Value = If(TypeOf dgcell Is DataGridViewComboBoxCell, dgcell.ParseFormattedValue(e.FormattedValue, dgcell.InheritedStyle, Nothing, Nothing), e.FormattedValue)
            DirtyCheck = True
        End If
        ' Receives the one-row result of the phase-date query built below.
        udtActiveTable = New DataTable

        'check to see if the value changed
        If InStr(1, gSubModule(Val(sender.tag)).DirtyFieldList & ", ", ", " & dgcell.OwningColumn.Tag & ", ") = 0 And _
        gSubModule(Val(sender.tag)).DirtyFieldList <> "All" And _
        IIf(IsNumeric(DbValueToString(cellValue)) And IsNumeric(e.FormattedValue), _
            Val(Replace(DbValueToString(cellValue), ", ", "")) <> Val(Replace(DbValueToString(e.FormattedValue), ", ", "")), _
            DbValueToString(cellValue) <> DbValueToString(e.FormattedValue)) Then

            ' Column tags are appended with a ", " separator, and the search pads both sides with
            ' ", " so a tag does not match as part of a longer tag. "All" means every field
            ' already counts as dirty. Numbers are compared by value, so "1.50" over "1.5" adds
            ' nothing, while any text difference between non-numbers does.
            gSubModule(Val(sender.tag)).DirtyFieldList = gSubModule(Val(sender.tag)).DirtyFieldList & ", " & dgcell.OwningColumn.Tag
        End If

        ' While gDisableFieldChanges is set the phase-date recalculation is skipped; the dirty
        ' marking above still happens.
        If gDisableFieldChanges Then

        Else
            ' Recalculation needs a real text change in one of the four phase-date columns;
            ' retyping the same value does nothing here.
            If DbValueToString(cellValue) <> DbValueToString(e.FormattedValue) AndAlso (dgcell.OwningColumn.Tag = "NumDays" Or dgcell.OwningColumn.Tag = "NumDaysWeek" Or dgcell.OwningColumn.Tag = "PhaseEndDate" Or dgcell.OwningColumn.Tag = "PhaseStartDate") Then
                'try to calculumate num of days, numofdaysperweek, endate
                For Each cell As DataGridViewCell In dgrid.Rows.Item(e.RowIndex).Cells
                    ' Reading EditedFormattedValue makes the loop use the text still in the editor
                    ' for the cell being edited.
                    If cell.OwningColumn.Tag = "PhaseStartDate" Then
                        startDateText = DbValueToString(cell.EditedFormattedValue)
                    End If
                    If cell.OwningColumn.Tag = "PhaseEndDate" Then
                        endDateText = DbValueToString(cell.EditedFormattedValue)
                    End If
                    If cell.OwningColumn.Tag = "NumDaysWeek" Then
                        ' Example: "5" gives 5, "57" keeps "5" and gives 5, and "" or "x" gives 0.
                        numDaysWeekText = DbValueToString(cell.EditedFormattedValue)
                        ' Only the first character is kept; a blank or a non-digit counts as 0.
                        If numDaysWeekText.Length > 1 Then
                            numDaysWeekText = numDaysWeekText.Substring(0, 1)
                        End If
                        numdaysofweek = Val(numDaysWeekText)
                    End If

                    If cell.OwningColumn.Tag = "NumDays" Then
                        ' AllowThousands lets "1,200" parse as 1200. Text that fails to parse
                        ' becomes 0, which the query later sends as null.
                        If Long.TryParse(DbValueToString(cell.EditedFormattedValue), Globalization.NumberStyles.AllowThousands, Nothing, NumOfDays) Then
                            Dim sStartDate As String
                            sStartDate = DbValueToString(dgrid.Rows.Item(e.RowIndex).Cells("PhaseStartDate").FormattedValue)
                            If Not String.IsNullOrEmpty(sStartDate) Then

                                Dim startDate As Date = CDate(IIf(IsDate(sStartDate), CDate(sStartDate), Date.Now))
                                Dim numOfDaysStartDate As Integer
                                ' Caps the day count so an end date computed from the saved start
                                ' date stays below Date.MaxValue: the calendar days left are
                                ' scaled by days-per-week over 7, minus one. It uses the
                                ' days-per-week read so far in this loop, so it relies on the
                                ' NumDaysWeek column coming before NumDays in the row. A start
                                ' text that is not a date uses Date.Now for this cap.
                                numOfDaysStartDate = CInt(Date.MaxValue.Subtract(startDate).TotalDays * numdaysofweek / 7 - 1)
                                NumOfDays = Math.Min(NumOfDays, numOfDaysStartDate)
                            End If
                        Else
                            NumOfDays = 0
                        End If
                    End If

                    ' Picks the formula and target cell. Editing the end date recomputes NumDays
                    ' from the dates; editing any other phase column recomputes the end date.
                    ' dgcell2 ends as that target cell of the row.
                    If dgcell.OwningColumn.Tag = "PhaseEndDate" Then
                        calcString = WeekdaySensitiveNumDaysCalcString
                        If cell.OwningColumn.Tag = "NumDays" Then
                            dgcell2 = cell
                        End If
                    Else
                        calcString = WeekdaySensitiveEndDateCalcString
                        If cell.OwningColumn.Tag = "PhaseEndDate" Then
                            dgcell2 = cell
                        End If
                    End If
                Next

                ' Without a valid start date nothing in this block is recomputed or committed.
                If IsDate(startDateText) Then
                    ' When the row's first cell is DBNull, the value is computed locally with the
                    ' business-day helpers instead of the database formula. An edited end date
                    ' yields a day count only if it is itself a date. Otherwise an end date is
                    ' produced only when days-per-week is above 0, which also keeps
                    ' AddBusinessDays from dividing by zero.
                    If dgcell.OwningRow.Cells(0).Value Is DBNull.Value Then
                        ' This block of code handles the case where the user needs to edit both the StartDate 
                        '   and EndDate which would result in an error since the number of days is unknown.
                        If dgcell.OwningColumn.Tag = "PhaseEndDate" Then
                            If IsDate(endDateText) Then dgcell2.Value = GetBusinessDays(CDate(startDateText), numdaysofweek, CDate(endDateText))
                        ElseIf numdaysofweek > 0 Then
                            ' Calculate the EndDate based from a startDate 
                            dgcell2.Value = AddBusinessDays(CDate(startDateText), numdaysofweek, NumOfDays)
                        End If
                    Else
                        ' Placeholders become quoted yyyy/MM/dd literals, or null when blank. A
                        ' zero days-per-week or day count also becomes null; for example, 5 days a
                        ' week and 0 days give "5" and "null".
                        calcString = Replace(calcString, "[PhaseStartDate]", IIf(startDateText = "", "null", "'" & CDate(startDateText).ToString("yyyy/MM/dd") & "'"))
                        If IsDate(endDateText) Then calcString = Replace(calcString, "[PhaseEndDate]", IIf(endDateText = "", "null", "'" & CDate(endDateText).ToString("yyyy/MM/dd") & "'"))
                        calcString = Replace(calcString, "[NumDaysWeek]", IIf(numdaysofweek = 0, "null", CStr(numdaysofweek)))
                        calcString = Replace(calcString, "[NumDaysPhase]", IIf(NumOfDays = 0, "null", CStr(NumOfDays)))

                        Dim CalcCommand As String
                        ' Selecting the expression from a one-row derived table yields exactly one
                        ' row, whose calcresult goes into the target cell.
                        CalcCommand = "select " & calcString & " as calcresult from (select 0 as junk) as q"
                        queries.RunQuery(CalcCommand, udtActiveTable)
                        dgcell2.Value = udtActiveTable.Rows(0).Item("calcresult")
                    End If
                    ' This is where the new start date, end date is calculated
                    datagridhandling.CheckForTriggers(Nothing, True, dgcell2, Nothing, "")
                    ' After the target cell's own triggers run, the pending edit is committed with
                    ' the guard flag raised so the nested validation exits at once.
                    _committingPhaseDates = True
                    dgrid.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
                    _committingPhaseDates = False
                End If
            End If
        End If

        ' Editable combos pass the typed text to ExpandComboToIncludeValue before the commit, so a
        ' value outside the list can be stored. Other combos and cells only commit a dirty edit.
        If TypeOf dgcell Is DataGridViewComboBoxCell Then
            Dim dgc As DataGridViewComboBoxCell
            dgc = dgcell
            If dgc.Tag = "UserCanEdit" Then
                datagridhandling.ExpandComboToIncludeValue(dgc, e.FormattedValue)
            End If
            If dgrid.IsCurrentCellDirty Then dgrid.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
        Else
            If dgrid.IsCurrentCellDirty Then dgrid.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
        End If

        'find out which row we are working with
        If Not (Globals.gDisableFieldChanges) Then
            ' Scans gSubModule from index 1 for the entry whose table name after its first three
            ' characters equals the grid name after "DataGrid". For example, "tblLandUse" and
            ' "DataGridLandUse" both give "LandUse".
            For Row = 1 To UBound(gSubModule)
                If Mid(gSubModule(Row).DataTableName, 4) = Mid(dgrid.Name, 9) Then Exit For
            Next

            ' Resets the cascade bookkeeping so the call below begins as a new top-level cascade.
            gCascadeListProcessed = ""
            gCascadeListProcessedGroupings = ""
            gCascadeTopLevel = True
            ' Triggers fire only for a detected change, including one found by the fallback above.
            If DirtyCheck Then
                datagridhandling.CheckForTriggers(Nothing, True, dgcell, Nothing, "")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns the date of the numDays-th working day, counting startTime as day 1, where working
    ''' days are the first numOfDayPerWeek days of a Monday-based week (Monday 1 to Sunday 7). Zero
    ''' days returns the day before the start. A start on a non-working day moves to the next
    ''' Monday. Whole weeks add 7 days each, and the remainder skips the week's non-working days
    ''' when it runs past them. Example at 5 days a week: Thursday and 3 days gives 2 after the
    ''' decrement; 4 + 2 exceeds 5, so 2 + 2 days are added, giving Monday.
    ''' </summary>
    Private Function AddBusinessDays(startTime As Date, numOfDayPerWeek As Integer, numDays As Integer) As Date

        If numDays = 0 Then Return startTime.AddDays(-1)
        numDays = numDays - 1
        Dim numWeekDays As Integer = IIf(startTime.DayOfWeek = 0, 7, CInt(startTime.DayOfWeek))
        If numWeekDays > numOfDayPerWeek Then
            startTime = startTime.AddDays(7 - numWeekDays + 1)
        End If
        Dim outTime As Date = startTime.AddDays(Math.Floor(numDays / numOfDayPerWeek) * 7)
        Dim numweek As Integer = numDays Mod numOfDayPerWeek
        numWeekDays = IIf(outTime.DayOfWeek = 0, 7, CInt(outTime.DayOfWeek))

        If numWeekDays + numweek > numOfDayPerWeek Then numweek = numweek + (7 - numOfDayPerWeek)
        Return outTime.AddDays(numweek)

    End Function
    ''' <summary>
    ''' Counts working days from startTime to endDate inclusive under the same Monday-based rule. A
    ''' start on a non-working day moves to the next Monday, and an end on one moves back to the
    ''' last working day of its week. An end before the start gives 0 and equal dates give 1. Whole
    ''' weeks count numOfDaysPerWeek each and leftover days count in full. When the end's weekday
    ''' falls before the start's, the skipped days are subtracted. Example at 5 days a week,
    ''' Thursday to the next Tuesday: 5 calendar days, minus 2, plus 1, gives 4.
    ''' </summary>
    Private Function GetBusinessDays(startTime As Date, numOfDaysPerWeek As Integer, endDate As Date) As Integer
        Dim numWeekDays As Integer = IIf(startTime.DayOfWeek = 0, 7, CInt(startTime.DayOfWeek))
        If numWeekDays > numOfDaysPerWeek Then
            startTime = startTime.AddDays(7 - numWeekDays + 1)
        End If
        numWeekDays = IIf(endDate.DayOfWeek = 0, 7, CInt(endDate.DayOfWeek))
        If numWeekDays > numOfDaysPerWeek Then
            endDate = endDate.AddDays(0 - numWeekDays + numOfDaysPerWeek)
        End If
        If (endDate < startTime) Then
            Return 0
        End If
        If endDate = startTime Then Return 1
        Dim totalDays As Integer = endDate.Subtract(startTime).TotalDays
        Dim NumOfWeeks As Integer = Math.Max(Math.Floor(totalDays / 7) * numOfDaysPerWeek, 0) + (totalDays Mod 7)

        ' This compares the .NET DayOfWeek values, in which Sunday is 0, not the 1 to 7 numbering
        ' used above.
        NumOfWeeks = IIf(endDate.DayOfWeek < startTime.DayOfWeek, NumOfWeeks - (7 - numOfDaysPerWeek), NumOfWeeks)
        NumOfWeeks = NumOfWeeks + 1

        Return NumOfWeeks
    End Function
    ''' <summary>
    ''' On a conversion or formatting error the column is first marked dirty. An editable combo then
    ''' keeps its value by adding it to its list. Any other cell has its edit cancelled and is
    ''' cleared to DBNull. In every case the edit is committed and e.Cancel is set.
    ''' </summary>
    Private Sub DataGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles _
        DataGridLandUse.DataError, _
        DataGridApplianceMitigation.DataError, _
        DataGridConstEquipMitigation.DataError, _
        DataGridOffRoadEquipment.DataError, _
        DataGridOnRoadDust.DataError, _
        DataGridTripsAndVMT.DataError, _
        DataGridSolidWaste.DataError, _
        DataGridSequestration.DataError, _
        DataGridPollutants.DataError, _
        DataGridEnergyUse.DataError, _
        DataGridVehicleTrips.DataError, _
        DataGridVehicleEFAnnual.DataError, _
        DataGridVehicleEFSummer.DataError, _
        DataGridVehicleEFWinter.DataError, _
        DataGridWater.DataError, _
        DataGridDemolition.DataError, _
        DataGridGrading.DataError, _
        DataGridArchitecturalCoating.DataError, _
        DataGridFleetMix.DataError, _
        DataGridWoodstoves.DataError, _
        DataGridFireplaces.DataError, _
        DataGridStationaryGeneratorsPumpsEF.DataError, _
        DataGridStationaryGeneratorsPumpsUse.DataError, _
        DataGridStationaryBoilersEF.DataError, _
        DataGridStationaryUserDefined.DataError, _
        DataGridStationaryBoilersUse.DataError, _
        DataGridOperationalOffRoadEquipment.DataError, _
        DataGridLandUseChange.DataError, _
        DataGridConstructionPhase.DataError

        Dim dgrid As DataGridView
        Dim dgcell As DataGridViewCell
        Dim dgc As DataGridViewComboBoxCell
        dgrid = sender
        dgcell = dgrid.Rows(e.RowIndex).Cells(e.ColumnIndex)
        If InStr(1, gSubModule(Val(sender.tag)).DirtyFieldList + ",", "," & dgcell.OwningColumn.Tag & ",") = 0 And gSubModule(Val(sender.tag)).DirtyFieldList <> "All" Then
            gSubModule(Val(sender.tag)).DirtyFieldList = gSubModule(Val(sender.tag)).DirtyFieldList & "," & dgcell.OwningColumn.Tag
        End If
        If TypeOf dgcell Is DataGridViewComboBoxCell Then
            dgc = dgcell
            If dgc.Tag = "UserCanEdit" Then
                datagridhandling.ExpandComboToIncludeValue(dgc, dgc.Value)
            Else
                dgrid.CancelEdit()
                dgc.Value = DBNull.Value
            End If
        Else
            dgrid.CancelEdit()
            dgcell.Value = DBNull.Value
        End If
        dgrid.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
        e.Cancel = True
    End Sub

    Private Sub DataGrid_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles _
        DataGridLandUse.EditingControlShowing, _
        DataGridApplianceMitigation.EditingControlShowing, _
        DataGridConstEquipMitigation.EditingControlShowing, _
        DataGridOffRoadEquipment.EditingControlShowing, _
        DataGridOnRoadDust.EditingControlShowing, _
        DataGridTripsAndVMT.EditingControlShowing, _
        DataGridSolidWaste.EditingControlShowing, _
        DataGridSequestration.EditingControlShowing, _
        DataGridPollutants.EditingControlShowing, _
        DataGridEnergyUse.EditingControlShowing, _
        DataGridVehicleTrips.EditingControlShowing, _
        DataGridVehicleEFAnnual.EditingControlShowing, _
        DataGridVehicleEFSummer.EditingControlShowing, _
        DataGridVehicleEFWinter.EditingControlShowing, _
        DataGridWater.EditingControlShowing, _
        DataGridDemolition.EditingControlShowing, _
        DataGridGrading.EditingControlShowing, _
        DataGridArchitecturalCoating.EditingControlShowing, _
        DataGridFleetMix.EditingControlShowing, _
        DataGridWoodstoves.EditingControlShowing, _
        DataGridFireplaces.EditingControlShowing, _
        DataGridStationaryGeneratorsPumpsEF.EditingControlShowing, _
        DataGridStationaryGeneratorsPumpsUse.EditingControlShowing, _
        DataGridStationaryBoilersEF.EditingControlShowing, _
        DataGridStationaryUserDefined.EditingControlShowing, _
        DataGridStationaryBoilersUse.EditingControlShowing, _
        DataGridOperationalOffRoadEquipment.EditingControlShowing, _
        DataGridLandUseChange.EditingControlShowing, _
        DataGridConstructionPhase.EditingControlShowing
        ' allow editing of comboboxes
        Dim dgrid As DataGridView
        ' Combos tagged UserCanEdit get the DropDown style so the user can type a value that is
        ' not in the list; others keep their existing style.
        Dim dgc As DataGridViewComboBoxCell
        Dim cbx As DataGridViewComboBoxEditingControl
        dgrid = sender
        If TypeOf (e.Control) Is DataGridViewComboBoxEditingControl Then
            cbx = e.Control
            dgc = dgrid.CurrentCell
            If dgc.Tag = "UserCanEdit" Then
                cbx.DropDownStyle = ComboBoxStyle.DropDown
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switches the off-road equipment view to the chosen phase through ChangeToSubModule, using
    ''' the table name without "tbl". If that returns False, the previous text is put back with
    ''' gDisableFieldChanges raised, so handlers that check the flag, such as Field_Change, skip the
    ''' restore.
    ''' </summary>
    Private Sub cbxPhaseName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxPhaseNameOffRoadEquipment.SelectionChangeCommitted

        If gDisableFieldChanges Then Exit Sub
        Dim cbx As ComboBox
        Dim DataTable As String
        cbx = sender
        DataTable = Replace(gSubModule(gActiveSubModules(eSubModule.OffRoadEquipment)).DataTableName, "tbl", "")
        If Not ChangeToSubModule(DataTable, cbx.SelectedItem(cbx.DisplayMember), "") Then
            If Not String.IsNullOrEmpty(_previousPhaseName) Then
                gDisableFieldChanges = True
                cbxPhaseNameOffRoadEquipment.Text = _previousPhaseName
                gDisableFieldChanges = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Keeps the latest text so that a refused phase change can be undone.
    ''' </summary>
    Private Sub cbxPhaseName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxPhaseNameOffRoadEquipment.TextChanged
        _previousPhaseName = cbxPhaseNameOffRoadEquipment.Text
    End Sub

    ''' <summary>
    ''' These two buttons step backward and forward through the phases via ChangePhase.
    ''' </summary>
    Private Sub btnPreviousPhase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button63.Click
        ChangePhase(False)
    End Sub

    Private Sub btnNextPhase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button62.Click
        ChangePhase(True)
    End Sub
    ''' <summary>
    ''' Change handler for non-grid controls. The field name is the control name with "cbx", "txt"
    ''' and "chk" removed, so "txtProjectName" becomes "ProjectName", and it is marked dirty under
    ''' the same "All" rule as the grids. The control's own triggers then run, except for the
    ''' historical energy-use check box, which reruns triggers row by row in DataGridEnergyUse.
    ''' </summary>
    Public Sub Field_Change(ByVal sender As Object, ByVal e As EventArgs)

        If Globals.gDisableFieldChanges Then Exit Sub

        Dim dgcell As DataGridViewCell
        Dim dgrid As DataGridView
        Dim dgrow As DataGridViewRow
        Dim dgColumn As DataGridViewColumn

        If InStr(1, gSubModule(Val(sender.tag)).DirtyFieldList + ",", "," + Replace(Replace(Replace(sender.name, "cbx", ""), "txt", ""), "chk", "") + ",") = 0 And gSubModule(Val(sender.tag)).DirtyFieldList <> "All" Then
            gSubModule(Val(sender.tag)).DirtyFieldList = gSubModule(Val(sender.tag)).DirtyFieldList & "," & Replace(Replace(Replace(sender.name, "cbx", ""), "txt", ""), "chk", "")
        End If

        If sender.name = "chkUsingHistoricalEnergyUseData" Then
            dgrid = GetControlByName("DataGridEnergyUse")
            For Each dgColumn In dgrid.Columns
                If dgColumn.Tag = "EnergyUseLandUseSubType" Then
                    Exit For
                End If
            Next
            ' Each row's EnergyUseLandUseSubType cell triggers separately, with the cascade state
            ' reset before every row so each row starts its own top-level cascade.
            For Each dgrow In dgrid.Rows
                dgcell = dgrow.Cells(dgColumn.Index)
                gCascadeListProcessed = ""
                gCascadeListProcessedGroupings = ""
                gCascadeTopLevel = True
                datagridhandling.CheckForTriggers(gSubModule(Val(sender.tag)), True, dgcell, Nothing, "")
            Next

        Else
            gCascadeListProcessed = ""
            gCascadeListProcessedGroupings = ""
            gCascadeTopLevel = True
            datagridhandling.CheckForTriggers(gSubModule(Val(sender.tag)), True, Nothing, sender, "")


        End If

    End Sub

    Private Sub NextSubModule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ButtonProjectCharacteristicsNext.Click, _
        ButtonLandUseNext.Click, _
        Button2.Click, _
        Button12.Click, _
        Button17.Click, _
        Button33.Click, _
        Button37.Click, _
        Button52.Click, _
        Button54.Click, _
        Button58.Click, _
        Button56.Click, _
        Button60.Click, _
        Button64.Click, _
        Button83.Click, _
        Button92.Click, _
        Button71.Click, _
        Button78.Click, _
        Button97.Click, _
        Button102.Click, _
        Button107.Click, _
        Button112.Click, _
        Button135.Click, _
        Button148.Click, _
        Button153.Click, _
        Button160.Click, _
        Button171.Click, _
        Button183.Click, _
        Button164.Click, _
        Button178.Click, _
        Button151.Click, _
        Button140.Click, _
        ButtonFleetMixNext.Click, _
        ButtonStationaryGeneratorsPumpsUseNext.Click, _
        ButtonStationaryBoilersUseNext.Click, _
        ButtonStationaryUserDefinedNext.Click, _
        ButtonStationaryGeneratorsPumpsEFNext.Click, _
        ButtonStationaryBoilersEFNext.Click


        ' For the fleet mix button, CheckDataGridFleetMix must pass before any tab changes.
        If CType(sender, Button).Name.Equals("ButtonFleetMixNext") Then If Not CheckDataGridFleetMix() Then Exit Sub

        Dim CurTab As TabPage
        Dim TabCtrl1 As TabControl
        Dim TabCtrl2 As TabControl
        CurTab = CType(sender.parent, TabPage)
        TabCtrl1 = CType(CurTab.Parent, TabControl)
        TabCtrl2 = Nothing

        ' From the button's page, the loop climbs to the nearest tab control that still has a page
        ' after its selected one. It then selects that next page, first resetting any tab control
        ' matching the page's name to its first page.
        While True
            If TabCtrl1.SelectedIndex < TabCtrl1.TabPages.Count - 1 Then
                Dim intNext As Integer
                intNext = TabCtrl1.SelectedIndex + 1
                ' Two name forms are tried. "SubModuleLandUse" maps to "TabLandUse" here and to
                ' "SubTabLandUse" below, while "ModuleLandUse" maps to "xxxLandUse" and
                ' "TabLandUse". A found control is reset only if it is not the one being advanced.
                TabCtrl2 = GetControlByName(Replace(Replace(TabCtrl1.TabPages.Item(intNext).Name, "SubModule", "Tab"), "Module", "xxx"))
                If Not TabCtrl2 Is Nothing Then If TabCtrl2.Name <> TabCtrl1.Name Then TabCtrl2.SelectedIndex = 0
                TabCtrl2 = GetControlByName(Replace(TabCtrl1.TabPages.Item(intNext).Name, "Module", "Tab"))
                If Not TabCtrl2 Is Nothing Then If TabCtrl2.Name <> TabCtrl1.Name Then TabCtrl2.SelectedIndex = 0
                TabCtrl1.SelectedIndex = intNext
                Exit While
            Else
                ' On the last page, move up to the tab control that owns the page containing this
                ' one and try again there.
                CurTab = TabCtrl1.Parent
                TabCtrl1 = CType(CurTab.Parent, TabControl)

            End If
        End While
    End Sub


End Class
