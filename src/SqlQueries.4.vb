Partial Public Class SqlQueries

    Friend Function GetFieldsAffectedByDropDownQueryString(ByVal SubModule As udtSubModuleInfo, ByVal datafieldchanging As String, ByVal dropdowntypename As String, ByVal JustGettingDataField As Boolean) As String
        Dim j As Long
        Dim strFilter As String

        ' A DefaultMethodName such as "Constant=Rate" is 9 prefix characters plus a field name, so
        ' FieldNameForValue becomes "Rate", read from the submodule's own table. Prefixing
        ' DefaultValueGrouping with SubModuleID keeps each submodule's constants in a separate
        ' group. IsDropDown is 1 only for the field's own drop-down, not its default method.
        GetFieldsAffectedByDropDownQueryString = "select sysDropDownType.LookupFilter, sysDropDownType.SortFields, sysDropDownType.DDDisplayFormat, case when substring(smf.DefaultMethodName,1,9)='Constant=' then cast(smf.SubModuleID as nvarchar)+sysDropDownType.DefaultValueGrouping else sysDropDownType.DefaultValueGrouping end as DefaultValueGrouping, case when substring(smf.DefaultMethodName,1,9)='Constant=' then smf.DefaultMethodName else sysDropDownType.dropdowntypename end as dropdowntypename, case when substring(smf.DefaultMethodName,1,9)='Constant=' then sm.DataTableName else sysDropDownType.SourceTableName end as SourceTableName, case when substring(smf.DefaultMethodName,1,9)='Constant=' then substring(smf.DefaultMethodName,10,len(smf.DefaultMethodName)-9) else sysDropDownType.FieldNameForValue end as FieldNameForValue, case when sysDropDownType.DropDownTypeName = coalesce(smf.DropDownTypeName,'') then 1 else 0 end as IsDropDown, smf.DataFieldName, smf.UserCanOverride, smf.SubModuleID, smf.GridFieldOrder, smf.dropdowntypename as alwaysthedd "
        ' The seven slots pair with sysDropDownType.DataFieldName1..7. Each slot yields columns
        ' suffixed 1..7, and ControlType is B, DD or T by the same test used for ControlTypePrefix
        ' below.
        For j = 1 To 7
            GetFieldsAffectedByDropDownQueryString &= ",sm" & j & ".datatablename as datatablename" & j & ",vf" & j & ".datafieldname as datafieldname" & j & ",case when coalesce(vf" & j & ".defaultmethodname,'')='' then 0 else 1 end as DataFieldIsInDefaultTable" & j & ",indexfieldname" & j & ",vf" & j & ".datatype as datatype" & j & ",case when coalesce(vf" & j & ".datatype,'')='B' then 'B' when coalesce(vf" & j & ".dropdowntypename,'')<>'' then 'DD' else 'T' end as ControlType" & j & " "
        Next
        ' The 14 opening brackets balance the two closing brackets each of the seven slot joins
        ' appends. Change the slot count and this count must stay at 2 per slot.
        GetFieldsAffectedByDropDownQueryString &= "from " & StrDup(14, "(") & "((sysSubModuleFields as smf inner join sysDropDownType on sysDropDownType.DropDownTypeName = smf.DropDownTypeName or sysDropDownType.DropDownTypeName = case when substring(smf.DefaultMethodName,1,9)='Constant=' then 'Constant' else smf.DefaultMethodName end) left join sysSubModule as sm on sm.SubModuleID=smf.SubModuleID) "
        For j = 1 To 7
            GetFieldsAffectedByDropDownQueryString &= "left join sysSubModuleFields as vf" & j & " on vf" & j & ".DataFieldName=sysDropDownType.DataFieldName" & j & ") left join sysSubModule as sm" & j & " on vf" & j & ".SubModuleID=sm" & j & ".SubModuleID) "
        Next

        ' A drop-down name takes precedence over datafieldchanging.
        If dropdowntypename <> "" Then
            'Means user just selected an item in a combo box
            strFilter = "where sysDropDownType.dropdowntypename='" & Replace(dropdowntypename, "'", "''") & "' and smf.SubModuleID=" & SubModule.SubModuleID & " "
        ElseIf datafieldchanging = "" And SubModule.SubModuleID <> 0 Then
            'Matches DD dropdowns for all other available fields except key Module and datafieldchanging
            strFilter = "where (sm.SubModuleID=" & SubModule.SubModuleID & " " & "and smf.DataFieldName not in('" & Replace(Replace(Mid(gCascadeListProcessed, 2), "'", "''"), ",", "','") & "') " & IIf(SubModule.DirtyFieldList = "All", "", "and smf.DataFieldName in('" & Replace(Replace(Mid(SubModule.DirtyFieldList, 2), "'", "''"), ",", "','") & "')") & ") "
            ' A row also matches when any of its seven lookup fields belongs to this submodule.
            For j = 1 To 7
                strFilter = strFilter & "or (vf" & j & ".SubModuleID=" & SubModule.SubModuleID & " " & "and vf" & j & ".DataFieldName not in('" & Replace(Replace(Mid(gCascadeListProcessed, 2), "'", "''"), ",", "','") & "') " & IIf(SubModule.DirtyFieldList = "All", "", "and vf" & j & ".DataFieldName in('" & Replace(Replace(Mid(SubModule.DirtyFieldList, 2), "'", "''"), ",", "','") & "')") & ") "
            Next
        ElseIf datafieldchanging = "ConstantsOnly" Then
            ' This sentinel must be tested before the generic non-empty branches below, which
            ' would also match it.
            strFilter = "where sm.SubModuleID=" & SubModule.SubModuleID & " and substring(smf.DefaultMethodName,1,9)='Constant=' "
        ElseIf datafieldchanging <> "" And Not JustGettingDataField Then
            'Matches dropdowns that point to the current field for all other available fields
            strFilter = ""
            For j = 1 To 7
                strFilter = strFilter & "or vf" & j & ".DataFieldName='" & Replace(datafieldchanging, "'", "''") & "' "
            Next
            ' Mid from 4 strips the leading "or ".
            strFilter = "where " & Mid(strFilter, 4)
        ElseIf datafieldchanging <> "" And JustGettingDataField Then
            'Matches DDs whose DataFieldName is the current data field; this is used to get the subset of rows, then do a cascading refresh on the other matching fields above
            strFilter = "where smf.DataFieldName='" & Replace(datafieldchanging, "'", "''") & "' "
        Else
            ' With no drop-down, no field and SubModuleID 0, every row is returned.
            strFilter = ""
        End If

        GetFieldsAffectedByDropDownQueryString &= strFilter & "order by smf.SubModuleID,smf.DefaultGroupingOrder,smf.GridFieldOrder"

    End Function

    Friend Sub GetLookupValuesForDefaultOrDropDown(ByVal FieldInfoRow As DataRow, ByVal cell As DataGridViewCell,
                                                   ByVal rowgrid As DataGridViewRow, ByVal ForceTableLookup As Boolean, ByRef lookupvalues As String())
        Dim DatafieldValue As String
        Dim cellcomp As DataGridViewCell
        Dim UsedExistingValue As Boolean
        Dim j As Integer
        Dim i As Integer
        Dim strFields As String
        Dim old_datatablename As String
        Dim dt As New DataTable

        ' The characters after the 11-character "ChooseUnits" prefix are the only lookup value.
        If Left(FieldInfoRow("DropDownTypeName"), 11) = "ChooseUnits" Then
            ReDim lookupvalues(1)
            lookupvalues(1) = Mid(FieldInfoRow("DropDownTypeName"), 12)
        Else
            ' Slots 1..7 are used and index 0 stays empty.
            ReDim lookupvalues(7)
            j = 1
            'j increments over the attached tables joined to the default table
            Do

                ' Slots are filled from 1 up, so the first empty field name ends the list.
                If DbValueToString(FieldInfoRow("datafieldname" & j)) = "" Then
                    Exit Do ' There are no more lookup tables
                End If

                If Not cell Is Nothing Then
                    ' The row Tag holds the table the grid row came from. Without a cell, the
                    ' table is compared with itself, so only the active-submodule table test
                    ' applies.
                    old_datatablename = rowgrid.Tag
                Else
                    old_datatablename = DbValueToString(FieldInfoRow("datatablename" & j))
                End If

                UsedExistingValue = False
                If Not ForceTableLookup Then
                    'Try to reference existing visible value first if possible
                    For i = 1 To UBound(gActiveSubModules)
                        'Check if this is the same table from which we got the defaults
                        'Same table if: table for default matches table being checked
                        '               and default table matches original table for which we are getting the defaults
                        '               or this table has a phase or land use field which matches this property
                        '               or this is the project characteristics table and the historical energy use field
                        If (DbValueToString(FieldInfoRow("datatablename" & j)) = gSubModule(gActiveSubModules(i)).DataTableName And
                            old_datatablename = DbValueToString(FieldInfoRow("datatablename" & j))) _
                         Or gSubModule(gActiveSubModules(i)).RequiresPhase And FieldInfoRow("datafieldname" & j) = "PhaseType" _
                         Or gSubModule(gActiveSubModules(i)).RequiresLandUse And FieldInfoRow("datafieldname" & j) = "LandUseType" _
                         Or gSubModule(gActiveSubModules(i)).DataTableName = "tblProjectCharacteristics" And FieldInfoRow("datafieldname" & j) = "UsingHistoricalEnergyUseData" Then
                            ' This field is always read from the form control, never from a grid
                            ' cell.
                            If Not cell Is Nothing And FieldInfoRow("datafieldname" & j) <> "UsingHistoricalEnergyUseData" Then
                                DatafieldValue = ""
                                For Each cellcomp In rowgrid.Cells
                                    ' Check if field name matches name of the lookup field
                                    If cellcomp.OwningColumn.Tag = FieldInfoRow("datafieldname" & j) Then
                                        ' This commits a pending edit so Value holds what the user
                                        ' just typed. Shared rows have Index -1 and are not
                                        ' committed.
                                        If rowgrid.Index >= 0 AndAlso cellcomp.DataGridView.IsCurrentCellDirty Then
                                            cellcomp.DataGridView.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
                                        End If
                                        DatafieldValue = DbValueToString(cellcomp.Value)
                                        Exit For
                                    End If
                                Next
                                lookupvalues(j) = queries.FormatForDBEntry(DatafieldValue, DbValueToString(FieldInfoRow("datatype" & j)), "", "", False)
                                ' The loop does not stop here, so a later matching active
                                ' submodule overwrites this value.
                                UsedExistingValue = True
                            ElseIf Not gSubModule(gActiveSubModules(i)).HasLineID Then
                                'It is the module source of the defaults,
                                '    and the field is not in a grid
                                'so lookup the field value directly from the location gui
                                DatafieldValue = frmMain.GetControlValueByName(DbValueToString(FieldInfoRow("datafieldname" & j)), DbValueToString(FieldInfoRow("ControlType" & j)))
                                lookupvalues(j) = queries.FormatForDBEntry(DatafieldValue, DbValueToString(FieldInfoRow("datatype" & j)), "", "", False)
                                UsedExistingValue = True
                                'end if grid cell
                            End If
                            'end if we found it
                        End If
                        'end loop over all open declared module submodules
                    Next
                End If
                'end if not forcetablelookup

                If Not UsedExistingValue Then
                    'derive this value from the constant or the existing table lookup
                    strFields = ""
                    ' One query covers every slot on the same table and is run only at the first
                    ' such slot. Later slots on that table find an earlier match, exit, and leave
                    ' strFields empty.
                    For i = 1 To 7
                        If DbValueToString(FieldInfoRow("datatablename" & j)) = DbValueToString(FieldInfoRow("datatablename" & i)) Then
                            If i < j Then Exit For 'No need to select the same table twice
                            strFields = strFields & ",[" & FieldInfoRow("datafieldname" & i) & "]"
                        End If
                    Next
                    If strFields <> "" Then
                        strFields = "select " & Mid(strFields, 2) & " from " & FieldInfoRow("datatablename" & j) & " " &
                            "order by " & Mid(strFields, 2)
                        queries.RunQuery(strFields, dt)
                        For i = 1 To 7
                            If DbValueToString(FieldInfoRow("datatablename" & j)) = DbValueToString(FieldInfoRow("datatablename" & i)) Then
                                ' Only a single-row table counts as a constant. Otherwise the slot
                                ' holds the bracketed column name, e.g. "[PhaseType]", for use as
                                ' a column reference.
                                If dt.Rows.Count = 1 Then
                                    'Only fill if we found a constant
                                    lookupvalues(i) = queries.FormatForDBEntry(DbValueToString(dt.Rows(0).Item(DbValueToString(FieldInfoRow("datafieldname" & i)))), FieldInfoRow("datatype" & i), "", "", False)
                                Else
                                    lookupvalues(i) = "[" & FieldInfoRow("datafieldname" & i) & "]"
                                End If
                            End If
                        Next
                    End If
                End If
                j += 1
            Loop While j <= 7
            ' This trims to the last slot filled. Three slots end the loop at j=4, leaving indexes
            ' 0..3.
            ReDim Preserve lookupvalues(j - 1)
        End If

    End Sub

    Friend Function GetOnScreenDropDownsAndDefaultsQueryString(ByVal dropdowntypename As String)
        Dim i As Long
        ' Starting the list with 0 keeps in() valid when no submodule is active, e.g. "0,3,5".
        GetOnScreenDropDownsAndDefaultsQueryString = "0"
        For i = 1 To UBound(gActiveSubModules)
            GetOnScreenDropDownsAndDefaultsQueryString = GetOnScreenDropDownsAndDefaultsQueryString & "," & gSubModule(gActiveSubModules(i)).SubModuleID
        Next
        ' This matches fields whose drop-down or default method is the given name. chk, cbx and
        ' txt follow the same rule as ControlType.
        GetOnScreenDropDownsAndDefaultsQueryString = "select SubModuleID,DataFieldName,DropDownTypeName,DefaultMethodName,ForceDefaultValue," &
            "case when coalesce(datatype,'')='B' then 'chk' when coalesce(dropdowntypename,'')<>'' then 'cbx' else 'txt' end as ControlTypePrefix" &
            " from sysSubModuleFields where (DropDownTypeName='" & Replace(dropdowntypename, "'", "''") &
            "' or DefaultMethodName='" & Replace(dropdowntypename, "'", "''") & "') and SubModuleID in(" & GetOnScreenDropDownsAndDefaultsQueryString & ")"
    End Function

End Class
