' Handles the shared "use default" buttons and the cell clicks of the data grids. The default
' handler works out which field or grid column had focus last from the globals gLastCellFocus and
' gLastControlFocus. It asks the user how much to reset, then walks every active submodule in
' gActiveSubModules. For each chosen value it runs a query for the affected fields and pushes the
' default through datagridhandling.PutValueInCell, CheckHighlight and, unless the whole page is
' reset, CheckForTriggers. The cell-click handler maps a grid back to its submodule and hands the
' row to ReloadGrid when a forced-combobox column holds a plain cell.
Imports Breeze.Common.Logging

Partial Public Class frmMain
    Inherits Form

#Region "Buttons and Controls"

    ''' <summary>
    ''' One handler serves every default button; what it resets depends on the focus globals and on
    ''' the user's answers, not on which button was pressed.
    ''' </summary>
    Private Sub btnDefault_Click(sender As Object, e As EventArgs) Handles Button6.Click,
        Button47.Click, Button45.Click, Button30.Click, Button20.Click, Button7.Click, Button35.Click,
        Button32.Click, Button96.Click, Button91.Click, Button48.Click, Button68.Click, Button116.Click,
        Button111.Click, Button106.Click, Button101.Click, Button150.Click, Button50.Click, Button70.Click,
        Button77.Click, Button139.Click, Button173.Click, Button144.Click, Button170.Click, ButtonFleetMixDefault.Click, ButtonStationaryGeneratorsPumpsUseDefault.Click, ButtonStationaryBoilersUseDefault.Click, ButtonStationaryUserDefinedDefault.Click, ButtonStationaryGeneratorsPumpsEFDefault.Click, ButtonStationaryBoilersEFDefault.Click
        Dim i As Button, cc As DataGridViewCell, colchange As DataGridViewColumn, colalways As DataGridViewColumn
        Dim tpTab As TabPage, dgGrid As DataGridView, cc2 As DataGridViewCell, jj As Integer, jjfound As Boolean = False
        Dim vDefCtrlName As String, vCellvalue As String, kk As Integer, vRowIndex As Integer, vColindex As Long, vSubModuleIndex As Long
        Dim vDefListLoadChild As New DataTable, vDefControlNames As String(), vDefIndex As Long, vDefFieldName As String, vCtrlDefault As Control, vCtrlValue As Control = Nothing
        Dim vRow As DataRow, dgrowChange As DataGridViewRow
        Dim vCtrlValueNew As Control, vDDList As String() = Nothing
        Dim vChooseDefAppliedOptions As Boolean = False, vOKWillResetAll As Boolean
        Dim vDefaultAllCriteria As Boolean, m As Integer

        ' The sender is kept as a Button so that its parent can be compared with the focused
        ' field's tab further down.
        i = sender
        Try
            ' A focused grid cell takes priority over a focused standalone control. The grid's
            ' parent is either the tab page itself or a container one level below it.
            If gLastCellFocus IsNot Nothing Then
                dgGrid = gLastCellFocus.DataGridView
                If TypeOf dgGrid.Parent Is TabPage Then
                    tpTab = CType(dgGrid.Parent, TabPage)
                Else
                    tpTab = CType(dgGrid.Parent.Parent, TabPage)
                End If
                jj = gLastCellFocus.ColumnIndex
                vRowIndex = gLastCellFocus.RowIndex
                ' A value column's Tag holds its field name, and its companion default column is
                ' tagged "Default" plus that name. kk becomes the index of that default column and
                ' is used later to narrow a column or single-cell reset.
                vDefCtrlName = dgGrid.Columns(jj).Tag
                dgrowChange = dgGrid.Rows(CType(gLastCellFocus.RowIndex, Integer))
                For Each colalways In dgGrid.Columns
                    If colalways.Tag = "Default" & vDefCtrlName Then
                        kk = colalways.Index
                        jjfound = True
                        Exit For
                    End If
                Next
            ElseIf gLastControlFocus IsNot Nothing Then
                ' For standalone controls the first three characters are a type prefix. For
                ' example, cbxArea gives the field "Area" and looks up txtDefaultArea; jjfound is
                ' set only if that control exists.
                tpTab = sender.parent
                vDefCtrlName = Mid(gLastControlFocus.Name, 4)
                vCtrlValue = GetControlByName(Replace(Mid(gLastControlFocus.Name, 1, 3), "cbx", "txt") & "Default" & vDefCtrlName)
                If vCtrlValue IsNot Nothing Then
                    jjfound = True
                End If
            End If
        Catch Ex As Exception
            ' tpTab is still Nothing here if the exception came before it was assigned.
            If tpTab Is Nothing Then MsgBox("Could not get tab context")
            Logger.Log(LoggerType.Error, "Error in btnDefault_Click.", Ex)
            Exit Sub
        End Try

        ' jjfound is cleared and set again only when the pressed button sits on the focused
        ' field's tab and an active submodule's table matches that tab or grid.
        If jjfound Then
            jjfound = False
            If i.Parent.Name = tpTab.Name Then
                'find subpage
                Dim vTabName As String = Replace(Replace(tpTab.Name, "SubModule", ""), "Module", "")
                For vSubModuleIndex = 1 To UBound(gActiveSubModules)
                    If Replace(gSubModule(gActiveSubModules(vSubModuleIndex)).DataTableName, "tbl", "") = vTabName Then
                        jjfound = True
                    End If
                    If dgGrid IsNot Nothing Then
                        If Replace(gSubModule(gActiveSubModules(vSubModuleIndex)).DataTableName, "tbl", "") = Replace(dgGrid.Name, "DataGrid", "") Then
                            ' vColindex stores the position within gActiveSubModules, not the
                            ' submodule number, because the main loop below compares it with its
                            ' own loop index.
                            vColindex = vSubModuleIndex
                            jjfound = True
                        End If
                    End If
                Next
            End If
        End If

        If Not jjfound Then
            ' Without a known field only a full-page reset is offered. Cancel leaves all three
            ' reset flags False, so the loop below changes nothing.
            m = MsgBox("CalEEMod cannot tell what fields you are trying to change to default.  To change all the values on this page to defaults, press 'OK'.", vbOKCancel, )
            vDefaultAllCriteria = (m = vbOK)
        Else
            ' Yes resets the whole page, No resets only the focused value, and Cancel resets
            ' nothing.
            m = MsgBox("Select Yes if you want to change all values on this page to defaults.  Select No if you only want to change the value in the last field you were in to a default value." &
                   IIf(gLastCellFocus IsNot Nothing, "Answer Yes for a second dialog about column options", ""), vbYesNoCancel, )
            vDefaultAllCriteria = (m = vbYes)
            vOKWillResetAll = (m = vbNo)
            vChooseDefAppliedOptions = False
            If vDefaultAllCriteria And (gLastCellFocus IsNot Nothing) Then 'full page or full column?
                ' Second choice for grids: Yes keeps the full-page reset, No limits it to the
                ' focused column, and Cancel clears both flags so nothing is reset.
                m = MsgBox("Change columns and other values on this page to defaults?  Select No if you only want to change values in the last column you were in to defaults.", vbYesNoCancel)
                vDefaultAllCriteria = (m = vbYes)
                vChooseDefAppliedOptions = (m = vbNo)
            End If
        End If
        ' The cascade globals are cleared before any value changes, so the state shared with the
        ' trigger and cascade helpers starts empty for this click.
        gCascadeListProcessed = ""
        gCascadeListProcessedGroupings = ""
        gCascadeTopLevel = True

        ' The form is repainted after the dialogs, and the wait cursor is shown until the loop
        ' finishes.
        Me.Refresh()
        Cursor.Current = Cursors.WaitCursor
        For vSubModuleIndex = 1 To UBound(gActiveSubModules)
            ' The first active submodule is skipped when it is submodule 1 and the second active
            ' entry is not submodule 2.
            If vSubModuleIndex = 1 AndAlso gActiveSubModules(vSubModuleIndex) = 1 AndAlso gActiveSubModules(2) <> 2 Then
            Else
                If gSubModule(gActiveSubModules(vSubModuleIndex)).HasLineID Then
                    ' Seasonal submodules pick the grid for the current season: "A" gives 1, "S"
                    ' gives 2, anything else gives 3. Non-seasonal submodules always use grid 1.
                    dgGrid = gSubModule(gActiveSubModules(vSubModuleIndex)).DataGrid(CType(IIf(gSubModule(gActiveSubModules(vSubModuleIndex)).RequiresSeason, IIf(gSeason = "A", 1, IIf(gSeason = "S", 2, 3)), 1), Integer))
                    For Each colalways In dgGrid.Columns
                        If InStr(1, CStr(colalways.Tag), "Default") Then
                            For Each colchange In dgGrid.Columns
                                If colchange.Tag = Replace(colalways.Tag, "Default", "") Then
                                    ' Each value column is paired with its "Default"-tagged
                                    ' column, and every existing row is visited; the new-row
                                    ' placeholder is skipped.
                                    For Each dgrowChange In dgGrid.Rows
                                        If Not dgrowChange.IsNewRow Then
                                            ' The row Tag is set to the table name. For example,
                                            ' DataGridVehicleEFSummer gives tblVehicleEF.
                                            dgrowChange.Tag = "tbl" & Replace(Replace(Replace(Replace(dgGrid.Name, "DataGrid", ""), "Annual", ""), "Summer", ""), "Winter", "")
                                            ' And binds tighter than Or. The test therefore means:
                                            ' the whole page, or this default column in the chosen
                                            ' submodule, or this default column in the focused row
                                            ' of the chosen submodule.
                                            If vDefaultAllCriteria Or vChooseDefAppliedOptions And kk = colalways.Index And vSubModuleIndex = vColindex Or
                                            vOKWillResetAll And kk = colalways.Index And vRowIndex = dgrowChange.Index And vSubModuleIndex = vColindex Then
                                                kk = colalways.Index
                                                jj = colchange.Index
                                                ' The value read from the default column is passed
                                                ' to PutValueInCell, while the target cell cc is the
                                                ' value column jj.
                                                vCellvalue = DbValueToString(dgrowChange.Cells(kk).Value)
                                                ' Builds and runs a query for the fields affected by
                                                ' this column's tag. Each returned row drives one
                                                ' PutValueInCell call; rows with IsDropDown = 1 also
                                                ' pass their alwaysthedd value.
                                                vDefFieldName = queries.GetFieldsAffectedByDropDownQueryString(gSubModule(gActiveSubModules(vSubModuleIndex)), colchange.Tag, "", True)
                                                queries.RunQuery(vDefFieldName, vDefListLoadChild)
                                                For Each vRow In vDefListLoadChild.Rows
                                                    cc = dgrowChange.Cells(jj)
                                                    cc2 = Nothing
                                                    vCtrlValueNew = Nothing
                                                    queries.GetLookupValuesForDefaultOrDropDown(vRow, cc, dgrowChange, False, vDDList)
                                                    datagridhandling.PutValueInCell(gSubModule(gActiveSubModules(vSubModuleIndex)), gActiveSubModules(vSubModuleIndex), True, cc, dgrowChange, Nothing,
                                                                                IIf(vRow.Item("IsDropDown") = 1, DbValueToString(vRow.Item("alwaysthedd")), ""), vDDList, colchange.Tag, "", DbValueToBoolean(vRow.Item("UserCanOverride")),
                                                                                vCellvalue, True, cc2, vCtrlValueNew)
                                                    datagridhandling.CheckHighlight(cc2, Nothing)
                                                    ' Triggers are fired only for column or single-value
                                                    ' resets; a full-page reset sets every value
                                                    ' directly and skips them.
                                                    If Not vDefaultAllCriteria Then datagridhandling.CheckForTriggers(gSubModule(gActiveSubModules(vSubModuleIndex)), True, cc2, vCtrlValueNew, colchange.Tag)
                                                Next
                                            End If
                                        End If
                                    Next
                                End If
                            Next
                        End If
                    Next
                Else
                    ' Submodules without line IDs use standalone controls. Their default control
                    ' names are listed and walked from index 1, matching the 1-based use of the
                    ' other arrays here.
                    queries.GetListOfDefaultControlNames(gSubModule(gActiveSubModules(vSubModuleIndex)).DataTableName, vDefControlNames)
                    For vDefIndex = 1 To UBound(vDefControlNames)
                        ' Dropping "Default" gives the control passed to PutValueInCell, and
                        ' swapping "cbx" for "txt" gives the control whose value is read.
                        vCtrlDefault = GetControlByName(Replace(vDefControlNames(vDefIndex), "Default", ""))
                        vCtrlValue = GetControlByName(Replace(vDefControlNames(vDefIndex), "cbx", "txt"))
                        ' Comparisons bind before And, so this is a full-page reset, or a
                        ' single-value reset whose field name (the name after the 3-character
                        ' prefix) equals the focused control's.
                        If vDefaultAllCriteria Or vOKWillResetAll And vDefCtrlName = Mid(vCtrlDefault.Name, 4) Then
                            vDefCtrlName = Mid(vCtrlDefault.Name, 4)
                            ' A "chk" prefix reads the value as type "B"; every other prefix reads
                            ' it as "T".
                            vCellvalue = GetControlValueByName(Mid(CStr(vCtrlValue.Name), 4), IIf(Mid(vCtrlDefault.Name, 1, 3) = "chk", "B", "T"))
                            vDefFieldName = queries.GetFieldsAffectedByDropDownQueryString(gSubModule(gActiveSubModules(vSubModuleIndex)), vDefCtrlName, "", True)
                            queries.RunQuery(vDefFieldName, vDefListLoadChild)
                            For Each vRow In vDefListLoadChild.Rows
                                cc2 = Nothing
                                vCtrlValueNew = Nothing
                                queries.GetLookupValuesForDefaultOrDropDown(vRow, Nothing, Nothing, False, vDDList)
                                datagridhandling.PutValueInCell(gSubModule(gActiveSubModules(vSubModuleIndex)), gActiveSubModules(vSubModuleIndex), True, Nothing, Nothing,
                                                                                vCtrlDefault,
                                                                                IIf(vRow.Item("IsDropDown") = 1, DbValueToString(vRow.Item("alwaysthedd")), ""), vDDList,
                                                                                vDefCtrlName,
                                                                                Mid(CStr(vCtrlDefault.Name), 1, 3), DbValueToBoolean(vRow.Item("UserCanOverride")),
                                                                                vCellvalue, True, cc2, vCtrlValueNew)

                                datagridhandling.CheckHighlight(Nothing, vCtrlValueNew)
                                If Not vDefaultAllCriteria Then datagridhandling.CheckForTriggers(gSubModule(gActiveSubModules(vSubModuleIndex)), True, cc2, vCtrlValueNew, Mid(CStr(vCtrlDefault.Name), 4))

                            Next
                        End If
                    Next
                End If
            End If
        Next
        Cursor.Current = Cursors.Arrow

    End Sub
    ''' <summary>
    ''' Shared CellClick handler for all grids that checks whether the clicked cell needs its row
    ''' reloaded.
    ''' </summary>
    Private Sub DataGrid_CellClick(ByVal sender As Object, e As DataGridViewCellEventArgs) Handles DataGridPollutants.CellClick, DataGridVehicleTrips.CellClick,
                DataGridEnergyUse.CellClick, DataGridWater.CellClick, DataGridFireplaces.CellClick, DataGridWoodstoves.CellClick,
                DataGridArchitecturalCoating.CellClick, DataGridVehicleEFAnnual.CellClick, DataGridVehicleEFSummer.CellClick, DataGridVehicleEFWinter.CellClick,
                DataGridSolidWaste.CellClick, DataGridConstructionPhase.CellClick, DataGridOnRoadDust.CellClick, DataGridOffRoadEquipment.CellClick,
                DataGridDemolition.CellClick, DataGridGrading.CellClick, DataGridApplianceMitigation.CellClick, DataGridConstEquipMitigation.CellClick,
                DataGridLandUseChange.CellClick, DataGridSequestration.CellClick, DataGridOperationalOffRoadEquipment.CellClick, DataGridTripsAndVMT.CellClick,
                DataGridFleetMix.CellClick, DataGridStationaryGeneratorsPumpsUse.CellClick, DataGridStationaryBoilersUse.CellClick, DataGridStationaryUserDefined.CellClick, DataGridStationaryGeneratorsPumpsEF.CellClick, DataGridStationaryBoilersEF.CellClick, DataGridLandUse.CellClick
        Dim dg As DataGridView = sender, j As Long
        For j = 1 To UBound(gActiveSubModules)
            ' Season suffixes and "DataGrid" are stripped from the grid name to find its
            ' submodule. With no match the loop ends with j one past the upper bound.
            If Replace(gSubModule(gActiveSubModules(j)).DataTableName, "tbl", "") = Replace(Replace(Replace(Replace(sender.name, "DataGrid", ""), "Summer", ""), "Winter", ""), "Annual", "") Then Exit For
        Next
        If j > UBound(gActiveSubModules) Then MsgBox("error e422318txt8524af2adf52622ff7b1a69")
        ' Header-row and row-header clicks report a negative index and are ignored.
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' ForceComboboxColumns is indexed by column. If a flagged column's cell is neither a
            ' combo box nor a calendar cell, the row is passed to ReloadGrid.
            If gSubModule(gActiveSubModules(j)).ForceComboboxColumns(e.ColumnIndex) Then
                If Not TypeOf sender.rows(e.RowIndex).cells(e.ColumnIndex) Is DataGridViewComboBoxCell And Not TypeOf sender.rows(e.RowIndex).cells(e.ColumnIndex) Is CalendarCell Then
                    datagridhandling.ReloadGrid(gSubModule(gActiveSubModules(j)), dg.Rows(e.RowIndex))
                End If
            End If
        End If
    End Sub


#End Region

End Class
