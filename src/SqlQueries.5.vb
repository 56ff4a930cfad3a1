' Builds, for each default-value lookup described by a drop-down info row, a
' udtDefaultValueLookupStrings entry of SQL fragments that refer to
' clcDefaultLookupSourceScratchTable, clcDefaultLookupDestScratchTable, the data tables and their
' def tables. For each lookup row it queries the submodule fields whose default method matches,
' skips fields already handled, and derives value expressions, joins, scratch-column lists,
' filters and new-row conditions from the global gSubModule table and the forcing globals. Up to
' seven key columns per lookup row map to scratch columns FieldValue1 to FieldValue7. A new entry
' is folded into the one before it when every structural fragment matches, so adjacent fields that
' share one lookup get numbered LookupValue columns in a single entry.
Option Strict Off
Option Explicit On

Partial Public Class SqlQueries
	
	''' <summary>
	''' ddinforow and lookupvalues are read from index 1; element 0 is ignored. lookupvalues is
	''' indexed by key slot (1 to 7) only, so the same values are used for every lookup row.
	''' deflookupstrings is cleared to a single unused element 0, and entries are appended from
	''' index 1. With DoAllSubModules False, fields of the currently active submodules are left out,
	''' so only the other submodules get entries.
	''' </summary>
	Friend Sub GetOffScreenDefaultValueLookupStrings(ByVal DoAllSubModules As Boolean, ByVal ddinforow() As DataRow, ByVal lookupvalues() As String, ByRef deflookupstrings() As udtDefaultValueLookupStrings)
		Dim iCtr As Long
		Dim sFieldNames As String
		Dim defdatatable As DataTable
		Dim defdatatable2 As DataTable
		Dim strSQL As String
		Dim cdfrow As DataRow
		Dim fldctr As Long
		Dim lctr2 As Long
		Dim lctr3 As Long
		Dim datafieldnamewithjoins As String
		Dim tmpstr As String
		Dim sDontIncludeThese As String
		Dim sSubModuleList As String
		Dim sTmpStr2 As String
		Dim sLandUseTable As String
		Dim sMitigationTable As String
		Dim iAddedOutputFieldCount As Long
		
		' Both tables are reused for every query below. defdatatable holds the matching submodule
		' fields, and defdatatable2 is used only for row counts.
		defdatatable = New DataTable
		defdatatable2 = New DataTable
		
		'as we do the code, add the variables to a list and dim the list
		sDontIncludeThese = ",PhaseNumber,Season,AreaCoatingYear,TotalLotAcreage,WorkerTripFactor,DemolitionTons,PhaseStartDate,PhaseType,LandUseType,LandUseSubType,ProjectSetting,FireplacesLandUseSubType,WoodstovesLandUseSubType,EMFAC_ID,VehicleTripsLandUseSubType,WaterLandUseSubType,EnergyUseLandUseSubType,SolidWasteLandUseSubType,OffRoadEquipmentType,ConstMitigationEquipmentType,DemolitionSizeMetric,MaterialImported,OffRoadEquipmentUnitAmount,"
		' Comma list for the SQL "not in" clause. It always holds 0, and it also holds each active
		' submodule ID when DoAllSubModules is False, for example "0,3,7".
		sSubModuleList = "0"
		If DoAllSubModules = False Then
			For fldctr = 1 To UBound(gActiveSubModules)
				sSubModuleList = sSubModuleList & "," & gSubModule(gActiveSubModules(fldctr)).SubModuleID
			Next fldctr
		End If
		
		' fldctr is the index of the last filled entry, and it drops back by one after each merge.
		' iAddedOutputFieldCount numbers the merged LookupValue aliases across the whole run.
		' sFieldNames is a comma-prefixed list of every field already claimed, either as a target
		' or as a key written back.
		fldctr = 0
		iAddedOutputFieldCount = 0
		sFieldNames = ""
		ReDim deflookupstrings(0)
		For iCtr = 1 To UBound(ddinforow)
			' Method names of the form "Constant=..." are matched to the drop-down type
			' 'Constant'. The drop-down type name is quoted with doubled single quotes. When the
			' row's grouping ends in "Constant", only that row's own submodule is searched. The
			' ORDER BY matters, because only consecutive entries can be merged at the end of the
			' loop.
			strSQL = "select DataFieldName,DataTableName,DataType,DefaultValueGrouping,ForceDefaultValue from " & "(sysSubModuleFields left join sysSubModule on sysSubModule.SubModuleID=sysSubModuleFields.SubModuleID) left join sysDropDownType on " & "sysDropDownType.DropDownTypeName = case when substring(sysSubModuleFields.DefaultMethodName,1,9)='Constant=' then 'Constant' else sysSubModuleFields.DefaultMethodName end where " & "(sysSubModuleFields.DefaultMethodName ='" & Replace(DbValueToString(ddinforow(iCtr).Item("dropdowntypename")), "'", "''") & "' " & IIf(Right(DbValueToString(ddinforow(iCtr).Item("DefaultValueGrouping")), 8) = "Constant", "and sysSubModuleFields.SubModuleID=" & ddinforow(iCtr).Item("SubModuleID"), "") & ") " & "and sysSubModuleFields.SubModuleID not in(" & sSubModuleList & ") " & "order by sysSubModuleFields.SubModuleID,sysSubModuleFields.GridFieldOrder,DefaultValueGrouping"
			queries.RunQuery(strSQL, defdatatable)
			For Each cdfrow In defdatatable.Rows
				' Delimited containment test. With sFieldNames ",A,B", the search is ",A,B," for
				' ",B,", so B is skipped and a field named AB is not. The first lookup row that
				' yields a field wins, and later rows naming it are ignored.
				If InStr(1, sFieldNames & ",", "," & cdfrow.Item("datafieldname") & ",") = 0 Then
					sFieldNames = sFieldNames & "," & cdfrow.Item("DataFieldName")
					fldctr = fldctr + 1
					ReDim Preserve deflookupstrings(fldctr)
					deflookupstrings(fldctr).DestTableName = cdfrow.Item("datatablename")
					deflookupstrings(fldctr).LookupTableName = ddinforow(iCtr).Item("sourcetablename")
					deflookupstrings(fldctr).FieldForValue = ddinforow(iCtr).Item("fieldnameforvalue")
					' The two placeholder tokens are swapped for the weekday-sensitive calculation
					' strings before any other rewriting of the expression.
					deflookupstrings(fldctr).FieldForValue = Replace(deflookupstrings(fldctr).FieldForValue, "SpecialCaseGetNumDays", WeekdaySensitiveNumDaysCalcString)
					deflookupstrings(fldctr).FieldForValue = Replace(deflookupstrings(fldctr).FieldForValue, "SpecialCaseGetEndDate", WeekdaySensitiveEndDateCalcString)
					deflookupstrings(fldctr).DefaultValueGrouping = DbValueToString(ddinforow(iCtr).Item("defaultvaluegrouping"))
					' An empty grouping falls back to the drop-down type name, so the merge test
					' below always compares a non-empty grouping when one of the two is set.
					If deflookupstrings(fldctr).DefaultValueGrouping = "" Then deflookupstrings(fldctr).DefaultValueGrouping = DbValueToString(ddinforow(iCtr).Item("dropdowntypename"))
					' A field is listed as forced if its ForceDefaultValue flag is set, or if a
					' force-all source table is set and is a different table from this
					' destination.
					If DbValueToBoolean(cdfrow.Item("forcedefaultvalue")) Or (gForcingAllDefaultsSourceTable <> "" And gForcingAllDefaultsSourceTable <> deflookupstrings(fldctr).DestTableName) Then
						deflookupstrings(fldctr).ForceDefaultFields = deflookupstrings(fldctr).ForceDefaultFields & ",[" & cdfrow.Item("datafieldname") & "]"
					ElseIf gForcingTripCountDefaultsSourceTable <> "" AndAlso (((gForcingTripCountDefaultsSourceTable = "tblGrading") Or (gForcingTripCountDefaultsSourceTable = "tblDemolition")) And cdfrow.Item("datafieldname") = "HaulingTripNumber" Or ((gForcingTripCountDefaultsSourceTable = "tblOffRoadEquipment") And cdfrow.Item("datafieldname") = "WorkerTripNumber")) Then
						deflookupstrings(fldctr).ForceDefaultFields = deflookupstrings(fldctr).ForceDefaultFields & ",[" & cdfrow.Item("datafieldname") & "]"
					End If
					' Constant lookups join on nothing ("and 1=1"). The constant expression itself
					' becomes a source-scratch column, and it is also saved in SourceGroupByString
					' so it can be removed from the group-by list further down.
					If DbValueToString(cdfrow.Item("DefaultValueGrouping")) = "Constant" Then
						deflookupstrings(fldctr).LookupJoinFields = "and 1=1 "
						deflookupstrings(fldctr).FieldForValue = deflookupstrings(fldctr).FieldForValue & " as LookupValue"
						deflookupstrings(fldctr).SourceTables = "," & ddinforow(iCtr).Item("sourcetablename")
						deflookupstrings(fldctr).SourceScratchSourceFields = deflookupstrings(fldctr).SourceScratchSourceFields & "," & deflookupstrings(fldctr).FieldForValue
						deflookupstrings(fldctr).SourceGroupByString = deflookupstrings(fldctr).SourceScratchSourceFields
						deflookupstrings(fldctr).SourceScratchDestFields = deflookupstrings(fldctr).SourceScratchDestFields & ",FieldValue1"
					Else
						'add on 7 potential fields for the mdb value
						lctr2 = InStrRev(LCase(deflookupstrings(fldctr).FieldForValue), " as ")
						If lctr2 > 0 Then
							deflookupstrings(fldctr).FieldForValue = Left(deflookupstrings(fldctr).FieldForValue, lctr2 - 1)
							For lctr2 = 1 To 7
								If Not (DbValueToString(ddinforow(iCtr).Item("datafieldname" & lctr2)) = "") And DbValueToString(ddinforow(iCtr).Item("indexfieldname" & lctr2)) = "" Then
									tmpstr = Replace(deflookupstrings(fldctr).FieldForValue, "coalesce([" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "],0)", "coalesce(cast(clcDefaultLookupSourceScratchTable.FieldValue" & lctr2 & " as float),0)")
									If tmpstr = deflookupstrings(fldctr).FieldForValue Then tmpstr = Replace(deflookupstrings(fldctr).FieldForValue, "[" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "]", "clcDefaultLookupSourceScratchTable.FieldValue" & lctr2)
									If tmpstr = deflookupstrings(fldctr).FieldForValue Then tmpstr = Replace(deflookupstrings(fldctr).FieldForValue, DbValueToString(ddinforow(iCtr).Item("datafieldname" & lctr2)), "clcDefaultLookupSourceScratchTable.FieldValue" & lctr2)
									deflookupstrings(fldctr).FieldForValue = tmpstr
								End If
							Next
						Else
							' A plain column name is read from the lookup table, except PhaseName,
							' which is taken from the source scratch table.
							If cdfrow.Item("datafieldname") = "PhaseName" Then
								deflookupstrings(fldctr).FieldForValue = "clcDefaultLookupSourceScratchTable." & cdfrow.Item("datafieldname")
							Else
								deflookupstrings(fldctr).FieldForValue = deflookupstrings(fldctr).LookupTableName & ".[" & deflookupstrings(fldctr).FieldForValue & "]"
							End If
						End If
						deflookupstrings(fldctr).FieldForValue = FormatForSQLQuery(deflookupstrings(fldctr).FieldForValue, ddinforow(iCtr).Item("DDDisplayFormat"))
						' Expressions without sum( are grouped on. Aggregated expressions stay out
						' of the lookup GROUP BY.
						If InStr(1, LCase(deflookupstrings(fldctr).FieldForValue), "sum(") = 0 Then deflookupstrings(fldctr).LookupGroupByString = "," & deflookupstrings(fldctr).FieldForValue
						deflookupstrings(fldctr).FieldForValue = deflookupstrings(fldctr).FieldForValue & " as LookupValue"
						deflookupstrings(fldctr).SourceTables = "," & ddinforow(iCtr).Item("sourcetablename")
						' An empty filter, or one that is only the ForceInnerJoin marker, gives no
						' WHERE. Otherwise the marker is removed and the rest is prefixed with
						' "where ". The marker is still read from lookupfilter when joins are
						' chosen below.
						deflookupstrings(fldctr).SourceFilter = IIf(DbValueToString(ddinforow(iCtr).Item("lookupfilter")) = "" Or DbValueToString(ddinforow(iCtr).Item("lookupfilter")) = "ForceInnerJoin", "", "where " & Replace(DbValueToString(ddinforow(iCtr).Item("lookupfilter")), "ForceInnerJoin", "") & " ")
						
						' Key slots are read in order and stop at the first empty datafieldname.
						' Slots after a gap are never seen.
						For lctr2 = 1 To 7
							If DbValueToString(ddinforow(iCtr).Item("datafieldname" & lctr2)) = "" Then
								Exit For
							Else
								' Any earlier occurrence of the table is removed before it is
								' appended, so the table appears once, at the end of the comma
								' list.
								deflookupstrings(fldctr).SourceTables = Replace(deflookupstrings(fldctr).SourceTables, "," & ddinforow(iCtr).Item("datatablename" & lctr2), "") & "," & ddinforow(iCtr).Item("datatablename" & lctr2)
							End If
							
							' A key column that belongs to the destination table is also written
							' back with the looked-up row, unless it is already claimed in
							' sFieldNames.
							If ddinforow(iCtr).Item("datatablename" & lctr2) = cdfrow.Item("datatablename") Then
								If InStr(1, sFieldNames & ",", "," & ddinforow(iCtr).Item("datafieldname" & lctr2) & ",") Then
									'already added
								Else
									sFieldNames = sFieldNames & "," & ddinforow(iCtr).Item("datafieldname" & lctr2)
									If Not (DbValueToString(ddinforow(iCtr).Item("indexfieldname" & lctr2)) = "") Or InStr(1, LCase(deflookupstrings(fldctr).FieldForValue), "sum(") = 0 Or InStr(1, deflookupstrings(fldctr).FieldForValue, "clcDefaultLookupSourceScratchTable.FieldValue" & lctr2) = 0 Then
										deflookupstrings(fldctr).SetDestFields = deflookupstrings(fldctr).SetDestFields & ",[" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "]=FieldValue" & lctr2
										deflookupstrings(fldctr).DestFields = deflookupstrings(fldctr).DestFields & ",[" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "]"
										If DbValueToBoolean(ddinforow(iCtr).Item("DataFieldIsInDefaultTable" & lctr2)) Then
											deflookupstrings(fldctr).SetDestFieldsDef = deflookupstrings(fldctr).SetDestFieldsDef & ",[Default" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "]=FieldValue" & lctr2
											deflookupstrings(fldctr).DestFieldsDef = deflookupstrings(fldctr).DestFieldsDef & ",[Default" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "]"
										End If
									End If
								End If
							End If
							If Not (DbValueToString(ddinforow(iCtr).Item("indexfieldname" & lctr2)) = "") Or InStr(1, LCase(deflookupstrings(fldctr).FieldForValue), "sum(") = 0 Or InStr(1, deflookupstrings(fldctr).FieldForValue, "clcDefaultLookupSourceScratchTable.FieldValue" & lctr2) = 0 Then
								deflookupstrings(fldctr).DestScratchDestFields = deflookupstrings(fldctr).DestScratchDestFields & ",clcDefaultLookupSourceScratchTable.FieldValue" & lctr2
								' Both sides are cast to nvarchar and nulls become '', so the
								' scratch join compares text and null keys match each other.
								deflookupstrings(fldctr).DestScratchSourceFields = deflookupstrings(fldctr).DestScratchSourceFields & ",coalesce(cast(" & ddinforow(iCtr).Item("datatablename" & lctr2) & ".[" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "] as nvarchar),'')"
								If DbValueToBoolean(ddinforow(iCtr).Item("DataFieldIsInDefaultTable" & lctr2)) Then deflookupstrings(fldctr).DestScratchDestFieldsDef = deflookupstrings(fldctr).DestScratchDestFieldsDef & ",clcDefaultLookupSourceScratchTable.FieldValue" & lctr2
								deflookupstrings(fldctr).DestSourceJoinString = deflookupstrings(fldctr).DestSourceJoinString & "and clcDefaultLookupDestScratchTable.FieldValue" & lctr2 & "=clcDefaultLookupSourceScratchTable.FieldValue" & lctr2 & " "
								' Assigned, not appended, so only the last qualifying key's null
								' test is kept. A phase or season test added later replaces it.
								deflookupstrings(fldctr).DestSourceJoinFieldsNull = "and clcDefaultLookupDestScratchTable.FieldValue" & lctr2 & " is null"
							End If
							' Source scratch destination columns are listed for every key slot
							' read, whether or not the key takes part in the dest join.
							deflookupstrings(fldctr).SourceScratchDestFields = deflookupstrings(fldctr).SourceScratchDestFields & ",FieldValue" & lctr2
							' The source value comes from the lookup table's index column when one
							' is named, and from the key's own data column otherwise.
							If Not (DbValueToString(ddinforow(iCtr).Item("indexfieldname" & lctr2)) = "") Then
								deflookupstrings(fldctr).SourceScratchSourceFields = deflookupstrings(fldctr).SourceScratchSourceFields & ",coalesce(cast(" & ddinforow(iCtr).Item("sourcetablename") & ".[" & ddinforow(iCtr).Item("indexfieldname" & lctr2) & "] as nvarchar),'') as FieldValue" & lctr2
							Else
								deflookupstrings(fldctr).SourceScratchSourceFields = deflookupstrings(fldctr).SourceScratchSourceFields & ",coalesce(cast(" & ddinforow(iCtr).Item("datatablename" & lctr2) & ".[" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "] as nvarchar),'') as FieldValue" & lctr2
							End If
							
							' These conditions tie each source scratch row to its lookup rows. An
							' indexed key compares against the lookup's index column. A
							' non-indexed key adds a condition only when its data table is the
							' lookup table itself.
							If Not (DbValueToString(ddinforow(iCtr).Item("indexfieldname" & lctr2)) = "") Then
								deflookupstrings(fldctr).LookupJoinFields = deflookupstrings(fldctr).LookupJoinFields & "and clcDefaultLookupSourceScratchTable.FieldValue" & lctr2 & "=coalesce(cast(" & ddinforow(iCtr).Item("sourcetablename") & ".[" & ddinforow(iCtr).Item("indexfieldname" & lctr2) & "] as nvarchar),'') "
							Else
								If ddinforow(iCtr).Item("DataTableName" & lctr2) = ddinforow(iCtr).Item("sourcetablename") Then
									deflookupstrings(fldctr).LookupJoinFields = deflookupstrings(fldctr).LookupJoinFields & "and clcDefaultLookupSourceScratchTable.FieldValue" & lctr2 & "=coalesce(cast(" & ddinforow(iCtr).Item("datatablename" & lctr2) & ".[" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "] as nvarchar),'') "
									' For OffRoadEquipmentCountByPhase, the phase is also matched,
									' using the first phase-requiring submodule whose table is
									' this key's table.
									If ddinforow(iCtr).Item("dropdowntypename") = "OffRoadEquipmentCountByPhase" Then
										For lctr3 = 1 To UBound(gSubModule)
											If ddinforow(iCtr).Item("DataTableName" & lctr2) = gSubModule(lctr3).DataTableName And gSubModule(lctr3).RequiresPhase Then
												deflookupstrings(fldctr).LookupJoinFields = deflookupstrings(fldctr).LookupJoinFields & "and clcDefaultLookupSourceScratchTable.PhaseName=coalesce(cast(" & ddinforow(iCtr).Item("datatablename" & lctr2) & ".PhaseName as nvarchar),'') "
												Exit For
											End If
										Next lctr3
									End If
								End If
							End If
						Next lctr2
						
						'now build up the where clause as a mdb where
						tmpstr = Mid(deflookupstrings(fldctr).SourceFilter, 7)
						If tmpstr = "" Then
						Else
							For lctr2 = 1 To 7
								If DbValueToString(ddinforow(iCtr).Item("datafieldname" & lctr2)) = "" Then
									Exit For
								Else
									' The filter is rewritten against the scratch table. A key
									' reference is replaced by the first form that matches:
									' table.[field], coalesce([field],0), [field], then the bare
									' name. Text keys are wrapped in coalesce with '' so nulls
									' compare as empty.
									datafieldnamewithjoins = Replace(tmpstr, ddinforow(iCtr).Item("datatablename" & lctr2) & ".[" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "]", "clcDefaultLookupSourceScratchTable.FieldValue" & lctr2)
									If datafieldnamewithjoins = tmpstr Then datafieldnamewithjoins = Replace(tmpstr, "coalesce([" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "],0)", "coalesce(cast(clcDefaultLookupSourceScratchTable.FieldValue" & lctr2 & " as float),0)")
									If datafieldnamewithjoins = tmpstr Then datafieldnamewithjoins = Replace(tmpstr, "[" & ddinforow(iCtr).Item("datafieldname" & lctr2) & "]", "coalesce(clcDefaultLookupSourceScratchTable.FieldValue" & lctr2 & ",'')")
									If datafieldnamewithjoins = tmpstr Then datafieldnamewithjoins = Replace(tmpstr, DbValueToString(ddinforow(iCtr).Item("datafieldname" & lctr2)), "coalesce(clcDefaultLookupSourceScratchTable.FieldValue" & lctr2 & ",'')")
									tmpstr = datafieldnamewithjoins
									If DbValueToString(ddinforow(iCtr).Item("indexfieldname" & lctr2)) = "" Then
									Else
										' Bare references to an index field are qualified with the
										' lookup table and cast, unless the filter already uses
										' the qualified form.
										If InStr(1, tmpstr, ddinforow(iCtr).Item("sourcetablename") & ".[" & ddinforow(iCtr).Item("indexfieldname" & lctr2) & "]") = 0 Then
											datafieldnamewithjoins = Replace(tmpstr, "coalesce([" & ddinforow(iCtr).Item("indexfieldname" & lctr2) & "],0)", "coalesce(cast(" & ddinforow(iCtr).Item("sourcetablename") & ".[" & ddinforow(iCtr).Item("indexfieldname" & lctr2) & "] as float),0)")
											If datafieldnamewithjoins = tmpstr Then datafieldnamewithjoins = Replace(tmpstr, "[" & ddinforow(iCtr).Item("indexfieldname" & lctr2) & "]", "coalesce(cast(" & ddinforow(iCtr).Item("sourcetablename") & ".[" & ddinforow(iCtr).Item("indexfieldname" & lctr2) & "] as nvarchar),'')")
											If datafieldnamewithjoins = tmpstr Then datafieldnamewithjoins = Replace(tmpstr, DbValueToString(ddinforow(iCtr).Item("indexfieldname" & lctr2)), "coalesce(cast(" & ddinforow(iCtr).Item("sourcetablename") & ".[" & ddinforow(iCtr).Item("indexfieldname" & lctr2) & "] as nvarchar),'')")
											tmpstr = datafieldnamewithjoins
										End If
									End If
								End If
							Next lctr2
							' The rewritten filter becomes part of the lookup join, so it applies
							' per matched row rather than as a separate WHERE.
							deflookupstrings(fldctr).LookupJoinFields = deflookupstrings(fldctr).LookupJoinFields & "and (" & tmpstr & ") "
						End If
					End If
					' Looks up the destination submodule by data table name. Its flags decide line
					' IDs, phase matching and default tables below.
					For lctr2 = 1 To UBound(gSubModule)
						If cdfrow.Item("datatablename") = gSubModule(lctr2).DataTableName Then
							deflookupstrings(fldctr).DestSubModule = gSubModule(lctr2)
							Exit For
						End If
					Next lctr2
					If lctr2 > UBound(gSubModule) Then
						Call MsgBox("error 6ba949cf589e46e09caea6c70bc2f65a")
					End If
					deflookupstrings(fldctr).DestNeedsLineId = gSubModule(lctr2).HasLineID
					deflookupstrings(fldctr).DestMatchOnPhase = gSubModule(lctr2).RequiresPhase
					' Season matching is set False here and is not changed anywhere in this
					' routine, so every DestMatchOnSeason branch below is skipped.
					deflookupstrings(fldctr).DestMatchOnSeason = False
					' Destinations with line IDs carry LineID through the scratch tables, so
					' looked-up values are written back to the same line.
					If deflookupstrings(fldctr).DestNeedsLineId Then
						deflookupstrings(fldctr).DestScratchDestFields = deflookupstrings(fldctr).DestScratchDestFields & ",clcDefaultLookupDestScratchTable.LineID"
						deflookupstrings(fldctr).SetDestFields = deflookupstrings(fldctr).SetDestFields & ",LineID=LineID"
						deflookupstrings(fldctr).DestFields = deflookupstrings(fldctr).DestFields & ",LineID"
						deflookupstrings(fldctr).DestScratchDestFieldsDef = deflookupstrings(fldctr).DestScratchDestFieldsDef & ",clcDefaultLookupDestScratchTable.LineID"
						deflookupstrings(fldctr).SetDestFieldsDef = deflookupstrings(fldctr).SetDestFieldsDef & ",LineID=LineID"
						deflookupstrings(fldctr).DestFieldsDef = deflookupstrings(fldctr).DestFieldsDef & ",LineID"
					End If
					' Phase-matched destinations carry PhaseName through the dest scratch table.
					' PhaseName is written back only when it is not already a claimed field.
					If deflookupstrings(fldctr).DestMatchOnPhase Then
						deflookupstrings(fldctr).DestScratchDestFields = deflookupstrings(fldctr).DestScratchDestFields & ",clcDefaultLookupSourceScratchTable.PhaseName"
						If InStr(1, sFieldNames & ",", ",PhaseName,") = 0 Then
							deflookupstrings(fldctr).SetDestFields = deflookupstrings(fldctr).SetDestFields & ",PhaseName=PhaseName"
							deflookupstrings(fldctr).DestFields = deflookupstrings(fldctr).DestFields & ",PhaseName"
						End If
						' InStr is a substring test, so a source scratch field list that mentions
						' PhaseNumber, LandUseType or OffRoadEquipmentType anywhere leaves out
						' source rows whose value in that column is null. The WHERE keyword is
						' added only if no filter exists yet.
						If InStr(1, deflookupstrings(fldctr).SourceScratchSourceFields, "PhaseNumber") Then
							deflookupstrings(fldctr).SourceFilter = deflookupstrings(fldctr).SourceFilter & IIf(deflookupstrings(fldctr).SourceFilter <> "", "and ", "where ") & "tblConstructionPhase.PhaseNumber is not null "
						End If
						If InStr(1, deflookupstrings(fldctr).SourceScratchSourceFields, "LandUseType") Then
							deflookupstrings(fldctr).SourceFilter = deflookupstrings(fldctr).SourceFilter & IIf(deflookupstrings(fldctr).SourceFilter <> "", "and ", "where ") & "tblLandUse.LandUseType is not null "
						End If
						If InStr(1, deflookupstrings(fldctr).SourceScratchSourceFields, "OffRoadEquipmentType") Then
							deflookupstrings(fldctr).SourceFilter = deflookupstrings(fldctr).SourceFilter & IIf(deflookupstrings(fldctr).SourceFilter <> "", "and ", "where ") & "tblOffRoadEquipment.OffRoadEquipmentType is not null "
						End If
					End If
					' This check does not depend on phase matching. Any reference to Season
					' requires a non-null operational year and a non-null EMFAC_ID.
					If InStr(1, deflookupstrings(fldctr).SourceScratchSourceFields, "Season") Then
						deflookupstrings(fldctr).SourceFilter = deflookupstrings(fldctr).SourceFilter & IIf(deflookupstrings(fldctr).SourceFilter <> "", "and ", "where ") & "tblProjectCharacteristics.OperationalYear is not null and tblProjectCharacteristics.EMFAC_ID is not null "
					End If
					If deflookupstrings(fldctr).DestMatchOnSeason Then
						deflookupstrings(fldctr).DestScratchDestFields = deflookupstrings(fldctr).DestScratchDestFields & ",clcDefaultLookupSourceScratchTable.Season"
						If InStr(1, sFieldNames & ",", ",Season,") = 0 Then
							deflookupstrings(fldctr).SetDestFields = deflookupstrings(fldctr).SetDestFields & ",Season=Season"
							deflookupstrings(fldctr).DestFields = deflookupstrings(fldctr).DestFields & ",Season"
						End If
					End If
					' The target field takes LookupValue in the data table, and its
					' Default-prefixed twin takes LookupValue in the def table.
					deflookupstrings(fldctr).SetDestFields = deflookupstrings(fldctr).SetDestFields & ",[" & cdfrow.Item("datafieldname") & "]=LookupValue"
					deflookupstrings(fldctr).DestFields = deflookupstrings(fldctr).DestFields & ",[" & cdfrow.Item("datafieldname") & "]"
					deflookupstrings(fldctr).SetDestFieldsDef = deflookupstrings(fldctr).SetDestFieldsDef & ",[Default" & cdfrow.Item("datafieldname") & "]=LookupValue"
					deflookupstrings(fldctr).DestFieldsDef = deflookupstrings(fldctr).DestFieldsDef & ",[Default" & cdfrow.Item("datafieldname") & "]"
					' The source join starts from the lookup table. tmpstr tracks the table that
					' supplies PhaseName, seeded with the lookup table when it is
					' tblOffRoadEquipment or tblTripsAndVMT. sTmpStr2 stays empty, so season joins
					' are never added.
					deflookupstrings(fldctr).SourceJoinString = ddinforow(iCtr).Item("sourcetablename")
					tmpstr = ""
					sTmpStr2 = ""
					sLandUseTable = ""
					If ddinforow(iCtr).Item("sourcetablename") = "tblOffRoadEquipment" Or ddinforow(iCtr).Item("sourcetablename") = "tblTripsAndVMT" Then tmpstr = ddinforow(iCtr).Item("sourcetablename")
					For lctr2 = 1 To UBound(gSubModule)
						' Submodules are walked in ascending order. A submodule table listed in
						' SourceTables, other than the lookup table, is joined in only through
						' keys that have an index field or whose data field is in
						' sDontIncludeThese.
						If InStr(1, deflookupstrings(fldctr).SourceTables & ",", "," & gSubModule(lctr2).DataTableName & ",") Then
							If gSubModule(lctr2).DataTableName <> ddinforow(iCtr).Item("sourcetablename") Then
								datafieldnamewithjoins = ""
								For lctr3 = 1 To 7
									If gSubModule(lctr2).DataTableName = DbValueToString(ddinforow(iCtr).Item("datatablename" & lctr3)) And (Not (DbValueToString(ddinforow(iCtr).Item("IndexFieldName" & lctr3)) = "") Or Not (InStr(1, sDontIncludeThese, "," & ddinforow(iCtr).Item("DataFieldName" & lctr3) & ",") = 0)) Then
										If datafieldnamewithjoins = "" Then
											If DbValueToString(ddinforow(iCtr).Item("IndexFieldName" & lctr3)) = "" Then
												' The first such key opens a nested join: inner when
												' the lookup filter contains ForceInnerJoin, left
												' otherwise. Example: key 1 in tblA with index IdxA
												' and lookupvalues(1) "[ColA]" gives "(lkp left join
												' tblA on lkp.[IdxA]=tblA.[ColA] ".
												deflookupstrings(fldctr).SourceJoinString = "(" & deflookupstrings(fldctr).SourceJoinString & " " & IIf(InStr(1, DbValueToString(ddinforow(iCtr).Item("LookupFilter")), "ForceInnerJoin") <> 0, "inner", "left") & " join " & ddinforow(iCtr).Item("datatablename" & lctr3) & " on 1=1 "
											Else
												deflookupstrings(fldctr).SourceJoinString = "(" & deflookupstrings(fldctr).SourceJoinString & " " & IIf(InStr(1, DbValueToString(ddinforow(iCtr).Item("LookupFilter")), "ForceInnerJoin") <> 0, "inner", "left") & " join " & ddinforow(iCtr).Item("datatablename" & lctr3) & " on " & ddinforow(iCtr).Item("sourcetablename") & ".[" & ddinforow(iCtr).Item("IndexFieldName" & lctr3) & "]=" & IIf(Left(lookupvalues(lctr3), 1) = "[", ddinforow(iCtr).Item("datatablename" & lctr3) & "." & lookupvalues(lctr3), lookupvalues(lctr3)) & " "
											End If
											If gSubModule(lctr2).RequiresPhase And tmpstr <> "" Then
												deflookupstrings(fldctr).SourceJoinString = deflookupstrings(fldctr).SourceJoinString & "and " & tmpstr & ".PhaseName=" & ddinforow(iCtr).Item("datatablename" & lctr3) & ".PhaseName "
											End If
											If gSubModule(lctr2).RequiresSeason And sTmpStr2 <> "" Then
												deflookupstrings(fldctr).SourceJoinString = deflookupstrings(fldctr).SourceJoinString & "and " & sTmpStr2 & ".Season=" & ddinforow(iCtr).Item("datatablename" & lctr3) & ".Season "
											End If
											datafieldnamewithjoins = gSubModule(lctr2).DataTableName
										Else
											' Later keys from the same table add "and" conditions
											' to the join already opened, instead of joining the
											' table again.
											If DbValueToString(ddinforow(iCtr).Item("IndexFieldName" & lctr3)) = "" Then
												deflookupstrings(fldctr).SourceJoinString = deflookupstrings(fldctr).SourceJoinString & "and 1=1 "
											Else
												deflookupstrings(fldctr).SourceJoinString = deflookupstrings(fldctr).SourceJoinString & "and " & ddinforow(iCtr).Item("sourcetablename") & ".[" & ddinforow(iCtr).Item("IndexFieldName" & lctr3) & "]=" & IIf(Left(lookupvalues(lctr3), 1) = "[", ddinforow(iCtr).Item("datatablename" & lctr3) & "." & lookupvalues(lctr3), lookupvalues(lctr3)) & " "
											End If
										End If
									End If
								Next lctr3
								' The parenthesis opened by the first key is closed only if a join
								' was opened for this table.
								If datafieldnamewithjoins <> "" Then
									deflookupstrings(fldctr).SourceJoinString = deflookupstrings(fldctr).SourceJoinString & ") "
								End If
							End If
							' The first phase-requiring table met becomes the PhaseName partner
							' for the joins that follow it.
							If gSubModule(lctr2).RequiresPhase And tmpstr = "" Then tmpstr = gSubModule(lctr2).DataTableName
						End If
					Next lctr2
					If deflookupstrings(fldctr).DestMatchOnPhase Then
						' When the target field is PhaseName and it is read from a lookup table
						' through some other value column, the source scratch PhaseName takes that
						' column. Otherwise it takes PhaseName from the phase partner table.
						If cdfrow.Item("datafieldname") = "PhaseName" And Not (InStr(1, ddinforow(iCtr).Item("sourcetablename"), "lkp") = 0) And ddinforow(iCtr).Item("fieldnameforvalue") <> "PhaseName" Then
							deflookupstrings(fldctr).SourceScratchSourceFields = deflookupstrings(fldctr).SourceScratchSourceFields & "," & ddinforow(iCtr).Item("sourcetablename") & "." & ddinforow(iCtr).Item("fieldnameforvalue")
						Else
							deflookupstrings(fldctr).SourceScratchSourceFields = deflookupstrings(fldctr).SourceScratchSourceFields & "," & tmpstr & ".PhaseName"
						End If
						deflookupstrings(fldctr).SourceScratchDestFields = deflookupstrings(fldctr).SourceScratchDestFields & ",PhaseName"
					End If
					If deflookupstrings(fldctr).DestMatchOnSeason Then
						If cdfrow.Item("datafieldname") = "Season" And Not (InStr(1, ddinforow(iCtr).Item("sourcetablename"), "lkp") = 0) And ddinforow(iCtr).Item("fieldnameforvalue") <> "Season" Then
							deflookupstrings(fldctr).SourceScratchSourceFields = deflookupstrings(fldctr).SourceScratchSourceFields & "," & ddinforow(iCtr).Item("sourcetablename") & "." & ddinforow(iCtr).Item("fieldnameforvalue")
						Else
							deflookupstrings(fldctr).SourceScratchSourceFields = deflookupstrings(fldctr).SourceScratchSourceFields & "," & sTmpStr2 & ".Season"
						End If
						deflookupstrings(fldctr).SourceScratchDestFields = deflookupstrings(fldctr).SourceScratchDestFields & ",Season"
					End If
					
					' The destination join is built the same way from the destination table's
					' side. First the destination's own phase, land-use and mitigation roles are
					' recorded.
					deflookupstrings(fldctr).DestJoinString = cdfrow.Item("datatablename")
					tmpstr = ""
					sTmpStr2 = ""
					sLandUseTable = ""
					sMitigationTable = ""
					For lctr2 = 1 To UBound(gSubModule)
						If gSubModule(lctr2).DataTableName = cdfrow.Item("datatablename") Then
							If gSubModule(lctr2).RequiresPhase Then tmpstr = gSubModule(lctr2).DataTableName
							If gSubModule(lctr2).RequiresLandUse Then sLandUseTable = gSubModule(lctr2).DataTableName
							If gSubModule(lctr2).DataTableName = "tblConstEquipMitigation" Then sMitigationTable = gSubModule(lctr2).DataTableName
							Exit For
						End If
					Next lctr2
					' Walked in descending order, so later submodule tables are joined first. Each
					' table is left-joined on 1=1, and only the first matching key adds
					' conditions.
					For lctr2 = UBound(gSubModule) To 1 Step -1
						If InStr(1, deflookupstrings(fldctr).SourceTables & ",", "," & gSubModule(lctr2).DataTableName & ",") Then
							If gSubModule(lctr2).DataTableName <> cdfrow.Item("datatablename") Then
								datafieldnamewithjoins = ""
								For lctr3 = 1 To 7
									If (gSubModule(lctr2).DataTableName = DbValueToString(ddinforow(iCtr).Item("datatablename" & lctr3)) And (Not (DbValueToString(ddinforow(iCtr).Item("IndexFieldName" & lctr3)) = "") Or Not (InStr(1, sDontIncludeThese, "," & ddinforow(iCtr).Item("DataFieldName" & lctr3) & ",") = 0))) Then
										If datafieldnamewithjoins = "" Then
											deflookupstrings(fldctr).DestJoinString = "(" & deflookupstrings(fldctr).DestJoinString & " left join " & ddinforow(iCtr).Item("datatablename" & lctr3) & " on 1=1 "
											' Land-use link example: with sLandUseTable "tblFoo",
											' the condition is
											' "tblLandUse.LandUseSubType=tblFoo.FooLandUseSubType
											' ".
											If DbValueToString(ddinforow(iCtr).Item("datafieldname" & lctr3)) = "LandUseType" And sLandUseTable <> "" Then
												deflookupstrings(fldctr).DestJoinString = deflookupstrings(fldctr).DestJoinString & "and tblLandUse.LandUseSubType=" & sLandUseTable & "." & Replace(sLandUseTable, "tbl", "") & "LandUseSubType "
											End If
											If DbValueToString(ddinforow(iCtr).Item("datafieldname" & lctr3)) = "OffRoadEquipmentType" And sMitigationTable <> "" Then
												deflookupstrings(fldctr).DestJoinString = deflookupstrings(fldctr).DestJoinString & "and tblOffRoadEquipment.OffRoadEquipmentType=" & sMitigationTable & ".ConstMitigationEquipmentType "
											End If
											If gSubModule(lctr2).RequiresPhase And tmpstr <> "" Then
												deflookupstrings(fldctr).DestJoinString = deflookupstrings(fldctr).DestJoinString & "and " & tmpstr & ".PhaseName=" & ddinforow(iCtr).Item("datatablename" & lctr3) & ".PhaseName "
											End If
											If gSubModule(lctr2).RequiresSeason And sTmpStr2 <> "" Then
												deflookupstrings(fldctr).DestJoinString = deflookupstrings(fldctr).DestJoinString & "and " & sTmpStr2 & ".Season=" & ddinforow(iCtr).Item("datatablename" & lctr3) & ".Season "
											End If
											datafieldnamewithjoins = gSubModule(lctr2).DataTableName
										End If
									End If
								Next lctr3
								If datafieldnamewithjoins <> "" Then
									deflookupstrings(fldctr).DestJoinString = deflookupstrings(fldctr).DestJoinString & ") "
								End If
							End If
							If gSubModule(lctr2).RequiresPhase And tmpstr = "" Then tmpstr = gSubModule(lctr2).DataTableName
						End If
					Next lctr2
					' LineID and a coalesced PhaseName are appended in the same order as the
					' LineID and PhaseName entries of DestScratchDestFields.
					deflookupstrings(fldctr).DestScratchSourceFields = deflookupstrings(fldctr).DestScratchSourceFields & IIf(deflookupstrings(fldctr).DestNeedsLineId, "," & cdfrow.Item("datatablename") & ".LineID", "") & IIf(deflookupstrings(fldctr).DestMatchOnPhase, ",coalesce(" & tmpstr & ".PhaseName,'')", "") & IIf(deflookupstrings(fldctr).DestMatchOnSeason, ",coalesce(" & sTmpStr2 & ".Season,'') as SeasonX", "")
					If deflookupstrings(fldctr).DestMatchOnPhase Then
						deflookupstrings(fldctr).DestSourceJoinString = deflookupstrings(fldctr).DestSourceJoinString & "and clcDefaultLookupDestScratchTable.PhaseName=clcDefaultLookupSourceScratchTable.PhaseName "
						deflookupstrings(fldctr).DestSourceJoinFieldsNull = "and clcDefaultLookupDestScratchTable.PhaseName is null"
					End If
					If deflookupstrings(fldctr).DestMatchOnSeason Then
						deflookupstrings(fldctr).DestSourceJoinString = deflookupstrings(fldctr).DestSourceJoinString & "and clcDefaultLookupDestScratchTable.Season=clcDefaultLookupSourceScratchTable.Season "
						deflookupstrings(fldctr).DestSourceJoinFieldsNull = "and clcDefaultLookupDestScratchTable.Season is null"
					End If
					' Mid from position 5 removes the leading "and " from the accumulated
					' conditions. With no conditions, every source scratch row joins every dest
					' scratch row.
					If deflookupstrings(fldctr).DestSourceJoinString = "" Then
						deflookupstrings(fldctr).DestSourceJoinString = "clcDefaultLookupSourceScratchTable left join clcDefaultLookupDestScratchTable on 1=1 "
					Else
						deflookupstrings(fldctr).DestSourceJoinString = "clcDefaultLookupSourceScratchTable left join clcDefaultLookupDestScratchTable on " & Mid(deflookupstrings(fldctr).DestSourceJoinString, 5)
					End If
					tmpstr = ""
					' The def table name is the destination name with "tbl" replaced by "def".
					' When the submodule has no def table, "1=0" means new def rows are never
					' needed.
					If deflookupstrings(fldctr).DestSubModule.HasDefaultTable Then
						deflookupstrings(fldctr).DefTableJoinString = "left join " & Replace(deflookupstrings(fldctr).DestTableName, "tbl", "def") & " on " & IIf(deflookupstrings(fldctr).DestSubModule.HasLineID, Replace(deflookupstrings(fldctr).DestTableName, "tbl", "def") & ".LineID=clcDefaultLookupDestScratchTable.LineID ", "1=1 ")
					Else
						deflookupstrings(fldctr).NeedNewLineStringDef = "1=0"
					End If
					' NeedNewLineString is the condition under which a new destination row is
					' needed. While no new equipment records are allowed, it is "1=0" for
					' tblOffRoadEquipment, but def rows are still added where the def LineID is
					' null.
					If gForcingNoNewEquipmentRecords And deflookupstrings(fldctr).DestTableName = "tblOffRoadEquipment" Then
						deflookupstrings(fldctr).NeedNewLineString = "1=0"
						If deflookupstrings(fldctr).DestSubModule.HasDefaultTable Then
							deflookupstrings(fldctr).NeedNewLineStringDef = Replace(deflookupstrings(fldctr).DestTableName, "tbl", "def") & ".LineID is null"
							tmpstr = tmpstr & ",case when " & deflookupstrings(fldctr).NeedNewLineStringDef & " then 1 else 0 end"
						End If
					ElseIf DbValueToString(cdfrow.Item("DefaultValueGrouping")) = "Constant" Then
						' For constants without line IDs, the source is a single dummy row, and a
						' new row is needed only if the table is empty. For example, 0 rows gives
						' "1>0", which is true, and 3 rows gives "1>3", which is false. Constants
						' with line IDs never add rows.
						If Not deflookupstrings(fldctr).DestNeedsLineId Then
							deflookupstrings(fldctr).SourceJoinString = "(select 0 as junk) as q"
							strSQL = "select * from " & deflookupstrings(fldctr).DestTableName
							queries.RunQuery(strSQL, defdatatable2)
							deflookupstrings(fldctr).NeedNewLineString = "1>" & defdatatable2.Rows.Count
							If deflookupstrings(fldctr).DestSubModule.HasDefaultTable Then
								strSQL = "select * from " & Replace(deflookupstrings(fldctr).DestTableName, "tbl", "def")
								queries.RunQuery(strSQL, defdatatable2)
								deflookupstrings(fldctr).NeedNewLineStringDef = "1>" & defdatatable2.Rows.Count
							End If
							deflookupstrings(fldctr).DestSourceJoinFieldsNull = "and 1=0 "
						Else
							deflookupstrings(fldctr).NeedNewLineStringDef = "1=0"
							deflookupstrings(fldctr).NeedNewLineString = "1=0"
							deflookupstrings(fldctr).DestSourceJoinFieldsNull = "and 1=0 "
						End If
					ElseIf Not deflookupstrings(fldctr).DestNeedsLineId Then
						strSQL = "select * from " & deflookupstrings(fldctr).DestTableName
						queries.RunQuery(strSQL, defdatatable2)
						deflookupstrings(fldctr).NeedNewLineString = "1>" & defdatatable2.Rows.Count
						If deflookupstrings(fldctr).DestSubModule.HasDefaultTable Then
							strSQL = "select * from " & Replace(deflookupstrings(fldctr).DestTableName, "tbl", "def")
							queries.RunQuery(strSQL, defdatatable2)
							deflookupstrings(fldctr).NeedNewLineStringDef = "1>" & defdatatable2.Rows.Count
						End If
					ElseIf deflookupstrings(fldctr).DestSourceJoinFieldsNull = "" Then
						deflookupstrings(fldctr).NeedNewLineString = "clcDefaultLookupDestScratchTable.LineID is null"
						tmpstr = ",case when " & deflookupstrings(fldctr).NeedNewLineString & " then 1 else 0 end"
						If deflookupstrings(fldctr).DestSubModule.HasDefaultTable Then
							deflookupstrings(fldctr).NeedNewLineStringDef = Replace(deflookupstrings(fldctr).DestTableName, "tbl", "def") & ".LineID is null"
							tmpstr = tmpstr & ",case when " & deflookupstrings(fldctr).NeedNewLineStringDef & " then 1 else 0 end"
						End If
					Else
						' Otherwise the last key (or phase) null test, without its "and ", signals
						' an unmatched destination.
						deflookupstrings(fldctr).NeedNewLineString = Mid(deflookupstrings(fldctr).DestSourceJoinFieldsNull, 5)
						tmpstr = ",case when " & deflookupstrings(fldctr).NeedNewLineString & " then 1 else 0 end"
						If deflookupstrings(fldctr).DestSubModule.HasDefaultTable Then
							deflookupstrings(fldctr).NeedNewLineStringDef = Replace(deflookupstrings(fldctr).DestTableName, "tbl", "def") & ".LineID is null"
							tmpstr = tmpstr & ",case when " & deflookupstrings(fldctr).NeedNewLineStringDef & " then 1 else 0 end"
						End If
					End If
					' For constants, the constant expression is removed from the source fields.
					' The " as FieldValueN" aliases are then stripped, so the list can serve as a
					' GROUP BY.
					deflookupstrings(fldctr).SourceGroupByString = Replace(deflookupstrings(fldctr).SourceScratchSourceFields, deflookupstrings(fldctr).SourceGroupByString, "")
					For lctr3 = 1 To 7
						deflookupstrings(fldctr).SourceGroupByString = Replace(deflookupstrings(fldctr).SourceGroupByString, " as FieldValue" & lctr3, "")
					Next
					' "and X" becomes "where X", which selects source scratch rows that found no
					' destination.
					If deflookupstrings(fldctr).DestSourceJoinFieldsNull <> "" Then
						deflookupstrings(fldctr).DestSourceJoinFieldsNull = "where " & Mid(deflookupstrings(fldctr).DestSourceJoinFieldsNull, 5)
					End If
					' An entry is merged into the previous one only when every structural fragment
					' matches. The source scratch lists are compared only for non-constant
					' groupings, and the comparison always uses the immediately previous entry.
					If fldctr > 1 Then
						If (deflookupstrings(fldctr).DefaultValueGrouping = deflookupstrings(fldctr - 1).DefaultValueGrouping And _
						 deflookupstrings(fldctr).DestJoinString = deflookupstrings(fldctr - 1).DestJoinString And _
						 deflookupstrings(fldctr).DestMatchOnPhase = deflookupstrings(fldctr - 1).DestMatchOnPhase And _
						 deflookupstrings(fldctr).DestMatchOnSeason = deflookupstrings(fldctr - 1).DestMatchOnSeason And _
						 deflookupstrings(fldctr).DestNeedsLineId = deflookupstrings(fldctr - 1).DestNeedsLineId And _
						 deflookupstrings(fldctr).DestScratchDestFields = deflookupstrings(fldctr - 1).DestScratchDestFields And _
						 deflookupstrings(fldctr).DestScratchDestFieldsDef = deflookupstrings(fldctr - 1).DestScratchDestFieldsDef And _
						 deflookupstrings(fldctr).DestScratchSourceFields = deflookupstrings(fldctr - 1).DestScratchSourceFields And _
						 deflookupstrings(fldctr).DestSourceJoinFieldsNull = deflookupstrings(fldctr - 1).DestSourceJoinFieldsNull And _
						 deflookupstrings(fldctr).DestSourceJoinString = deflookupstrings(fldctr - 1).DestSourceJoinString And _
						 deflookupstrings(fldctr).DestTableName = deflookupstrings(fldctr - 1).DestTableName And _
						 deflookupstrings(fldctr).LookupJoinFields = deflookupstrings(fldctr - 1).LookupJoinFields And _
						 deflookupstrings(fldctr).LookupTableName = deflookupstrings(fldctr - 1).LookupTableName And _
						 deflookupstrings(fldctr).NeedNewLineString = deflookupstrings(fldctr - 1).NeedNewLineString And _
						 deflookupstrings(fldctr).NeedNewLineStringDef = deflookupstrings(fldctr - 1).NeedNewLineStringDef And _
						 deflookupstrings(fldctr).SourceTables = deflookupstrings(fldctr - 1).SourceTables) And _
						 IIf(DbValueToString(cdfrow.Item("DefaultValueGrouping")) = "Constant", True, (deflookupstrings(fldctr).SourceScratchDestFields = deflookupstrings(fldctr - 1).SourceScratchDestFields And _
						 deflookupstrings(fldctr).SourceScratchSourceFields = deflookupstrings(fldctr - 1).SourceScratchSourceFields)) _
						  And (deflookupstrings(fldctr).SourceGroupByString = deflookupstrings(fldctr - 1).SourceGroupByString) Then
							' The alias counter runs across the whole call. For example, with
							' counter 0, "e1 as LookupValue" plus "e2 as LookupValue" becomes "e1
							' as LookupValue1,e2 as LookupValue", and "[A]=LookupValue" becomes
							' "[A]=LookupValue1,[B]=LookupValue". The numbers match within an
							' entry but need not start at 1.
							iAddedOutputFieldCount = iAddedOutputFieldCount + 1
							deflookupstrings(fldctr - 1).FieldForValue = deflookupstrings(fldctr - 1).FieldForValue & iAddedOutputFieldCount & "," & deflookupstrings(fldctr).FieldForValue
							deflookupstrings(fldctr - 1).SetDestFields = deflookupstrings(fldctr - 1).SetDestFields & IIf(Right(deflookupstrings(fldctr - 1).SetDestFields, 11) = "LookupValue", iAddedOutputFieldCount, "") & ",[" & cdfrow.Item("datafieldname") & "]=LookupValue"
							deflookupstrings(fldctr - 1).SetDestFieldsDef = deflookupstrings(fldctr - 1).SetDestFieldsDef & IIf(Right(deflookupstrings(fldctr - 1).SetDestFieldsDef, 11) = "LookupValue", iAddedOutputFieldCount, "") & ",[Default" & cdfrow.Item("datafieldname") & "]=LookupValue"
							deflookupstrings(fldctr - 1).DestFields = deflookupstrings(fldctr - 1).DestFields & ",[" & cdfrow.Item("datafieldname") & "]"
							deflookupstrings(fldctr - 1).DestFieldsDef = deflookupstrings(fldctr - 1).DestFieldsDef & ",[Default" & cdfrow.Item("datafieldname") & "]"
							deflookupstrings(fldctr - 1).LookupGroupByString = deflookupstrings(fldctr - 1).LookupGroupByString & deflookupstrings(fldctr).LookupGroupByString
							deflookupstrings(fldctr - 1).ForceDefaultFields = deflookupstrings(fldctr - 1).ForceDefaultFields & deflookupstrings(fldctr).ForceDefaultFields
							' The merged entry is dropped, and the next field is compared against
							' the combined entry.
							fldctr = fldctr - 1
							ReDim Preserve deflookupstrings(fldctr)
						Else
							' Only entries that are kept get the new-line case flags. A merged
							' field relies on the flags already on the entry it joined.
							deflookupstrings(fldctr).LookupGroupByString = deflookupstrings(fldctr).LookupGroupByString & tmpstr
						End If
					Else
						deflookupstrings(fldctr).LookupGroupByString = deflookupstrings(fldctr).LookupGroupByString & tmpstr
					End If
				End If
			Next cdfrow
		Next iCtr
		
	End Sub
End Class
