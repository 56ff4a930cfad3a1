' Synchronizes default-value tables with their lookup sources outside the visible grid. For each
' lookup descriptor it stages destination and source key sets in two scratch tables, then removes
' or blanks destination lines the source no longer backs. It then inserts or updates rows in the
' destination table and its matching "def" table from a lookup query. All SQL is built by
' concatenating the descriptor's prebuilt fragments, with leading commas stripped by Mid(...,2),
' and new line IDs come from a block reserved through IncrementTableID before the row loop and
' recorded after it. When cascades are allowed, each affected field is queued and ready entries in
' the shared cascade tracking array are processed, updating the shared processed lists and the
' main form's progress bar and wait label.
Imports System.Data.SqlServerCe
Imports System.Text.RegularExpressions
Imports Breeze.Common.Logging

Partial Public Class SqlQueries

    ''' <summary>
    ''' Descriptors are processed from index 1 to UBound, so element 0 is never read. Each
    ''' descriptor is handled completely, cascades included, before the next one starts. Both
    ''' scratch tables are emptied at the start of each pass, so no staged keys carry over from the
    ''' previous descriptor. cell and ctl are only forwarded to the cascade helpers.
    ''' </summary>
    Friend Sub PerformOffScreenDefaultValueLookups(allowCascades As Boolean, cell As DataGridViewCell, ctl As Control, deflookupstrings() As Globals.udtDefaultValueLookupStrings)
        Dim fromtable As String
        Dim deftable As String
        ' templine is reused for three things: the loop index over delete queries, the running
        ' LineID counter for inserted lines, and the index over cascade field names.
        Dim templine As Long
        Dim templine2 As Long
        Dim tempSet As String
        Dim temp As String
        Dim fldwork() As String
        Dim fldwork2() As String
        Dim i As Long
        Dim rstlkup As String
        Dim tempQry As String
        Dim lookuptable1 As New DataTable
        Dim checktable1 As New DataTable
        Dim lngReturnCount As Long
        Dim lngSubsetReturnCount As Long
        Dim ctr As Long
        Dim tarrQueryStringNames() As String
        Dim strTemp As String
        Dim tsubmodule As Globals.udtSubModuleInfo
        Dim tstring As String
        Dim tstring2 As String
        Dim td As DataRow
        Dim texceptcntr As Integer
        Dim array_query_delete_lines() As String

        For i = 1 To UBound(deflookupstrings)

            Call queries.RunQuery("delete from clcDefaultLookupDestScratchTable")
            Call queries.RunQuery("delete from clcDefaultLookupSourceScratchTable")

            If deflookupstrings(i).DestScratchDestFields <> "" Then
                ' The column list strips both scratch-table prefixes and the leading comma. The
                ' group by reuses the source expressions with any ' as SeasonX' alias removed,
                ' because an alias is not allowed in a group by clause. Example: source fields
                ' ',a.X,a.Y as SeasonX' select 'a.X,a.Y as SeasonX' and group by 'a.X,a.Y'.
                tempQry = "insert into clcDefaultLookupDestScratchTable (" & Mid(Replace(Replace(deflookupstrings(i).DestScratchDestFields, "clcDefaultLookupDestScratchTable.", ""), "clcDefaultLookupSourceScratchTable.", ""), 2) & ") " & _
                    "select " & Mid(deflookupstrings(i).DestScratchSourceFields, 2) & " " & _
                    "from " & deflookupstrings(i).DestJoinString & " " & _
                    IIf(deflookupstrings(i).DestScratchSourceFields = "", "", "group by " & Mid(Replace(deflookupstrings(i).DestScratchSourceFields, " as SeasonX", ""), 2))
                Call queries.RunQuery(tempQry)
            End If
            If deflookupstrings(i).SourceScratchDestFields <> "" Then
                ' Source keys are staged the same way, but here the descriptor supplies its own
                ' filter and group-by fragment instead of one derived from the select list.
                tempQry = "insert into clcDefaultLookupSourceScratchTable (" & Mid(deflookupstrings(i).SourceScratchDestFields, 2) & ") " & _
                    "select " & Mid(deflookupstrings(i).SourceScratchSourceFields, 2) & " " & _
                    "from " & deflookupstrings(i).SourceJoinString & " " & _
                    deflookupstrings(i).SourceFilter & " " & _
                    IIf(deflookupstrings(i).SourceGroupByString = "", "", "group by " & Mid(deflookupstrings(i).SourceGroupByString, 2))
                Call queries.RunQuery(tempQry)
            End If

            'try to delete the user defined lines that exist in this table
            If deflookupstrings(i).DestNeedsLineId Then
                'updated 3.3.219 : removed condition because the rule should be if the default sync table is user can add 
                'the line should still be added into the corresponding default table
                tempQry = "select UserCanAddToTable from sysSubModule where datatablename='" & Replace(deflookupstrings(i).DestTableName, "'", "''") & "'"
                ' Rows(0) is read without a count check, so the destination table must have a
                ' sysSubModule row. The table name is quoted by doubling apostrophes.
                Call queries.RunQuery(tempQry, lookuptable1)

                ' Lines are deleted outright when a forced-defaults run targets some other table,
                ' or when users cannot add lines to this one. Otherwise the existing lines are
                ' kept and only their def-table values are cleared.
                If (gForcingAllDefaultsSourceTable <> "" And gForcingAllDefaultsSourceTable <> deflookupstrings(i).DestTableName) Or Not DbValueToBoolean(lookuptable1.Rows(0).Item("UserCanAddToTable")) Then
                    ' Reversing the join and moving the null test onto the source scratch columns
                    ' selects the destination LineIDs whose staged keys find no match in the
                    ' source.
                    tempQry = "select LineID " & _
                        "from " & Replace(deflookupstrings(i).DestSourceJoinString, "left join", "right join") & _
                        Replace(deflookupstrings(i).DestSourceJoinFieldsNull, "clcDefaultLookupDestScratchTable", "clcDefaultLookupSourceScratchTable")

                    Call queries.RunQuery(tempQry, lookuptable1)

                    rstlkup = ""
                    For Each td In lookuptable1.Rows
                        ' Builds a list such as ',1,4,9'; Mid(...,2) later drops the leading
                        ' comma. When there are no rows the list stays empty and is still passed
                        ' on.
                        rstlkup = rstlkup & "," & td.Item("lineid")
                    Next

                    'delete from destination any records not in the source
                    GetDeleteLinesQueryStrings(deflookupstrings(i).DestSubModule, Mid(rstlkup, 2), array_query_delete_lines)
                    ' GetDeleteLinesQueryStrings fills array_query_delete_lines from the submodule
                    ' and ID list, and its statements are run in order from index 1.
                    For templine = 1 To UBound(array_query_delete_lines)
                        Call queries.RunQuery(array_query_delete_lines(templine))
                    Next
                ElseIf DbValueToBoolean(lookuptable1.Rows(0).Item("UserCanAddToTable")) Then
                    'if user can add records directly to the table via the grid
                    'you need to make sure you don't delete lines that already exist
                    'however, you need to set all values back to the default (empty or zero)
                    tempQry = "select LineID " & _
                        "from " & Replace(deflookupstrings(i).DestSourceJoinString, "left join", "right join") & _
                        Replace(deflookupstrings(i).DestSourceJoinFieldsNull, "clcDefaultLookupDestScratchTable", "clcDefaultLookupSourceScratchTable")

                    Call queries.RunQuery(tempQry, lookuptable1)

                    rstlkup = ""
                    For Each td In lookuptable1.Rows
                        rstlkup = rstlkup & "," & td.Item("lineid")
                    Next

                    'set the values to the defaults
                    fldwork = Split(deflookupstrings(i).SetDestFieldsDef, ",")

                    tempSet = ""
                    ' Index 0 is skipped because the fragment starts with a comma, which leaves an
                    ' empty first element. Each element is 'destcolumn=sourcecolumn'. LineID and
                    ' FieldValue* columns keep their values, and every other def column is set to
                    ' null.
                    For templine2 = 1 To UBound(fldwork)
                        fldwork2 = Split(fldwork(templine2), "=")
                        If fldwork2(1) <> "LineID" And Left(fldwork2(1), 10) <> "FieldValue" Then
                            tempSet = tempSet & "," & fldwork2(0) & "=null"
                        End If
                    Next

                    If tempSet <> "" And rstlkup <> "" Then
                        ' The def table name comes from replacing 'tbl' with 'def' in the
                        ' destination name, so tblFoo becomes defFoo. Nothing runs when no columns
                        ' or no lines qualify.
                        tempQry = "update " & Replace(deflookupstrings(i).DestTableName, "tbl", "def") & " set " & Mid(tempSet, 2) & " where lineid in(" & Mid(rstlkup, 2) & ")"
                        Call queries.RunQuery(tempQry)
                    End If
                End If
            End If

            'now build the set statements string

            temp = "select " & _
                Mid(deflookupstrings(i).DestScratchDestFields & "," & _
                deflookupstrings(i).FieldForValue & "," & _
                "case when " & deflookupstrings(i).NeedNewLineString & " then 1 else 0 end as NeedToAddLine," & _
                "case when " & deflookupstrings(i).NeedNewLineStringDef & " then 1 else 0 end as NeedToAddLineDef", 2) & _
                " from (" & _
                "(" & deflookupstrings(i).DestSourceJoinString & ") " & _
                "left join " & deflookupstrings(i).LookupTableName & _
                " on " & Mid(deflookupstrings(i).LookupJoinFields, 5) & _
                ") " & _
                deflookupstrings(i).DefTableJoinString & _
                IIf((deflookupstrings(i).DestScratchDestFields & deflookupstrings(i).LookupGroupByString) = "", "", "group by " & Mid(deflookupstrings(i).DestScratchDestFields & deflookupstrings(i).LookupGroupByString, 2))


            ' Returns the staged destination key columns, the looked-up value from FieldForValue,
            ' and two 0/1 flags saying whether the destination table and the def table each need a
            ' new line. LookupJoinFields loses its first four characters, and rows are grouped on
            ' the destination key columns plus LookupGroupByString.
            Call queries.RunQuery(temp, lookuptable1)
            ' The first call's result is taken as the next free ID. The second call passes that ID
            ' plus the row count, which reserves room for every row even though only flagged rows
            ' use one. templine starts one below, so the first increment gives the first free ID:
            ' a result of 50 with 3 rows passes 53, and new lines get 50, 51, 52.
            If deflookupstrings(i).DestNeedsLineId Then templine = IncrementTableID(deflookupstrings(i).DestSubModule, 0) : IncrementTableID(deflookupstrings(i).DestSubModule, templine + lookuptable1.Rows.Count) : templine = templine - 1
            For Each td In lookuptable1.Rows
                If DbValueToBoolean(td.Item("NeedToAddLine")) Then
                    templine = templine + 1

                    ' SetDestFields lists 'destcolumn=resultcolumn' pairs in the same order as
                    ' DestFields, so the values selected here line up by position with the insert
                    ' column list.
                    fldwork = Split(deflookupstrings(i).SetDestFields, ",")
                    tempSet = ""
                    For templine2 = 1 To UBound(fldwork)

                        fldwork2 = Split(fldwork(templine2), "=")
                        If fldwork2(1) = "LineID" Then
                            ' Inside this branch NeedToAddLine is true, so the new ID in templine
                            ' is the one used.
                            tempSet = tempSet & "," & IIf(CBool(td.Item("NeedToAddLine")), templine, td.Item("LineID"))
                        Else
                            ' Columns whose name contains 'Date' get SQL null instead of an empty
                            ' string when the looked-up value is empty. Every other value is sent
                            ' as a quoted string with its apostrophes doubled.
                            If InStr(1, fldwork2(0), "Date") <> 0 And DbValueToString(td.Item(fldwork2(1))) = "" Then
                                temp = "null"
                            Else
                                temp = "'" & Replace(DbValueToString(td.Item(fldwork2(1))), "'", "''") & "'"
                            End If
                            tempSet = tempSet & "," & temp
                        End If
                    Next

                    If tempSet <> "" Then
                        tempQry = "insert into " & deflookupstrings(i).DestTableName & " " & _
                            "(" & Mid(deflookupstrings(i).DestFields, 2) & ") " & _
                            "SELECT " & Mid(tempSet, 2)
                        Call queries.RunQuery(tempQry)
                    End If
                Else

                    ' Existing lines are updated instead of inserted, and LineID is never written
                    ' here.
                    fldwork = Split(deflookupstrings(i).SetDestFields, ",")
                    tempSet = ""
                    For templine2 = 1 To UBound(fldwork)
                        fldwork2 = Split(fldwork(templine2), "=")
                        If fldwork2(1) <> "LineID" Then
                            If InStr(1, fldwork2(0), "Date") <> 0 And DbValueToString(td.Item(fldwork2(1))) = "" Then
                                temp = "null"
                            Else
                                temp = "'" & Replace(DbValueToString(td.Item(fldwork2(1))), "'", "''") & "'"
                            End If
                            ' Wrapping both the list and the name in commas makes this a
                            ' whole-name match, so Rate does not match RateMax. Forced fields are
                            ' overwritten. The rest are only filled when the current value is null
                            ' or empty, so nonblank values already present survive.
                            If InStr(1, deflookupstrings(i).ForceDefaultFields & ",", "," & fldwork2(0) & ",") Then
                                tempSet = tempSet & "," & fldwork2(0) & "=" & temp
                            Else
                                tempSet = tempSet & "," & fldwork2(0) & "=case when coalesce(cast(" & fldwork2(0) & " as nvarchar),'') in ('') then " & temp & " else " & fldwork2(0) & " end"
                            End If
                        End If
                    Next


                    If tempSet <> "" Then
                        'this is only if we are not at the correct default values so we need to update 
                        If deflookupstrings(i).DestNeedsLineId Then
                            ' A row with no LineID matched no existing line, so no update
                            ' statement is built for it.
                            If DbValueToString(td.Item("LineID")) = "" Then
                                tempQry = ""
                            Else
                                tempQry = "update " & deflookupstrings(i).DestTableName & " " & _
                                    "set " & Mid(tempSet, 2) & " " & _
                                    "where LineID=" & td.Item("LineID")
                            End If

                        Else
                            ' Without line IDs the update has no where clause and applies to every
                            ' row of the destination table.
                            tempQry = "update " & deflookupstrings(i).DestTableName & " set " & Mid(tempSet, 2)
                        End If
                        If Not tempQry.Contains("tblConstructionPhase") Or tempQry.Contains("tblConstructionPhase") Then
                            Call queries.RunQuery(tempQry)
                        End If

                    End If

                End If


                ' The def table is checked separately from the destination table, so a row may
                ' need a new def line even when its destination line already exists.
                If DbValueToBoolean(td.Item("NeedToAddLineDef")) Then

                    fldwork = Split(deflookupstrings(i).SetDestFieldsDef, ",")
                    tempSet = ""
                    For templine2 = 1 To UBound(fldwork)
                        fldwork2 = Split(fldwork(templine2), "=")
                        If fldwork2(1) = "LineID" Then
                            ' When the destination line was just inserted, the def line reuses
                            ' that new ID from templine. Otherwise it takes the row's existing
                            ' LineID, so both tables carry the same ID for the line.
                            tempSet = tempSet & "," & IIf(CBool(td.Item("NeedToAddLine")), templine, td.Item("LineID"))
                        Else
                            If InStr(1, fldwork2(0), "Date") <> 0 And DbValueToString(td.Item(fldwork2(1))) = "" Then
                                temp = "null"
                            Else
                                temp = "'" & Replace(DbValueToString(td.Item(fldwork2(1))), "'", "''") & "'"
                            End If
                            tempSet = tempSet & "," & temp
                        End If
                    Next
                    If tempSet <> "" Then
                        tempQry = "insert into " & Replace(deflookupstrings(i).DestTableName, "tbl", "def") & " " & _
                            "(" & Mid(deflookupstrings(i).DestFieldsDef, 2) & ") " & _
                            "SELECT " & Mid(tempSet, 2)
                        ' Insert failures are logged. They are ignored only for
                        ' tblOffRoadEquipment and are rethrown for every other table.
                        Try
                            Call queries.RunQuery(tempQry)
                        Catch ex As SqlCeException
                            Logger.Log(LoggerType.Exception, "Error in PerformOffScreenDefaultValueLookups.", ex)
                            If deflookupstrings(i).DestTableName = "tblOffRoadEquipment" Then
                                'OK
                            Else
                                Throw
                            End If
                        End Try
                    End If
                Else

                    ' Unlike the destination update, def values are always overwritten rather than
                    ' filled only when blank, and FieldValue* columns are left untouched.
                    fldwork = Split(deflookupstrings(i).SetDestFieldsDef, ",")
                    tempSet = ""
                    For templine2 = 1 To UBound(fldwork)
                        fldwork2 = Split(fldwork(templine2), "=")
                        If fldwork2(1) <> "LineID" And Left(fldwork2(1), 10) <> "FieldValue" Then
                            If InStr(1, fldwork2(0), "Date") <> 0 And DbValueToString(td.Item(fldwork2(1))) = "" Then
                                temp = "null"
                            Else
                                temp = "'" & Replace(DbValueToString(td.Item(fldwork2(1))), "'", "''") & "'"
                            End If

                            tempSet = tempSet & "," & fldwork2(0) & "=" & temp
                        End If
                    Next

                    If tempSet <> "" Then

                        'this is only if we are not at the correct default values so we need to update 
                        If deflookupstrings(i).DestNeedsLineId Then
                            If DbValueToString(td.Item("LineID")) = "" Then
                                tempQry = ""
                            Else
                                tempQry = "update " & Replace(deflookupstrings(i).DestTableName, "tbl", "def") & " " & _
                                    "set " & Mid(tempSet, 2) & " " & _
                                    "where LineID=" & td.Item("LineID")
                            End If

                        Else
                            tempQry = "update " & Replace(deflookupstrings(i).DestTableName, "tbl", "def") & " set " & Mid(tempSet, 2)
                        End If

                        Call queries.RunQuery(tempQry)
                    End If
                End If
            Next

            'after 3.1.219 the table id was not incremented for DestNeedsLineId=false. Now have the check for it
            If deflookupstrings(i).DestNeedsLineId Then
                ' Records one past the last ID used. Two new lines starting at 50 leave templine
                ' at 51, so 52 is passed; with no new lines, 50 is passed.
                Call IncrementTableID(deflookupstrings(i).DestSubModule, templine + 1)
            End If

            'added 4.22.2014 - moved this process to the end
            If allowCascades Then
                If deflookupstrings(i).DefaultValueGrouping <> "" Then
                    ' Moves the grouping to the end of the list after removing any earlier copy.
                    ' For example, ',A,B' with grouping A becomes ',B,A', and an empty list
                    ' becomes ',A'.
                    gCascadeListProcessedGroupings = Replace(gCascadeListProcessedGroupings & ",", "," & deflookupstrings(i).DefaultValueGrouping & ",", ",") & deflookupstrings(i).DefaultValueGrouping
                End If
                ' Derives plain field names from the def column list. LineID is dropped and a
                ' 'Default' prefix inside brackets is removed, so ',[DefaultRate]' yields 'Rate'.
                ' Element 0 is the empty text before the leading comma.
                fldwork = Split(Replace(Replace(deflookupstrings(i).DestFieldsDef, ",LineID", ""), "[Default", "["), ",")
                For templine = 1 To UBound(fldwork)
                    fldwork(templine) = Replace(Replace(fldwork(templine), "[", ""), "]", "")

                    ' gCascadeListProcessed holds comma-prefixed names, so appending a comma and
                    ' searching for ',name,' matches whole names only. Fields not yet cascaded are
                    ' queued.
                    If InStr(1, gCascadeListProcessed & ",", "," & fldwork(templine) & ",") = 0 Then
                        Call PutFieldInCascadeList(fldwork(templine), deflookupstrings(i).DestSubModule, cell, ctl)
                    End If

                Next

                For templine = 1 To UBound(fldwork)
                    ' The list is checked again because processing an earlier field in this loop
                    ' may already have cascaded this one.
                    If InStr(1, gCascadeListProcessed & ",", "," & fldwork(templine) & ",") = 0 Then
                        ' Maximum is raised before Value, so the incremented Value stays within
                        ' the bar's allowed range.
                        My.Forms.frmMain.ProgressBar1.Maximum += 1
                        My.Forms.frmMain.ProgressBar1.Value += 1
                        My.Forms.frmMain.lblWaitMessage.Text = ""
                        My.Forms.frmMain.lblWaitMessage.Refresh()
                        templine2 = 1
                        ' UBound is read on every pass, so entries added to gCascadeFieldTracking
                        ' during processing are reached in the same loop. An empty
                        ' waitingonfieldlist marks an entry as ready, and setting it to 'done'
                        ' keeps it from being handled again.
                        Do While templine2 <= UBound(gCascadeFieldTracking)
                            If gCascadeFieldTracking(templine2).waitingonfieldlist = "" Then
                                tsubmodule = gCascadeFieldTracking(templine2).submodule
                                Call PutFieldInCascadeList(gCascadeFieldTracking(templine2).fieldname, tsubmodule, gCascadeFieldTracking(templine2).cell, gCascadeFieldTracking(templine2).ctl)
                                gCascadeFieldTracking(templine2).waitingonfieldlist = "done"
                                My.Forms.frmMain.ProgressBar1.Maximum += 1
                                My.Forms.frmMain.ProgressBar1.Value += 1
                                My.Forms.frmMain.lblWaitMessage.Text = ""
                                My.Forms.frmMain.lblWaitMessage.Refresh()
                                ' The name is added to the processed list before CheckForTriggers
                                ' runs, so a later entry for the same field does not trigger
                                ' again.
                                If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(templine2).fieldname & ",") = 0 Then
                                    gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(templine2).fieldname
                                    My.Forms.frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(templine2).fieldname & IIf(gCascadeFieldTracking(templine2).defaultvaluegrouping = "", "", " and related")
                                    My.Forms.frmMain.lblWaitMessage.Refresh()
                                    datagridhandling.CheckForTriggers(tsubmodule, False, gCascadeFieldTracking(templine2).cell, gCascadeFieldTracking(templine2).ctl, gCascadeFieldTracking(templine2).fieldname)
                                End If
                                ' Constant-only triggers run once per submodule, tracked by a
                                ' '<SubModuleID>Constant' token in the same processed list. The
                                ' four listed fields never start that pass.
                                If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(templine2).submodule.SubModuleID & "Constant,") = 0 Then
                                    Select Case gCascadeFieldTracking(templine2).fieldname
                                        Case "TotalPopulation", "TotalEmployment", "TotalLotAcreage", "WorkerTripFactor"
                                            'do nothing
                                        Case Else
                                            gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(templine2).submodule.SubModuleID & "Constant"
                                            My.Forms.frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(templine2).submodule.SubModuleName
                                            My.Forms.frmMain.lblWaitMessage.Refresh()
                                            datagridhandling.CheckForTriggers(gCascadeFieldTracking(templine2).submodule, False, Nothing, Nothing, "ConstantsOnly")
                                    End Select
                                End If
                            End If
                            templine2 = templine2 + 1
                        Loop
                    End If
                Next
            End If

        Next
    End Sub


End Class
