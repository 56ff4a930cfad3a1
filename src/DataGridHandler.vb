' Moves a page's submodules between the database and the form and keeps their defaults consistent.
' ReloadPage fills grids through ReloadGrid and form fields through ReloadFormBasedFields.
' SavePage checks remarks, writes through the matching save routines, then cascades defaults. The
' cascade starts in CheckForTriggers, which rewrites dependent drop-downs and defaults through
' PutValueInCell and recurses, while SavePage and RecalcAllDefaults drain the shared
' gCascadeFieldTracking queue. Globals carry state between calls: gCascadeListProcessed stops
' repeat work, gCascadeTopLevel marks the outermost trigger call and must be True before it,
' gDisableFieldChanges flags code-made edits, and HighlightedFieldsForActiveModules tracks values
' that differ from their defaults.
Imports System.Text
Imports Breeze.Common.Logging
Partial Public Class DataGridHandler

    ''' <summary>
    ''' Table names compared against a submodule's DataTableName to pick out the special cases in
    ''' saving, cascading and ForceData. Other comparisons in this class use literal table names,
    ''' such as tblGrading and tblWater, instead of these fields.
    ''' </summary>
    Private Class SubModuleName
        Public Shared tblFleetMix As String = "tblFleetMix"
        Public Shared tblProjectCharacteristics As String = "tblProjectCharacteristics"
        Public Shared tblLandUse As String = "tblLandUse"
        Public Shared tblConstructionPhase As String = "tblConstructionPhase"
        Public Shared tblStationaryGeneratorsPumpsUse As String = "tblStationaryGeneratorsPumpsUse"
        Public Shared tblStationaryGeneratorsPumpsEF As String = "tblStationaryGeneratorsPumpsEF"
        Public Shared tblStationaryBoilersUse As String = "tblStationaryBoilersUse"
        Public Shared tblStationaryBoilersEF As String = "tblStationaryBoilersEF"
        Public Shared tblPollutants As String = "tblPollutants"
        Public Shared tblArchitecturalCoating As String = "tblArchitecturalCoating"
    End Class

    ''' <summary>
    ''' Refills every active submodule from the database. Submodules without line IDs go through
    ''' ReloadFormBasedFields; the rest go through ReloadGrid with no row, which rebuilds the whole
    ''' grid. A new HighlightedFieldsForActiveModules drops any remark requirement, so reloaded
    ''' values are judged again as CheckHighlight runs during the reload. The cascade globals are
    ''' reset as SavePage and RecalcAllDefaults reset them, so the next CheckForTriggers call starts
    ''' as a top-level call with nothing marked processed.
    ''' </summary>
    Friend Sub ReloadPage()
        'Turn off highlighting
        HighlightedFieldsForActiveModules = New Dictionary(Of Integer, String)
        gCascadeListProcessed = ""
        gCascadeListProcessedGroupings = ""
        gCascadeTopLevel = True

        ' gActiveSubModules is read from index 1, and each entry is an index into gSubModule.
        For m = 1 To UBound(gActiveSubModules)
            If Not gSubModule(gActiveSubModules(m)).HasLineID Then
                ReloadFormBasedFields(gSubModule(gActiveSubModules(m)))
            Else
                ReloadGrid(gSubModule(gActiveSubModules(m)), Nothing)
            End If
            If gSubModule(gActiveSubModules(m)).HasRemarks Then
                ReloadRemarkFields(gSubModule(gActiveSubModules(m)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Saves the submodules shown on the page and cascades defaults. It returns True only when it
    ''' reaches its end; a failed remark check or a failed save exits early and leaves the default
    ''' False. RecalcIgnoreSequence is True when moving between project characteristics and land use
    ''' in either direction, or when both IDs name the same nonzero module. It then skips the
    ''' per-module cascade and keeps every listed module flagged for a later save. CascadeDefaults
    ''' goes to the grid save, and inverted to CheckForTriggers as onScreenOnly, so False keeps the
    ''' cascade to on-screen fields.
    ''' </summary>
    Friend Function SavePage(ByVal PrevSubModuleID As Long, ByVal NextSubModuleID As Long, ByVal CascadeDefaults As Boolean) As Boolean
        Dim L As Long
        Dim m As Long
        Dim l1 As Long
        Dim l2 As Long
        Dim n As Long = 0
        ' List of gSubModule indexes to recalculate, read from index 1; element 0 is unused. n is
        ' its upper bound while it grows.
        Dim DelayedRecalcRequiredSubModules(0 To n) As Long
        Dim DefaultUsesDependents As Boolean
        Dim RecalcIgnoreSequence As Boolean
        Dim temp As Long
        Dim RecalcRequired As Boolean = False
        Dim ActiveSubModulesDirty As Boolean = False

        ' Collects every submodule whose default recalculation was put off on an earlier save.
        ' RecalcRequired turns True once any of them has dirty fields and then stays True.
        For m = 1 To UBound(gSubModule)
            If gSubModule(m).DefaultRecalcWasDelayed Then
                n = n + 1
                ReDim Preserve DelayedRecalcRequiredSubModules(0 To n)
                DelayedRecalcRequiredSubModules(n) = m
                If Not RecalcRequired Then
                    If String.IsNullOrEmpty(gSubModule(m).DirtyFieldList) Then
                        RecalcRequired = False
                    Else
                        RecalcRequired = True
                    End If
                End If
            End If
        Next
        ' Adds each active submodule not already in the list. When the inner For finds no match,
        ' it runs out with n one past the upper bound, which is exactly the slot the ReDim
        ' appends. Example: with list {0, 4, 7}, active module 9 leaves n = 3, so 9 goes into
        ' element 3.
        For m = 1 To UBound(gActiveSubModules)
            For n = 1 To UBound(DelayedRecalcRequiredSubModules)
                If DelayedRecalcRequiredSubModules(n) = gActiveSubModules(m) Then
                    Exit For
                End If
            Next
            If n > UBound(DelayedRecalcRequiredSubModules) Then
                ReDim Preserve DelayedRecalcRequiredSubModules(0 To n)
                DelayedRecalcRequiredSubModules(n) = gActiveSubModules(m)
            End If
            ' Only active submodules set ActiveSubModulesDirty, and only that flag starts the
            ' remark check and the database writes below. Dirty delayed submodules only force the
            ' recalculation.
            If Not String.IsNullOrEmpty(gSubModule(gActiveSubModules(m)).DirtyFieldList) Then

                RecalcRequired = True
                ActiveSubModulesDirty = True
            End If

        Next

        'Temporarily put landuse ahead of projectcharacteristics when jumping between projchar and landuse
        'this is so the triggered totalacreage formula in projectcharacteristics will be cascaded and other landuse formulas will fire off
        RecalcIgnoreSequence = ((gSubModule(PrevSubModuleID).DataTableName = SubModuleName.tblProjectCharacteristics And gSubModule(NextSubModuleID).DataTableName = SubModuleName.tblLandUse) Or (gSubModule(NextSubModuleID).DataTableName = SubModuleName.tblProjectCharacteristics And gSubModule(PrevSubModuleID).DataTableName = SubModuleName.tblLandUse)) Or (PrevSubModuleID = NextSubModuleID And Not PrevSubModuleID = 0)

        ' Swaps a land-use entry with a project-characteristics entry that comes before it. m
        ' keeps the position of the latest project-characteristics entry. Example:
        ' {tblProjectCharacteristics, tblFleetMix, tblLandUse} sets m = 1 at L = 1, and at L = 3
        ' the swap gives {tblLandUse, tblFleetMix, tblProjectCharacteristics}.
        m = 0
        For L = 1 To UBound(DelayedRecalcRequiredSubModules)
            If gSubModule(DelayedRecalcRequiredSubModules(L)).DataTableName = SubModuleName.tblProjectCharacteristics Then
                m = L
            End If
            If gSubModule(DelayedRecalcRequiredSubModules(L)).DataTableName = SubModuleName.tblLandUse And m <> 0 Then
                temp = DelayedRecalcRequiredSubModules(L)
                DelayedRecalcRequiredSubModules(L) = DelayedRecalcRequiredSubModules(m)
                DelayedRecalcRequiredSubModules(m) = temp
            End If

        Next
        ' Nothing is written or recalculated unless some listed submodule is dirty. A clean page
        ' goes straight to clearing the highlights and returns True.
        If RecalcRequired Then

            'Reset variables for processing cascade defaults
            gCascadeListProcessed = ""
            gCascadeListProcessedGroupings = ""
            gCascadeTopLevel = True
            ' gCascadeFieldTracking is the queue of fields waiting to cascade. ReDim to element 0
            ' empties it, and its entries are read from index 1.
            ReDim gCascadeFieldTracking(0)

            'Forcing all defaults recalc when acreage has been changed on Project Characteristics
            If frmMain.TotalAcreageChanged = True Then
                ' Tests whether gSubModule index 3 is among the active submodules. The phase dates
                ' are refreshed from the chosen start date before the saves, and
                ' AssignDefaultPhaseDatesByBeginDate runs again after the cascade further down.
                If gActiveSubModules.Contains(CType(3, Long)) Then
                    If frmMain.CascadeDefaultsCheckbox.Checked = True Then
                        queries.UpdateConstructionPhaseFromDefault(frmMain.dtpConstructionPhaseStartDate.Value, False) 'phase dates need to be updated in case of leapyear
                        queries.AssignDefaultPhaseDatesByBeginDate(frmMain.dtpConstructionPhaseStartDate.Value)
                    End If
                End If
            End If

            ' The remark check covers all active submodules before any of them is saved, so one
            ' missing remark leaves every table of the page unwritten.
            If ActiveSubModulesDirty Then
                'This first loop is just to check for field warnings.
                For m = 1 To UBound(gActiveSubModules)

                    ' An entry of "," means the module was checked but has no highlighted field
                    ' now. Anything longer names at least one field that differs from its default,
                    ' and that requires a remark that is not blank.
                    If HighlightedFieldsForActiveModules.ContainsKey(gActiveSubModules(m)) Then
                        If HighlightedFieldsForActiveModules.Item(gActiveSubModules(m)) <> "," Then
                            If String.IsNullOrEmpty(frmMain.GetModuleRemarkControlValue(gSubModule(gActiveSubModules(m)))) OrElse String.IsNullOrEmpty(frmMain.GetModuleRemarkControlValue(gSubModule(gActiveSubModules(m))).Trim()) Then
                                MsgBox("You have entered a non-default value (highlighted in yellow).  You must provide reason or justification (e.g., cite updated reference) for the change in the Remarks before continuing.  To restore the defaults on this page, press the 'Default' button.")
                                ' Under Mono the window gets no focus back from a message box once it has been
                                ' active, and a click into a RichTextBox (the Remarks) then does not focus it.
                                ' Focusing the window hands the focus to its active control, as Windows does.
                                frmMain.Focus()
                                Exit Function
                            End If
                        End If
                    End If

                Next

                'This loop saves the data.
                For m = 1 To UBound(gActiveSubModules)
                    ' Saving stops at the first submodule that fails. Submodules saved before it
                    ' stay written, and the highlight map is kept because the function exits
                    ' before clearing it.
                    If Not gSubModule(gActiveSubModules(m)).HasLineID Then
                        If Not SaveFormBasedFieldsToDatabase(gSubModule(gActiveSubModules(m))) Then
                            Exit Function
                        End If
                    Else
                        If Not SaveDataEntryGridToDatabase(gSubModule(gActiveSubModules(m)), CascadeDefaults) Then
                            Exit Function
                        End If
                    End If
                    If gSubModule(gActiveSubModules(m)).HasRemarks Then
                        If Not SaveRemarksToDatabase(gSubModule(gActiveSubModules(m))) Then
                            Exit Function
                        End If
                    End If
                Next
            End If

            ' With RecalcIgnoreSequence set, this whole per-module cascade is skipped. The
            ' DefaultRecalcWasDelayed assignment at the end then leaves the modules flagged.
            If Not RecalcIgnoreSequence Then
                For L = 1 To UBound(DelayedRecalcRequiredSubModules)
                    ' For project characteristics, the EMFAC lookup tables are rebuilt first. If
                    ' the EMFAC ID did not change, EMFAC_ID is marked processed so its dependents
                    ' are not cascaded again. The NotActuallyShowingList fields of listed modules
                    ' that were not delayed, which are the active ones added above, are marked
                    ' processed too.
                    If gSubModule(DelayedRecalcRequiredSubModules(L)).DataTableName = SubModuleName.tblProjectCharacteristics Then
                        ReloadEMFACEmissionsTables()
                        If Not (gEMFACIDHasChanged) Then
                            gCascadeListProcessed = gCascadeListProcessed & ",EMFAC_ID"
                        End If
                        gEMFACIDHasChanged = False
                        For l1 = 1 To UBound(DelayedRecalcRequiredSubModules)
                            If Not (L = l1) And gSubModule(DelayedRecalcRequiredSubModules(l1)).DefaultRecalcWasDelayed = False Then
                                gCascadeListProcessed = gCascadeListProcessed & gSubModule(DelayedRecalcRequiredSubModules(l1)).NotActuallyShowingList
                            End If
                        Next
                    End If
                    ' A dirty construction-phase grid also gets PhaseNumber added to its dirty
                    ' list. The list is left alone if it holds only the remarks field, already has
                    ' PhaseNumber, or is "All". The comma appended before InStr lets the last
                    ' entry match: ",PhaseName" is searched as ",PhaseName," for ",PhaseNumber,".
                    If gSubModule(DelayedRecalcRequiredSubModules(L)).DataTableName = SubModuleName.tblConstructionPhase Then
                        If Not String.IsNullOrEmpty(gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList) Then
                            If gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList <> ",ConstructionPhaseRemarks" Then
                                If InStr(1, gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList & ",", ",PhaseNumber,") = 0 And gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList <> "All" Then
                                    gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList = gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList & ",PhaseNumber"
                                End If
                            End If
                        End If
                    End If
                    ' Land use follows the same rule with LandUseType: any dirty list other than
                    ' the remarks alone also marks LandUseType dirty.
                    If gSubModule(DelayedRecalcRequiredSubModules(L)).DataTableName = SubModuleName.tblLandUse Then
                        If Not String.IsNullOrEmpty(gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList) Then
                            If Not gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList = ",LandUseRemarks" Then
                                If InStr(1, gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList & ",", ",LandUseType,") = 0 And gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList <> "All" Then
                                    gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList = gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList & ",LandUseType"
                                End If
                            End If
                        End If
                    End If
                    ' gCascadeTopLevel is set before each module's trigger call, so that call does
                    ' the top-level setup and teardown in CheckForTriggers. The empty field name
                    ' is one of the cases that always runs the affected-fields query.
                    gCascadeTopLevel = True
                    CheckForTriggers(gSubModule(DelayedRecalcRequiredSubModules(L)), Not CascadeDefaults, Nothing, Nothing, "")
                    DefaultUsesDependents = True
                    With frmMain
                        .ProgressBar1.Visible = True
                        .ProgressBar1.Value = 0
                        .ProgressBar1.Maximum = 0
                        .Refresh()
                    End With
                    Cursor.Current = Cursors.WaitCursor

                    ' Drains gCascadeFieldTracking in passes. Each pass cascades every entry whose
                    ' waitingonfieldlist is empty and marks it "done". An entry that is still
                    ' waiting sets DefaultUsesDependents so another pass runs, and m keeps the
                    ' first such entry. The inner While rereads UBound on each step, so entries
                    ' added during a pass are reached in the same pass.
                    While DefaultUsesDependents

                        DefaultUsesDependents = False
                        l1 = 1
                        m = 0
                        With frmMain.ProgressBar1
                            ' The bar's maximum grows by the queue length on each pass, and again
                            ' whenever the next step would pass it, so Value never exceeds
                            ' Maximum.
                            .Maximum = .Maximum + UBound(gCascadeFieldTracking)
                        End With

                        While l1 <= UBound(gCascadeFieldTracking)
                            If frmMain.ProgressBar1.Value + 1 > frmMain.ProgressBar1.Maximum Then
                                With frmMain.ProgressBar1
                                    .Maximum = .Maximum + UBound(gCascadeFieldTracking)
                                End With
                            End If
                            With frmMain.ProgressBar1
                                .Value = .Value + 1
                            End With
                            frmMain.lblWaitMessage.Text = ""
                            frmMain.lblWaitMessage.Refresh()

                            ' A ready field cascades at most once per save, since
                            ' gCascadeListProcessed was reset above. The comma-framed InStr
                            ' matches whole names, so ",FleetMixYear" does not count as FleetMix.
                            ' Square brackets around the name are removed before it is passed to
                            ' CheckForTriggers.
                            If gCascadeFieldTracking(l1).waitingonfieldlist = "" Then
                                queries.PutFieldInCascadeList(gCascadeFieldTracking(l1).fieldname, Nothing, Nothing, Nothing)
                                gCascadeFieldTracking(l1).waitingonfieldlist = "done"
                                If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(l1).fieldname & ",") = 0 Then
                                    gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(l1).fieldname
                                    frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(l1).fieldname & " and related"
                                    frmMain.lblWaitMessage.Refresh()
                                    CheckForTriggers(Nothing, Not CascadeDefaults, Nothing, Nothing, Replace(Replace(gCascadeFieldTracking(l1).fieldname, "[", ""), "]", ""))
                                End If
                                ' Each submodule's constants run once per cascade. The token
                                ' "<SubModuleID>Constant", for example ",12Constant", in
                                ' gCascadeListProcessed records that, and the field name
                                ' "ConstantsOnly" selects that mode in the trigger call.
                                If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(l1).submodule.SubModuleID & "Constant,") = 0 Then
                                    gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(l1).submodule.SubModuleID & "Constant"
                                    frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(l1).submodule.SubModuleName
                                    frmMain.lblWaitMessage.Refresh()
                                    datagridhandling.CheckForTriggers(gCascadeFieldTracking(l1).submodule, Not CascadeDefaults, Nothing, Nothing, "ConstantsOnly")
                                End If
                            ElseIf gCascadeFieldTracking(l1).waitingonfieldlist <> "done" And m = 0 Then
                                DefaultUsesDependents = True
                                m = l1
                            End If
                            l1 = l1 + 1
                        End While

                        ' No entry from m on became ready, so every remaining entry is waiting.
                        ' The first name in entry m's waiting list is then removed from all
                        ' entries from m on. The lists start with a comma, so Split puts "" in
                        ' element 0 and that name in element 1: ",A,B" gives {"", "A", "B"}, and
                        ' removing ",A" leaves ",B". Entry m loses one name per forced pass until
                        ' it is empty and ready.
                        If DefaultUsesDependents Then
                            For l2 = m To UBound(gCascadeFieldTracking)
                                If gCascadeFieldTracking(l2).waitingonfieldlist = "" Then Exit For
                            Next
                            If l2 > UBound(gCascadeFieldTracking) Then
                                Dim tempwaitstring() As String = Split(gCascadeFieldTracking(m).waitingonfieldlist, ",")
                                For l2 = m To UBound(gCascadeFieldTracking)
                                    gCascadeFieldTracking(l2).waitingonfieldlist = Replace(gCascadeFieldTracking(l2).waitingonfieldlist, "," & tempwaitstring(1), "")
                                Next
                            End If
                        End If
                    End While

                    ' Hauling trips are recalculated from this module's dirty fields, so the dirty
                    ' list is cleared only after ResetTripsandVMT has read it.
                    ResetTripsandVMT(gSubModule(DelayedRecalcRequiredSubModules(L)))

                    gSubModule(DelayedRecalcRequiredSubModules(L)).DirtyFieldList = ""

                    Cursor.Current = Cursors.Arrow
                    frmMain.lblWaitMessage.Text = ""
                    frmMain.lblWaitMessage.Refresh()
                    frmMain.ProgressBar1.Visible = False

                Next
            End If 'RECALC IGNORE SEQUENCE

            ' These are substring tests. If the FleetMixLandUseSubType field cascaded in this save
            ' but FleetMixYear did not, the EMFAC_ID and FleetMixYear triggers are run for the
            ' page being left, with onScreenOnly False.
            If gCascadeListProcessed.Contains("FleetMixLandUseSubType") AndAlso Not gCascadeListProcessed.Contains("FleetMixYear") Then
                datagridhandling.CheckForTriggers(gSubModule(PrevSubModuleID), False, Nothing, Nothing, "EMFAC_ID")
                datagridhandling.CheckForTriggers(gSubModule(PrevSubModuleID), False, Nothing, Nothing, "FleetMixYear")
            End If

            'Forcing all defaults recalc when acreage has been changed and construction phase has been edited
            If frmMain.TotalAcreageChanged Then
                ' Phase dates are assigned again after the cascade. TotalAcreageChanged is cleared
                ' after both checks, so only one save acts on an acreage change.
                If gActiveSubModules.Contains(CType(3, Long)) Then
                    If frmMain.CascadeDefaultsCheckbox.Checked = True Then
                        queries.AssignDefaultPhaseDatesByBeginDate(frmMain.dtpConstructionPhaseStartDate.Value)
                    End If
                End If
            End If
            frmMain.TotalAcreageChanged = False

            ' A second EMFAC reload after the cascade rebuilds the tables only if the ID changed
            ' while the cascade ran.
            For L = 1 To UBound(DelayedRecalcRequiredSubModules)

                If gSubModule(DelayedRecalcRequiredSubModules(L)).DataTableName = SubModuleName.tblProjectCharacteristics Then
                    ReloadEMFACEmissionsTables()
                End If

                ' With RecalcIgnoreSequence True, every listed module stays flagged, so the next
                ' SavePage collects it again in its first loop. Otherwise the flags are cleared.
                gSubModule(DelayedRecalcRequiredSubModules(L)).DefaultRecalcWasDelayed = RecalcIgnoreSequence

            Next
        End If

        'Clean out highlighted fields. If there was an error, would have exited function before getting here.
        HighlightedFieldsForActiveModules = New Dictionary(Of Integer, String)

        SavePage = True

    End Function

    ''' <summary>
    ''' Recalculate the hauling trips of each phase when a field they depend on has changed
    ''' </summary>
    ''' <param name="moduel"></param>
    ''' <remarks></remarks>
    Private Sub ResetTripsandVMT(ByRef moduel As udtSubModuleInfo)
        ' The hauling trip count is recalculated for every phase in tblTripsAndVMT, not only for
        ' the phases whose fields changed. The same number is stored both as the actual count and
        ' as the default count.
        Dim RecalcHaulingTrips As Boolean
        Dim SaveStatement As String
        Dim dt As DataTable
        Dim haulingTripsNumber As Integer
        Dim phaseName As String
        Dim sb As StringBuilder
        Dim dtPhase As DataTable
        Dim dr As DataRow
        Dim sizeMetric As String
        Dim unitAmount As String
        Dim exportedMaterial As Double
        Dim importedMaterial As Double
        Dim importExportPhased As Boolean
        Dim gradingSizeMetric As String

        ' Runs only when cascading defaults is checked and the dirty list names one of the fields
        ' the trip count depends on.
        If frmMain.CascadeDefaultsCheckbox.Checked Then
            RecalcHaulingTrips = False
            If ContainsTripVMTDependentFields(moduel.DirtyFieldList) Then
                RecalcHaulingTrips = True
            End If
            If RecalcHaulingTrips Then
                SaveStatement = "Select LineID, PhaseName from tblTripsAndVMT"
                dt = New DataTable
                queries.RunQuery(SaveStatement, dt)
                If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                    For Each dr In dt.Rows
                        dtPhase = New DataTable
                        sb = New StringBuilder
                        phaseName = CStr(dr("phasename"))
                        haulingTripsNumber = 0
                        ' A phase named Demolition, in any letter case, reads its size from
                        ' tblDemolition. Every other phase reads tblGrading.
                        ' CalculateHaulingTripsOther gives 0 for names other than Grading and Site
                        ' Preparation, and 0 is also written when no grading row exists.
                        If String.Compare(phaseName, "Demolition", True) = 0 Then
                            sb.Append("select coalesce(b.phasename,'') as  phasename ,")
                            sb.Append("coalesce(b.DemolitionSizeMetric,'') as DemolitionSizeMetric , ")
                            sb.Append("coalesce(b.DemolitionUnitAmount,0)  as DemolitionUnitAmount ")
                            sb.Append("from tblDemolition as b   ")
                            sb.Append("  where b.PhaseName='")
                            ' The phase name goes into the SQL text with single quotes doubled:
                            ' Owner's Phase becomes Owner''s Phase.
                            sb.Append(Replace(CStr(dr("PhaseName")), "'", "''"))
                            sb.Append("'")
                            queries.RunQuery(sb.ToString(), dtPhase)
                            ' Only the first matching demolition row is read.
                            sizeMetric = CStr(dtPhase.Rows(0)("DemolitionSizeMetric"))
                            unitAmount = CStr(dtPhase.Rows(0)("DemolitionUnitAmount"))
                            haulingTripsNumber = CInt(CalculateHaulingTripsDemolition(sizeMetric, CDbl(unitAmount)))
                        Else
                            sb.Append("select coalesce(a.phasename,'') as  phasename ,")
                            sb.Append("coalesce(a.ImportExportPhased,0) as ImportExportPhased,")
                            sb.Append("coalesce(a.MaterialImported,0) as MaterialImported, ")
                            sb.Append("coalesce(a.MaterialExported,0) as MaterialExported , ")
                            sb.Append("coalesce(a.GradingSizeMetric,'') as GradingSizeMetric   ")
                            sb.Append("from tblgrading as a ")
                            sb.Append(" where a.PhaseName='")
                            sb.Append(Replace(CStr(dr("PhaseName")), "'", "''"))
                            sb.Append("'")
                            queries.RunQuery(sb.ToString(), dtPhase)
                            If dtPhase IsNot Nothing AndAlso dtPhase.Rows.Count > 0 Then
                                importExportPhased = DbValueToBoolean(dtPhase.Rows(0)("ImportExportPhased"))
                                importedMaterial = CDbl(dtPhase.Rows(0)("MaterialImported"))
                                exportedMaterial = CDbl(dtPhase.Rows(0)("MaterialExported"))
                                gradingSizeMetric = CStr(dtPhase.Rows(0)("GradingSizeMetric"))
                                haulingTripsNumber = CalculateHaulingTripsOther(phaseName, importExportPhased, importedMaterial, exportedMaterial, gradingSizeMetric)
                            End If
                        End If
                        ' The trips table is matched by phase name, and the defaults table by the
                        ' LineID of the same trips row.
                        SaveStatement = String.Format("update tblTripsAndVMT set HaulingTripNumber = {0} where phasename='{1}'", haulingTripsNumber, Replace(phaseName, "'", "''"))
                        queries.RunQuery(SaveStatement)
                        SaveStatement = String.Format("update defTripsAndVMT set DefaultHaulingTripNumber = {0} where lineID='{1}'", haulingTripsNumber, dr("LineID"))
                        queries.RunQuery(SaveStatement)
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Calculate hauling trips needed for all phases except demolition
    ''' </summary>
    ''' <param name="phaseName"></param>
    ''' <param name="importExportPhased"></param>
    ''' <param name="importedMaterial"></param>
    ''' <param name="exportedMaterial"></param>
    ''' <param name="gradingSizeMetric"></param>
    ''' <remarks></remarks>
    Private Function CalculateHaulingTripsOther(ByVal phaseName As String, ByVal importExportPhased As Boolean, ByVal importedMaterial As Double, ByVal exportedMaterial As Double, ByVal gradingSizeMetric As String) As Integer
        ' Worked example: Grading, not phased, 600 imported and 200 exported gives 800. A size
        ' metric that does not start with C scales this to 632.8, and dividing by 8 gives 79.1,
        ' which becomes 79. Phased, the larger amount is used instead: 600 × 0.791 / 8 = 59.325,
        ' so 59.
        Dim haulingTripsNumber As Double = 0
        If String.Compare(phaseName, "Grading", True) = 0 OrElse String.Compare(phaseName, "Site Preparation", True) = 0 Then
            If importExportPhased Then
                'take max of export or import
                haulingTripsNumber = Math.Max(importedMaterial, exportedMaterial)
            Else
                'not phased, so add both
                haulingTripsNumber = importedMaterial + exportedMaterial
            End If
            'account for compaction rate
            If String.IsNullOrEmpty(gradingSizeMetric) OrElse gradingSizeMetric.Substring(0, 1) <> "C" Then
                'size metric is volume in cubic yards which is in-situ volume - need to account for how it swells or compresses due to compaction rate
                haulingTripsNumber *= 0.791 'assume grading material is dirt with compaction rate .791
            End If

            'Assume truck capacity is 8 cubic yards
            haulingTripsNumber /= 8
        End If

        ' CInt rounds to the nearest integer and sends halves to the even neighbour, so 12.5
        ' becomes 12 and 13.5 becomes 14.
        Return CInt(haulingTripsNumber)
    End Function

    ''' <summary>
    ''' Building Square Footage is turned into cubic yards at 0.046 per square foot; any other
    ''' metric uses the unit amount directly. Example: 10,000 square feet gives 460, which divided
    ''' by 1.2641662 is about 363.88, and divided by 8 is about 45.48, so 45. With no As clause the
    ''' function returns Object, and the caller's CInt converts it.
    ''' </summary>
    Private Function CalculateHaulingTripsDemolition(ByVal sizeMetric As String, ByVal unitAmount As Double)
        Dim haulingTripsNumber As Double = 0
        If String.Compare(sizeMetric, "Building Square Footage", True) = 0 Then
            Dim volume_cubic_yards = (unitAmount * 0.046)
            haulingTripsNumber = volume_cubic_yards
        Else
            haulingTripsNumber = unitAmount
        End If
        'account for compaction rate
        haulingTripsNumber /= 1.2641662 'assume demolition material is dirt with compaction rate .791
        'Assume truck capacity is 8 cubic yards
        haulingTripsNumber /= 8

        Return CInt(haulingTripsNumber)
    End Function
    ''' <summary>
    ''' Returns True when any of the six names appears anywhere in the dirty list as a substring,
    ''' not only as a whole comma-delimited entry. An empty or Nothing list gives False. With no As
    ''' clause, the result comes back as a boxed Boolean.
    ''' </summary>
    Private Function ContainsTripVMTDependentFields(ByVal dirtyFields As String)
        '(old trip table's gridname (or tablename in new structure - trips are copied to new structure but not on a per table basis)
        'or module) has a "Dirty" field that could require recalculation of phase's haul trips.
        Dim containsFields As Boolean = False
        Dim TripVMTDependentFields() As String = {"DemolitionSizeMetric", "DemolitionUnitAmount", "GradingSizeMetric", "MaterialImported", "MaterialExported", "ImportExportPhased"}
        Dim j As Integer
        If Not String.IsNullOrEmpty(dirtyFields) Then
            For j = 0 To UBound(TripVMTDependentFields)
                If dirtyFields.Contains(TripVMTDependentFields(j)) Then
                    containsFields = True
                    Exit For
                End If
            Next
        End If
        Return containsFields

    End Function

    ''' <summary>
    ''' Loads the first Remarks value returned for the submodule into its remark control, or blanks
    ''' the control when no row comes back. The Tag receives the submodule's position in gSubModule,
    ''' counted from 1, the same module number ReloadFormBasedFields puts in field-control tags.
    ''' With no match it stays 0.
    ''' </summary>
    Friend Sub ReloadRemarkFields(ByVal subModule As udtSubModuleInfo)
        Dim ctl As Control
        Dim RecNum As Long
        Dim ModuleNum As Long
        Dim dt As New DataTable

        If subModule.HasRemarks Then
            ctl = frmMain.GetModuleRemarkControl(subModule)
            queries.RunQuery(queries.GetRemarkQueryString(subModule), dt)
            If dt.Rows.Count > 0 Then
                ctl.Text = DbValueToString(dt.Rows(0)("Remarks"))
            Else
                ctl.Text = ""
            End If

            'Store record num and module in Tag property of controls to retain which remark belongs to which module
            For ModuleNum = 1 To UBound(gSubModule)
                If gSubModule(ModuleNum).SubModuleID = subModule.SubModuleID Then
                    RecNum = ModuleNum
                    Exit For
                End If
            Next
            ctl.Tag = RecNum
        End If

    End Sub

    ''' <summary>
    ''' Where assigning a cell into a row inserts it (Mono), the displaced cell after it is dropped.
    ''' Mono's grid keeps a dropped current cell as current, so the new cell takes its place.
    ''' </summary>
    Friend Sub DropDisplacedCell(ByVal row As DataGridViewRow, ByVal index As Integer)
        ' When the counts match, the assignment replaced the cell and nothing is done. Callers
        ' pass the index they just assigned, so the cell pushed aside sits at index + 1.
        If row.Cells.Count > row.DataGridView.Columns.Count Then
            If row.DataGridView.CurrentCell Is row.Cells(index + 1) Then row.DataGridView.CurrentCell = row.Cells(index)
            row.Cells.RemoveAt(index + 1)
        End If
    End Sub

    ''' <summary>
    ''' Inverse of SaveDataEntryGridToDatabase. With no row, the grid of the current season is
    ''' rebuilt from GetGridDisplayParametersQueryString (one column per field, Name and Tag the
    ''' field name, hidden Default and lookup columns) and filled from GetGridFillQueryString. The
    ''' grid is unbound, so the per-row combo cells stay when it is shown or sorted. The LineIDs and
    ''' phases read are kept for the save, and Timer1 then checks the cells and highlights. With a
    ''' row, only that row's drop-down cells are rebuilt.
    ''' Drop-down and date columns are forced: date columns hold CalendarCells, and each drop-down
    ''' cell becomes a combo filled from the lookups of its own row.
    ''' </summary>
    Friend Sub ReloadGrid(ByRef SubModule As udtSubModuleInfo, ByVal row As DataGridViewRow)
        ' Picks the grid of the current season when the submodule has one grid per season: "A"
        ' uses grid 1, "S" grid 2, and any other season grid 3. Submodules without seasons use
        ' grid 1.
        Dim j As Long = IIf(SubModule.RequiresSeason, IIf(gSeason = "A", 1, IIf(gSeason = "S", 2, 3)), 1)
        Dim dg As DataGridView = SubModule.DataGrid(j)
        Dim dt As New DataTable
        Dim dd As New DataTable
        Dim lst As DataTable
        Dim dr As DataRow
        Dim ddRows() As DataRow
        Dim col As DataGridViewColumn
        Dim objRow As DataGridViewRow
        Dim comboCell As DataGridViewComboBoxCell
        Dim values() As Object
        Dim lookupvalues() As String
        Dim DefaultTextField As String
        Dim DefaultValueField As String
        Dim SaveStatement As String
        Dim FieldName As String
        Dim CellValue As String
        ' Names of drop-down columns framed by commas, for example ",LandUseType,LandUseSubType,",
        ' so InStr with ",name," finds whole names only.
        Dim DropDownFields As String = ","
        Dim n As Integer

        If dg Is Nothing Then Exit Sub
        ' Raised for the whole rebuild and lowered after the outer Try, so it is cleared even when
        ' an error was caught and logged.
        gDisableFieldChanges = True
        Try
            If row Is Nothing Then
                queries.RunQuery(queries.GetGridDisplayParametersQueryString(SubModule), dd)
                queries.RunQuery(queries.GetGridFillQueryString(SubModule), dt)
                ' Cancels an edit left on the new-row line and leaves the current cell, so the
                ' grid gives that line again with the new columns.
                dg.CancelEdit()
                dg.CurrentCell = Nothing
                dg.Columns.Clear()
                dg.AllowUserToAddRows = SubModule.UserCanAddToTable
                dg.AllowUserToDeleteRows = SubModule.UserCanAddToTable
                For Each dr In dd.Rows
                    FieldName = dr("DataFieldName")
                    ' The lookup rows are not limited to this submodule, so a name can repeat.
                    If Not dg.Columns.Contains(FieldName) Then
                        If DbValueToBoolean(dr("IsDateField")) Then
                            col = New DataGridViewColumn(New CalendarCell)
                        ElseIf DbValueToBoolean(dr("IsCheckBox")) Then
                            col = New DataGridViewCheckBoxColumn
                        Else
                            col = New DataGridViewTextBoxColumn
                        End If
                        col.Name = FieldName
                        col.Tag = FieldName
                        col.HeaderText = DbValueToString(dr("GridColumnHeader"))
                        col.Visible = DbValueToBoolean(dr("IsVisible"))
                        ' A width below the column's minimum leaves the default width. So does a
                        ' width Val reads as 0.
                        If Val(DbValueToString(dr("GridFieldWidth"))) >= col.MinimumWidth Then col.Width = Val(DbValueToString(dr("GridFieldWidth")))
                        If DbValueToString(dr("DropDownTypeName")) <> "" Then DropDownFields = DropDownFields & FieldName & ","
                        ' ButtonRecalculatePhase writes and sorts the display order in column 0.
                        dg.Columns.Insert(IIf(FieldName = "PhaseDisplayOrder", 0, dg.Columns.Count), col)
                    End If
                Next
                ' Indexed by column index. ReDim takes an upper bound, so the array has one spare
                ' slot. A column is forced when it holds CalendarCells or its name is in
                ' DropDownFields.
                ReDim SubModule.ForceComboboxColumns(dg.Columns.Count)
                For Each col In dg.Columns
                    SubModule.ForceComboboxColumns(col.Index) = TypeOf col.CellTemplate Is CalendarCell Or InStr(DropDownFields, "," & col.Name & ",") > 0
                Next

                ' Rows are read by column name. A land-use lookup column, tagged LandUseType, is
                ' selected as LandUseSubType. The arrays are 1-based in grid order.
                ReDim SubModule.OriginalLineIDs(dt.Rows.Count)
                ' Slot 0 stays unused, so query row n maps to index n. SaveDataEntryGridToDatabase
                ' compares these arrays with the grid to find deleted lines and renamed phases.
                ReDim SubModule.OriginalPhaseNumbers(dt.Rows.Count)
                ReDim SubModule.OriginalPhaseNames(dt.Rows.Count)
                For n = 1 To dt.Rows.Count
                    dr = dt.Rows(n - 1)
                    ' One value per column, in grid order. Columns with no matching query column
                    ' stay Nothing, and check-box columns receive a Boolean rather than the raw
                    ' database value.
                    ReDim values(dg.Columns.Count - 1)
                    For Each col In dg.Columns
                        FieldName = IIf(col.Name = "LandUseType" And Not dt.Columns.Contains(col.Name), "LandUseSubType", col.Name)
                        If dt.Columns.Contains(FieldName) Then
                            values(col.Index) = IIf(TypeOf col Is DataGridViewCheckBoxColumn, DbValueToBoolean(dr(FieldName)), dr(FieldName))
                        End If
                    Next
                    dg.Rows.Add(values)
                    SubModule.OriginalLineIDs(n) = Val(DbValueToString(dr("LineID")))
                    ' The phase number is normalized through Val and CStr, so "3" and "3.0" both
                    ' store "3". This is the same form SaveDataEntryGridToDatabase gets when it
                    ' reads phase numbers for the comparison.
                    If dt.Columns.Contains("PhaseNumber") Then SubModule.OriginalPhaseNumbers(n) = CStr(Val(DbValueToString(dr("PhaseNumber"))))
                    If dt.Columns.Contains("PhaseName") Then SubModule.OriginalPhaseNames(n) = DbValueToString(dr("PhaseName"))
                Next
            End If

            ' A failure leaves an editable combo holding the value, so Timer1 does not reload again.
            For Each col In dg.Columns
                ' Replaces each cell of a forced drop-down column with a combo cell; date columns
                ' are skipped. ddRows is looked up on the first row of a column and reused for its
                ' other rows. The lookup values and the list itself are fetched again for each
                ' row.
                If SubModule.ForceComboboxColumns(col.Index) And Not TypeOf col.CellTemplate Is CalendarCell Then
                    ddRows = Nothing
                    For Each objRow In IIf(row Is Nothing, dg.Rows, New DataGridViewRow() {row})
                        ' A full reload skips the new-row line. When one row is given, it is
                        ' rebuilt even if it is the new row.
                        If objRow.IsNewRow And row Is Nothing Then Continue For
                        ' The row Tag carries the table name, the same form CheckForTriggers
                        ' writes into row tags.
                        objRow.Tag = SubModule.DataTableName
                        comboCell = New DataGridViewComboBoxCell
                        comboCell.Tag = "UserCanEdit"
                        CellValue = DbValueToString(objRow.Cells(col.Index).Value)
                        Try
                            If ddRows Is Nothing Then
                                ddRows = New DataRow() {}
                                ' dd, which held the display parameters, is queried again for the
                                ' fields this column's drop-down affects. Select keeps only this
                                ' submodule's drop-down rows.
                                queries.RunQuery(queries.GetFieldsAffectedByDropDownQueryString(SubModule, col.Tag, "", True), dd)
                                ddRows = dd.Select("SubModuleID=" & SubModule.SubModuleID & " and IsDropDown=1")
                            End If
                            SaveStatement = ""
                            If ddRows.Length > 0 Then
                                queries.GetLookupValuesForDefaultOrDropDown(ddRows(0), objRow.Cells(col.Index), objRow, False, lookupvalues)
                                SaveStatement = queries.GetDropDownQueryString(ddRows(0)("dropdowntypename"), False, lookupvalues, DefaultTextField, DefaultValueField)
                            End If
                            lst = New DataTable
                            queries.RunQuery(SaveStatement, lst)
                            ' When lst has no columns, OrElse keeps ddRows(0) from being read.
                            ' Such a list, or one the user may override, becomes an editable combo
                            ' of plain texts. Otherwise the combo is bound to the table and tagged
                            ' UserCannotEdit.
                            If lst.Columns.Count = 0 OrElse DbValueToBoolean(ddRows(0)("UserCanOverride")) Then
                                FillComboManually(comboCell, lst, "TextField", "ValueField")
                            Else
                                comboCell.DisplayMember = "TextField"
                                comboCell.ValueMember = "ValueField"
                                comboCell.DataSource = lst
                                comboCell.Tag = "UserCannotEdit"
                            End If
                        Catch ex As Exception
                            Logger.Log(LoggerType.Error, "Error in ReloadGrid.", ex)
                        End Try
                        ' An editable combo gets the stored value inserted at the top when its
                        ' list lacks it, so the value stays selectable.
                        If comboCell.Tag = "UserCanEdit" Then ExpandComboToIncludeValue(comboCell, CellValue)
                        comboCell.DisplayStyleForCurrentCellOnly = True
                        comboCell.AutoComplete = True
                        objRow.Cells(col.Index) = comboCell
                        DropDisplacedCell(objRow, col.Index)
                        ' A bound combo with no stored value takes DBNull instead of an empty
                        ' string. The value is set after the cell has joined the row.
                        comboCell.Value = IIf(CellValue = "" And comboCell.Tag = "UserCannotEdit", DBNull.Value, CellValue)
                    Next
                End If
            Next

            ' Only a full reload marks the grid for the Timer1 check; rebuilding a single row
            ' leaves the load state alone.
            If row Is Nothing Then
                SubModule.SuccessfullyLoadedGrid(j) = False
                SubModule.LoadedAtLeastOnce = True
                frmMain.Timer1.Enabled = True
            End If
        Catch ex As Exception
            Logger.Log(LoggerType.Error, "Error in ReloadGrid.", ex)
        End Try
        gDisableFieldChanges = False

    End Sub

    ''' <summary>
    ''' Inverse of SaveFormBasedFieldsToDatabase: the module's row and its defaults go into the
    ''' chk/cbx/dtp/txt controls with the type codes the save reads them by. Plain and default
    ''' fields come first, since drop-down lists look up other fields on the form. An empty table
    ''' leaves the controls blank, and a blank date leaves its picker. Each field control carries
    ''' the gSubModule index in Tag, is highlighted against its default, and on the first load is
    ''' connected to Field_Change and Field_GotFocus.
    ''' </summary>
    Friend Sub ReloadFormBasedFields(ByRef SubModule As udtSubModuleInfo)
        Dim dtFields As New DataTable
        Dim dt As New DataTable
        Dim dd As New DataTable
        Dim lst As DataTable
        Dim dr As DataRow
        Dim ddRows() As DataRow
        Dim ctl As Control
        Dim combo As ComboBox
        Dim FieldName As String
        Dim FieldType As String
        Dim FieldValue As String
        Dim lookupvalues() As String
        Dim DefaultTextField As String
        Dim DefaultValueField As String
        Dim ModuleNum As Long
        Dim pass As Integer
        Dim n As Integer

        ' Finds this submodule's position in gSubModule for the control tags. If nothing matches,
        ' ModuleNum ends one past the last index.
        For ModuleNum = 1 To UBound(gSubModule)
            If gSubModule(ModuleNum).SubModuleID = SubModule.SubModuleID Then Exit For
        Next

        gDisableFieldChanges = True
        Try
            queries.RunQuery(queries.GetGridDisplayParametersQueryString(SubModule), dtFields)
            queries.RunQuery(queries.GetGridFillQueryString(SubModule), dt)
            ' Two passes over the same field rows. Pass 1 writes non-drop-down values; pass 2
            ' fills drop-downs, tags the controls, attaches handlers and highlights.
            For pass = 1 To 2
                For Each dr In dtFields.Rows
                    ' The type codes of GetFormCellsToTableQueryString. Default rows have no
                    ' drop-down, and a date field is the one shown in a date picker.
                    FieldName = dr("DataFieldName")
                    ' Codes: B for a check box, DD for a field with a drop-down type, Z when a dtp
                    ' control exists for the field, and T otherwise. These select the prefix chk,
                    ' cbx, dtp or txt. Example: a plain field Population with no dtpPopulation
                    ' control becomes T and is written to txtPopulation.
                    FieldType = IIf(DbValueToBoolean(dr("IsCheckBox")), "B", IIf(DbValueToString(dr("DropDownTypeName")) <> "", "DD", IIf(frmMain.GetControlByName("dtp" & FieldName) Is Nothing, "T", "Z")))
                    ctl = frmMain.GetControlByName(IIf(FieldType = "B", "chk", IIf(FieldType = "DD", "cbx", IIf(FieldType = "Z", "dtp", "txt"))) & FieldName)
                    ' A field with no control on the form, or no column in the fill query, is
                    ' skipped in both passes.
                    If ctl Is Nothing Or Not dt.Columns.Contains(FieldName) Then Continue For
                    FieldValue = ""
                    ' An empty fill table leaves FieldValue empty, so the controls are blanked.
                    If dt.Rows.Count > 0 Then FieldValue = DbValueToString(dt.Rows(0)(FieldName))

                    If FieldType = "DD" And pass = 2 Then
                        combo = ctl
                        lst = New DataTable
                        queries.RunQuery(queries.GetFieldsAffectedByDropDownQueryString(SubModule, FieldName, "", True), dd)
                        ddRows = dd.Select("SubModuleID=" & SubModule.SubModuleID & " and IsDropDown=1")
                        If ddRows.Length > 0 Then
                            queries.GetLookupValuesForDefaultOrDropDown(ddRows(0), Nothing, Nothing, False, lookupvalues)
                            queries.RunQuery(queries.GetDropDownQueryString(ddRows(0)("dropdowntypename"), False, lookupvalues, DefaultTextField, DefaultValueField), lst)
                        End If
                        ' Filled as PutValueInCell fills lists: an editable list gets the texts and
                        ' takes any value, a fixed list is bound and selected by value.
                        If lst.Columns.Count = 0 OrElse DbValueToBoolean(ddRows(0)("UserCanOverride")) Then
                            ' The combo is unbound before Items.Clear, because a ComboBox with a
                            ' DataSource does not allow its Items to be changed.
                            combo.DataSource = Nothing
                            combo.Items.Clear()
                            FillComboManually(combo, lst, "TextField", "ValueField")
                            ExpandComboToIncludeValue(combo, FieldValue)
                            combo.Text = FieldValue
                        Else
                            ' Text from an earlier list would stay where nothing is selected (Mono).
                            combo.Text = ""
                            combo.DisplayMember = "TextField"
                            combo.ValueMember = "ValueField"
                            combo.DataSource = lst
                            ' With exactly one row, that row is preselected. The loop then selects
                            ' the row whose ValueField equals the stored value; if values repeat,
                            ' the last match wins.
                            combo.SelectedIndex = IIf(lst.Rows.Count = 1, 0, -1)
                            For n = 0 To lst.Rows.Count - 1
                                If DbValueToString(lst.Rows(n)("ValueField")) = FieldValue Then combo.SelectedIndex = n
                            Next
                        End If
                    ElseIf FieldType <> "DD" And pass = 1 And (FieldType <> "Z" Or FieldValue <> "") Then
                        ' Check-box values are normalized to "1" or "0" before
                        ' SetControlValueByName.
                        frmMain.SetControlValueByName(FieldName, FieldType, IIf(FieldType = "B", IIf(DbValueToBoolean(FieldValue), "1", "0"), FieldValue))
                    End If

                    ' HasDefaultValue 1 marks a Default row; the others are the fields themselves.
                    If pass = 2 And DbValueToString(dr("HasDefaultValue")) <> "1" Then
                        ' The Tag holds the module number that CheckHighlight reads to key
                        ' HighlightedFieldsForActiveModules.
                        ctl.Tag = ModuleNum
                        ' A twin with no default column (the land-use totals) holds the field's own value.
                        If DbValueToString(dr("HasDefaultValue")) = "0" And Not frmMain.GetControlByName("txtDefault" & FieldName) Is Nothing Then
                            frmMain.GetControlByName("txtDefault" & FieldName).Text = FieldValue
                        End If
                        ' Handlers are attached on the first load only. Calling AddHandler on
                        ' every reload would add another subscription, and Field_Change would then
                        ' run once for each load.
                        If Not SubModule.LoadedAtLeastOnce Then
                            AddHandler ctl.GotFocus, AddressOf frmMain.Field_GotFocus
                            ' Only the user's own edits count: values the code puts in do not re-enter.
                            If TypeOf ctl Is CheckBox Then
                                AddHandler CType(ctl, CheckBox).Click, AddressOf frmMain.Field_Change
                            ElseIf TypeOf ctl Is ComboBox Then
                                AddHandler CType(ctl, ComboBox).SelectionChangeCommitted, AddressOf frmMain.Field_Change
                            Else
                                AddHandler ctl.Validated, AddressOf frmMain.Field_Change
                            End If
                        End If
                        ' A highlight left from before goes first: CheckHighlight keeps it where the default is now empty.
                        If ctl.BackColor = Color.Yellow Then
                            ctl.BackColor = Color.White
                        End If
                        CheckHighlight(Nothing, ctl)
                    End If
                Next
            Next
            ' Set only after both passes finish; an exception skips it.
            SubModule.LoadedAtLeastOnce = True
        Catch ex As Exception
            Logger.Log(LoggerType.Error, "Error in ReloadFormBasedFields.", ex)
        End Try
        gDisableFieldChanges = False

    End Sub

    ''' <summary>
    ''' Writes a form-based submodule by running the statements GetFormCellsToTableQueryString
    ''' builds, from index 1. Returns True only when the statements were built and all of them ran.
    ''' A submodule with HasLineID returns False without writing. An error shows a message box and
    ''' returns False.
    ''' </summary>
    Friend Function SaveFormBasedFieldsToDatabase(ByVal submodule As udtSubModuleInfo) As Boolean
        Dim j As Long
        Dim QueryStrings() As String
        Dim lRetVal As Boolean
        Try
            lRetVal = False

            'Can't do module with Lineid > 0 here, must do datagrid

            If Not submodule.HasLineID Then
                lRetVal = False
                If queries.GetFormCellsToTableQueryString(submodule, QueryStrings) Then
                    For j = 1 To UBound(QueryStrings)
                        queries.RunQuery(QueryStrings(j))
                    Next
                    lRetVal = True
                End If

            End If

        Catch ex As Exception
            MsgBox("Error: " & ex.Message)
            Logger.Log(LoggerType.Error, "Error in SaveFormBasedFieldsToDatabase.", ex)
        End Try
        Return lRetVal

    End Function

    ''' <summary>
    ''' Save each line in grid to database
    ''' </summary>
    ''' <param name="SubModule"></param>
    ''' <param name="CascadeDefaults"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function SaveDataEntryGridToDatabase(ByRef SubModule As udtSubModuleInfo, ByVal CascadeDefaults As Boolean) As Boolean
        ' Same season-to-grid mapping as ReloadGrid. j is reused later as a loop index.
        Dim j As Long = IIf(SubModule.RequiresSeason, IIf(gSeason = "A", 1, IIf(gSeason = "S", 2, 3)), 1)
        Dim m As Integer
        Dim n As Integer
        Dim PhaseNameColumn As Integer
        Dim PhaseStartDateColumn As Integer
        Dim PhaseEndDateColumn As Integer
        Dim PhaseType As Integer
        Dim PhaseNumber As Integer
        Dim NumberOfEquipmentMitigatedColumn As Integer
        Dim totalNumberOfEquipmentMitigatedColumn As Integer
        Dim HW_TTP As Integer 'home work % of trip type
        Dim HS_TTP As Integer 'home school % of trip type
        Dim HO_TTP As Integer 'home other % of trip type
        Dim CC_TTP As Integer 'commute commercial % of trip type
        Dim CW_TTP As Integer 'commute industrial workers % of trip type
        Dim CNW_TTP As Integer 'commute non-working % of trip type
        Dim PR_TTP As Integer 'percentage of trip type purpose - primary
        Dim DV_TTP As Integer 'percentage of trip type purpose - diverted
        Dim PB_TTP As Integer 'percentage of trip type purpose - pass by
        Dim PhaseNumber2 As Long
        Dim objColumn As DataGridViewColumn

        Dim ThisPhaseName As String
        Dim ThisPhaseType As String
        Dim ThisPhaseFinishedButInvalidDates As String
        Dim PhaseNumbers() As String
        Dim SaveStatements() As String
        Dim SaveStatement As String
        Dim LineIDs() As Long
        Dim IDList As String
        Dim objRow As DataGridViewRow
        Dim Passedvalidation As Boolean = False

        Dim RecordExists As Boolean
        Dim OriginalLineIDsToDelete() As String
        Dim PhaseNumbersSearch() As String

        Dim aerobicTotal As Decimal
        Dim septicTotal As Decimal
        Dim facultativeTotal As Decimal
        Dim anaerobicTotal As Decimal
        Dim aerobicAndLagoonsTotal As Decimal
        Dim digesterPercentageToCombustion As Decimal
        Dim digesterPercentageToCogen As Decimal
        Dim percentageSum As Decimal


        Try
            If Not (SubModule.DataGrid(j) Is Nothing) Then
                ThisPhaseFinishedButInvalidDates = ""
                ThisPhaseName = ""
                ThisPhaseType = ""
                ' Phase checks run for the construction-phase grid and for grids filtered by
                ' phase. Columns are found by Tag, and a column not found keeps -1.
                If SubModule.DataTableName = SubModuleName.tblConstructionPhase Or SubModule.FiltersByPhase Then
                    'get phasename,phasetype, phasenumber, phasestartdate, phaseenddate, and constructionphaseduration columns
                    m = 0 ' counter for all the vectormetricsongrid columns
                    PhaseNameColumn = -1
                    PhaseType = -1
                    PhaseNumber = -1
                    PhaseStartDateColumn = -1
                    PhaseEndDateColumn = -1

                    For Each objColumn In SubModule.DataGrid(j).Columns
                        If objColumn.Tag = "PhaseName" Then
                            PhaseNameColumn = m
                        End If
                        If objColumn.Tag = "PhaseType" Then
                            PhaseType = m
                        End If
                        If objColumn.Tag = "PhaseNumber" Then
                            PhaseNumber = m
                        End If
                        If objColumn.Tag = "PhaseStartDate" Then
                            PhaseStartDateColumn = m
                        End If
                        If objColumn.Tag = "PhaseEndDate" Then
                            PhaseEndDateColumn = m
                        End If
                        m = m + 1
                    Next

                    PhaseNumber2 = 0
                    ReDim PhaseNumbers(0 To SubModule.DataGrid(j).Rows.Count)
                    ReDim PhaseNumbersSearch(0 To SubModule.DataGrid(j).Rows.Count)

                    ' Walks the rows in grid order and, for construction phases, stops at the
                    ' first problem. ThisPhaseName, ThisPhaseType and
                    ' ThisPhaseFinishedButInvalidDates record that problem for the messages shown
                    ' after the save statements are built. Phase-filtered grids get gPhaseName
                    ' written into every row and committed at once.
                    For Each objRow In SubModule.DataGrid(j).Rows
                        PhaseNumber2 = PhaseNumber2 + 1
                        If SubModule.FiltersByPhase Then
                            objRow.Cells(PhaseNameColumn).Value = gPhaseName
                            objRow.Cells(PhaseNameColumn).DataGridView.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
                        End If
                        If SubModule.DataTableName = SubModuleName.tblConstructionPhase Then
                            PhaseNumbers(PhaseNumber2) = DbValueToString(objRow.Cells(PhaseNameColumn).Value)
                            ' PhaseNumbersSearch keeps the row's phase number as it was before the
                            ' renumbering below. The rename step later matches it against
                            ' OriginalPhaseNumbers from the last load.
                            PhaseNumbersSearch(PhaseNumber2) = Val(DbValueToString(objRow.Cells(PhaseNumber).Value))

                            ' A name equal to any earlier row's name is a duplicate. A blank name
                            ' or type is reported as "Line n", where n is the row's position
                            ' counted from 1, and the new-row line is exempt.
                            For n = 1 To PhaseNumber2 - 1
                                If PhaseNumbers(PhaseNumber2) = PhaseNumbers(n) Then
                                    ThisPhaseName = PhaseNumbers(PhaseNumber2)
                                    Exit For
                                End If
                            Next
                            If PhaseNumbers(PhaseNumber2) = "" And Not (objRow.IsNewRow) Then
                                ThisPhaseName = "Line " & PhaseNumber2
                            End If
                            If DbValueToString(objRow.Cells(PhaseType).Value) = "" And Not (objRow.IsNewRow) Then
                                ThisPhaseType = "Line " & PhaseNumber2
                            End If

                            If ThisPhaseName = "" And ThisPhaseType = "" Then
                                ' A valid row gets PhaseNumber set to its position, so phases are
                                ' renumbered 1, 2, 3 in grid order on every save. A missing or
                                ' unparsable start or end date stops the walk and is reported.
                                objRow.Cells(PhaseNumber).Value = PhaseNumber2
                                objRow.Cells(PhaseNumber).DataGridView.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
                                If DbValueToString(objRow.Cells(PhaseStartDateColumn).Value) = "" Or Not (IsDate(DbValueToString(objRow.Cells(PhaseStartDateColumn).Value))) Or DbValueToString(objRow.Cells(PhaseEndDateColumn).Value) = "" Or Not (IsDate(DbValueToString(objRow.Cells(PhaseEndDateColumn).Value))) Then
                                    ThisPhaseFinishedButInvalidDates = PhaseNumbers(PhaseNumber2)
                                    GoTo exitvalidationstuffhere
                                End If
                            Else
                                GoTo exitvalidationstuffhere
                            End If
                        End If
                    Next
exitvalidationstuffhere:
                End If

                Select Case SubModule.DataTableName

                    ' The mitigated count must lie between 0 and the row's total. PhaseNameColumn
                    ' is reused here for the equipment-type column, so the message can name the
                    ' row. Any failure returns False before anything is written.
                    Case "tblConstEquipMitigation"

                        m = 0
                        NumberOfEquipmentMitigatedColumn = -1
                        totalNumberOfEquipmentMitigatedColumn = -1

                        For Each objColumn In SubModule.DataGrid(j).Columns
                            If objColumn.Tag = "NumberOfEquipmentMitigated" Then
                                NumberOfEquipmentMitigatedColumn = m
                            End If
                            If objColumn.Tag = "TotalNumberOfEquipmentMitigated" Then
                                totalNumberOfEquipmentMitigatedColumn = m
                            End If
                            If objColumn.Tag = "ConstMitigationEquipmentType" Then
                                PhaseNameColumn = m
                            End If
                            m = m + 1
                        Next
                        For Each objRow In SubModule.DataGrid(j).Rows
                            If Val(DbValueToString(objRow.Cells(NumberOfEquipmentMitigatedColumn).Value)) < 0 Or Val(DbValueToString(objRow.Cells(NumberOfEquipmentMitigatedColumn).Value)) > Val(DbValueToString(objRow.Cells(totalNumberOfEquipmentMitigatedColumn).Value)) Then
                                MsgBox("Invalid Mitigated Count for " & objRow.Cells(PhaseNameColumn).Value)
                                Exit Function
                            End If
                        Next

                    Case "tblVehicleTrips"

                        m = 0
                        HW_TTP = -1
                        HS_TTP = -1
                        HO_TTP = -1
                        CC_TTP = -1
                        CW_TTP = -1
                        CNW_TTP = -1
                        PR_TTP = -1
                        DV_TTP = -1
                        PB_TTP = -1

                        For Each objColumn In SubModule.DataGrid(j).Columns
                            If objColumn.Tag = "HW_TTP" Then
                                HW_TTP = m
                            End If
                            If objColumn.Tag = "HS_TTP" Then
                                HS_TTP = m
                            End If
                            If objColumn.Tag = "HO_TTP" Then
                                HO_TTP = m
                            End If
                            If objColumn.Tag = "CC_TTP" Then
                                CC_TTP = m
                            End If
                            If objColumn.Tag = "CW_TTP" Then
                                CW_TTP = m
                            End If
                            If objColumn.Tag = "CNW_TTP" Then
                                CNW_TTP = m
                            End If
                            ' The trip-purpose columns are found by the tags PR_TP, DV_TP and
                            ' PB_TP, while their variables end in _TTP.
                            If objColumn.Tag = "PR_TP" Then
                                PR_TTP = m
                            End If
                            If objColumn.Tag = "DV_TP" Then
                                DV_TTP = m
                            End If
                            If objColumn.Tag = "PB_TP" Then
                                PB_TTP = m
                            End If

                            m = m + 1
                        Next

                        For Each objRow In SubModule.DataGrid(j).Rows
                            ' Each of the three groups fails on any negative entry, or when its
                            ' sum is above 0 but not exactly 100. And binds tighter than Or, which
                            ' gives that reading. Example: 60, 30, 0 sums to 90 and fails; 0, 0, 0
                            ' passes.
                            If Val(DbValueToString(objRow.Cells(HW_TTP).Value)) < 0 Or Val(DbValueToString(objRow.Cells(HS_TTP).Value)) < 0 Or Val(DbValueToString(objRow.Cells(HO_TTP).Value)) < 0 Or Not (Val(DbValueToString(objRow.Cells(HW_TTP).Value)) + Val(DbValueToString(objRow.Cells(HS_TTP).Value)) + Val(DbValueToString(objRow.Cells(HO_TTP).Value)) = 100) And Val(DbValueToString(objRow.Cells(HW_TTP).Value)) + Val(DbValueToString(objRow.Cells(HS_TTP).Value)) + Val(DbValueToString(objRow.Cells(HO_TTP).Value)) > 0 Then
                                MsgBox("Invalid % trips for residential landuse type")
                                Exit Function
                            End If
                            If Val(DbValueToString(objRow.Cells(CC_TTP).Value)) < 0 Or Val(DbValueToString(objRow.Cells(CW_TTP).Value)) < 0 Or Val(DbValueToString(objRow.Cells(CNW_TTP).Value)) < 0 Or Not (Val(DbValueToString(objRow.Cells(CC_TTP).Value)) + Val(DbValueToString(objRow.Cells(CW_TTP).Value)) + Val(DbValueToString(objRow.Cells(CNW_TTP).Value)) = 100) And Val(DbValueToString(objRow.Cells(CC_TTP).Value)) + Val(DbValueToString(objRow.Cells(CW_TTP).Value)) + Val(DbValueToString(objRow.Cells(CNW_TTP).Value)) > 0 Then
                                MsgBox("Invalid % trips for non-residential landuse type")
                                Exit Function
                            End If
                            If Val(DbValueToString(objRow.Cells(PR_TTP).Value)) < 0 Or Val(DbValueToString(objRow.Cells(DV_TTP).Value)) < 0 Or Val(DbValueToString(objRow.Cells(PB_TTP).Value)) < 0 Or Not (Val(DbValueToString(objRow.Cells(PR_TTP).Value)) + Val(DbValueToString(objRow.Cells(DV_TTP).Value)) + Val(DbValueToString(objRow.Cells(PB_TTP).Value)) = 100) And Val(DbValueToString(objRow.Cells(PR_TTP).Value)) + Val(DbValueToString(objRow.Cells(DV_TTP).Value)) + Val(DbValueToString(objRow.Cells(PB_TTP).Value)) > 0 Then
                                MsgBox("Invalid % trip purpose")
                                Exit Function
                            End If
                        Next

                    Case "tblWater"

                        m = 0
                        Dim septicTankColumn As Integer = -1
                        Dim aerobicColumn As Integer = -1
                        Dim lagoonsColumn As Integer = -1
                        Dim digesterCombustionColumn As Integer = -1
                        Dim digesterCogenColumn As Integer = -1

                        For Each objColumn In SubModule.DataGrid(j).Columns
                            If objColumn.Tag = "SepticTankPercent" Then
                                septicTankColumn = m
                            End If
                            If objColumn.Tag = "AerobicPercent" Then
                                aerobicColumn = m
                            End If
                            If objColumn.Tag = "AnaerobicandFacultativeLagoonsPercent" Then
                                lagoonsColumn = m
                            End If
                            If objColumn.Tag = "AnaDigestCombDigestGasPercent" Then
                                digesterCombustionColumn = m
                            End If
                            If objColumn.Tag = "AnaDigestCogenCombDigestGasPercent" Then
                                digesterCogenColumn = m
                            End If

                            m = m + 1
                        Next

                        For Each objRow In SubModule.DataGrid(j).Rows


                            ' All five cells must be non-DBNull, or the blank message stops the
                            ' save. TryParse leaves 0 in a total whose text does not parse.
                            ' Septic, aerobic and lagoon shares must be non-negative and sum to
                            ' 100. digesterPercentageToCombustion holds the sum of the two
                            ' digester columns, which must be 0 when aerobic plus lagoons is 0,
                            ' and otherwise non-negative and 100. Example: 70/20/10 with 60/40
                            ' passes; 100/0/0 with 60/40 fails.
                            If Not IsDBNull(objRow.Cells(septicTankColumn).Value) And Not IsDBNull(objRow.Cells(aerobicColumn).Value) And Not IsDBNull(objRow.Cells(lagoonsColumn).Value) And Not IsDBNull(objRow.Cells(digesterCombustionColumn).Value) And Not IsDBNull(objRow.Cells(digesterCogenColumn).Value) Then

                                Decimal.TryParse(CStr(objRow.Cells(septicTankColumn).Value), septicTotal)
                                Decimal.TryParse(CStr(objRow.Cells(aerobicColumn).Value), aerobicTotal)
                                Decimal.TryParse(CStr(objRow.Cells(lagoonsColumn).Value), facultativeTotal)
                                Decimal.TryParse(CStr(objRow.Cells(digesterCombustionColumn).Value), anaerobicTotal)
                                Decimal.TryParse(CStr(objRow.Cells(digesterCogenColumn).Value), digesterPercentageToCogen)
                                percentageSum = septicTotal + aerobicTotal + facultativeTotal

                                If septicTotal < 0 Or aerobicTotal < 0 Or facultativeTotal < 0 Then
                                    MsgBox("The Septic Tank (%), Aerobic (%), and Facultative Lagoons (%) cannot be negative.")
                                    Exit Function
                                End If

                                If percentageSum <> 100 Then
                                    MsgBox("The sum of Septic Tank (%), Aerobic (%), and Facultative Lagoons (%) must equal 100%.")
                                    Exit Function
                                End If

                                aerobicAndLagoonsTotal = aerobicTotal + facultativeTotal
                                digesterPercentageToCombustion = anaerobicTotal + digesterPercentageToCogen

                                If aerobicAndLagoonsTotal = 0 And digesterPercentageToCombustion <> 0 Then
                                    MsgBox("Anaerobic Digester is not needed to digest solid when there is no Aerobic or Facultative Lagoons treatment.  Please turn off the anaerobic digesters by change the (%) to 0.")
                                    Exit Function
                                End If
                                If aerobicAndLagoonsTotal > 0 And (anaerobicTotal < 0 Or digesterPercentageToCogen < 0) Then
                                    MsgBox("The Anaerobic Digester with Combustion of Digester Gas (%) and Anaerobic Digestion with Cogeneration from Combustion of Digester Gas (%) must be positive.")
                                    Exit Function
                                End If
                                If aerobicAndLagoonsTotal > 0 And digesterPercentageToCombustion <> 100 Then
                                    MsgBox("The total of Anaerobic Digester with Combustion of Digester Gas (%) and Anaerobic Digestion with Cogeneration from Combustion of Digester Gas (%) must be 100%.")
                                    Exit Function
                                End If
                            Else
                                MsgBox("Wastewater treatment types can not be blank")
                                Exit Function
                            End If
                        Next

                End Select

                'First is to get insert/update arrays(d) and save arrays(s)
                If queries.GetGridReadToTableQueryStrings(SubModule, SaveStatements, LineIDs) Then
                    If SubModule.DataGrid(j).Rows.Count = 1 And SubModule.DataTableName = SubModuleName.tblConstructionPhase Then
                        MsgBox("CalEEMod requires you to have at least one construction phase. It can have a phase length of 0 days.", MsgBoxStyle.Critical)
                        Exit Function
                    End If
                    ' A duplicate or blank name blocks the save, unless the flagged row is the
                    ' grid's last row and its save statement is empty. A blank type follows the
                    ' same exception. SaveStatements is indexed by row position here.
                    If Not (ThisPhaseName = "") And Not (ThisPhaseName = "Line " & SubModule.DataGrid(j).Rows.Count And SaveStatements(SubModule.DataGrid(j).Rows.Count) = "") Then
                        MsgBox("Duplicate or Blank Phase Names are not allowed (" & ThisPhaseName & ").")
                        Exit Function
                    End If
                    If Not (ThisPhaseType = "") And Not (ThisPhaseType = "Line " & SubModule.DataGrid(j).Rows.Count And SaveStatements(SubModule.DataGrid(j).Rows.Count) = "") Then
                        MsgBox("Blank Phase Types are not allowed (" & ThisPhaseType & ").")
                        Exit Function
                    End If
                    If Not (ThisPhaseFinishedButInvalidDates = "") Then
                        MsgBox("Blank Dates are not allowed (" & ThisPhaseFinishedButInvalidDates & ") since Emissions are totalled by year.")
                        Exit Function
                    End If

                    ' Validation has finished at this point; every message above returns before
                    ' anything is written.
                    For m = 1 To UBound(SaveStatements)
                        queries.RunQuery(SaveStatements(m))
                    Next


                    '###Delete records which are in tables but are no longer in record for all subtotal queries.
                    'Which primary keys we want to keep, comma-seperated after the val function
                    n = 0
                    ' From here on j is a loop index and no longer selects the season grid.
                    j = 1
                    ReDim OriginalLineIDsToDelete(0 To UBound(SubModule.OriginalLineIDs))
                    'Compare vm_id against records that form grid already, find records which are in old grid but not in new
                    While j <= UBound(SubModule.OriginalLineIDs)
                        m = 1
                        RecordExists = False
                        While m <= UBound(LineIDs)
                            If LineIDs(m) = SubModule.OriginalLineIDs(j) Then
                                RecordExists = True
                                While j <= UBound(SubModule.OriginalLineIDs) And m <= UBound(LineIDs)
                                    If LineIDs(m) <> SubModule.OriginalLineIDs(j) Then
                                        GoTo keepgoing
                                    End If
                                    m = m + 1
                                    j = j + 1
                                End While
                                Exit While
                            Else
                                m = m + 1
                            End If
                        End While
keepgoing:
                        If Not RecordExists Then
                            n = n + 1
                            OriginalLineIDsToDelete(n) = SubModule.OriginalLineIDs(j)
                            j = j + 1
                        End If
                    End While

                    ' Element 0 stays empty, so Join gives a leading comma that Mid removes: {"",
                    ' "11", "14"} gives "11,14". With nothing to delete, IDList is empty.
                    ReDim Preserve OriginalLineIDsToDelete(0 To n)
                    'take these id's and delete from each child record which has parent id
                    IDList = Mid(Join(OriginalLineIDsToDelete, ","), 2)

                    queries.GetDeleteLinesQueryStrings(SubModule, IDList, SaveStatements)
                    For j = 1 To UBound(SaveStatements)
                        queries.RunQuery(SaveStatements(j))
                    Next

                    ' check if phase name has changed in construction phase grid.  if has changed, update phase name in all other phase dependent modules as needed to match.
                    If SubModule.DataTableName = SubModuleName.tblConstructionPhase Then
                        ' A row whose old phase number is found in OriginalPhaseNumbers but whose
                        ' name differs has been renamed. Every other phase-dependent table is then
                        ' updated from the old name to the new one. Rows whose number is 0, such
                        ' as lines added since the load, are skipped.
                        For j = 1 To UBound(PhaseNumbersSearch)
                            If CDbl(PhaseNumbersSearch(j)) <> 0 Then   'when row has just been inserted, dont have to go through this.  will go through it next time grid is edited and resaved.
                                For n = 1 To UBound(SubModule.OriginalPhaseNumbers)
                                    If PhaseNumbersSearch(j) = SubModule.OriginalPhaseNumbers(n) Then
                                        If PhaseNumbers(j) <> SubModule.OriginalPhaseNames(n) Then
                                            For PhaseNumber2 = 1 To UBound(gSubModule)
                                                If gSubModule(PhaseNumber2).RequiresPhase And gSubModule(PhaseNumber2).DataTableName <> SubModule.DataTableName Then
                                                    SaveStatement = "update " & gSubModule(PhaseNumber2).DataTableName & " set PhaseName='" & Replace(PhaseNumbers(j), "'", "''") & "' where PhaseName='" & Replace(SubModule.OriginalPhaseNames(n), "'", "''") & "'"
                                                    queries.RunQuery(SaveStatement)
                                                End If
                                            Next
                                        End If
                                    End If
                                Next
                            End If
                        Next

                        'Also, delete any records tied to phases that no longer exist.
                        '...set up list of valid parentids.

                        IDList = "''"
                        ' IDList starts with '' so the IN list is never empty, and rows whose
                        ' PhaseName is null or blank, coalesced to '', are kept. Example: phases
                        ' Grading and Paving give not in('','Grading','Paving').
                        For j = 1 To UBound(PhaseNumbers)
                            If PhaseNumbers(j) <> "" Then
                                IDList = IDList & "," & "'" & Replace(PhaseNumbers(j), "'", "''") & "'"
                            End If
                        Next
                        For j = 1 To UBound(gSubModule)
                            If gSubModule(j).RequiresPhase And gSubModule(j).DataTableName <> SubModule.DataTableName Then
                                SaveStatement = "delete from " & gSubModule(j).DataTableName & " where coalesce(PhaseName,'') not in(" & IDList & ")"
                                queries.RunQuery(SaveStatement)
                            End If
                        Next

                        ' Phase years and the phase selectors are refreshed after the phase table
                        ' and its dependents change.
                        calcs.BreakOutPhaseYears()

                        ReloadPhaseCombos()

                    End If

                    Passedvalidation = True

                End If

            Else
                ' A submodule with no grid for this season passes without saving.
                Passedvalidation = True
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message)
            Logger.Log(LoggerType.Error, "Error in SaveEntryGridToDatabase.", ex)
        End Try

        ' ForceData runs after a completed save or a caught error. It does not run after a
        ' validation failure, which returns from inside the Try.
        ForceData(SubModule.DataTableName, CascadeDefaults)

        SaveDataEntryGridToDatabase = Passedvalidation

    End Function

    ''' <summary>
    ''' Pushes dependent data after a save. Land use reloads the fleet-mix grid. The stationary
    ''' generator and pump table and the boiler table each have their data forced over first, then
    ''' their emission-factor grid reloaded. Names are compared trimmed and upper-cased, so "
    ''' tbllanduse" matches. CascadeDefaults is not read.
    ''' </summary>
    Public Sub ForceData(ByVal CurrentSubModuleName As String, ByVal CascadeDefaults As Boolean)

        If CurrentSubModuleName.Trim().ToUpper().Equals(SubModuleName.tblLandUse.Trim().ToUpper()) Then
            frmMain.Reload_Grid(SubModuleName.tblFleetMix)

        ElseIf CurrentSubModuleName.Trim().ToUpper().Equals(SubModuleName.tblStationaryGeneratorsPumpsUse.Trim().ToUpper()) Then
            SqlQueries.ForceOverStationaryGeneratorsPumps()
            frmMain.Reload_Grid(SubModuleName.tblStationaryGeneratorsPumpsEF)

        ElseIf CurrentSubModuleName.Trim().ToUpper().Equals(SubModuleName.tblStationaryBoilersUse.Trim().ToUpper()) Then
            SqlQueries.ForceOverStationaryBoilers()
            frmMain.Reload_Grid(SubModuleName.tblStationaryBoilersEF)

        End If
    End Sub

    ''' <summary>
    ''' A submodule without remarks passes untouched. One with remarks passes only when the
    ''' statement was built and ran without error.
    ''' </summary>
    Friend Function SaveRemarksToDatabase(ByVal SubModule As udtSubModuleInfo) As Boolean
        Dim RemarkQuery As String
        Dim Passedvalidation As Boolean = False

        Try

            If SubModule.HasRemarks Then
                If queries.GetRemarksToTableQueryString(SubModule, RemarkQuery) Then
                    queries.RunQuery(RemarkQuery)
                    Passedvalidation = True
                End If
            Else
                Passedvalidation = True
            End If
        Catch ex As Exception
            MsgBox("Error:  " & ex.Message)
            Logger.Log(LoggerType.Error, "Error in SaveRemarksToDatabase.", ex)
        End Try

        SaveRemarksToDatabase = Passedvalidation
    End Function

    ''' <summary>
    ''' Adds only each row's TextField value, after any items already present. ValueField is
    ''' accepted but not read, so the item is its text.
    ''' </summary>
    Public Sub FillComboManually(ByRef cbx As ComboBox, ByVal dt As DataTable, ByVal TextField As String, ByVal ValueField As String)
        'fills combo with given datatable.   Picks out the texfield/valuefield manually
        Dim o As Object

        For Each o In dt.Rows
            cbx.Items.Add(o(TextField))
        Next
    End Sub

    ''' <summary>
    ''' Grid-cell overload of the routine above: it appends the TextField values to the cell's
    ''' items.
    ''' </summary>
    Public Sub FillComboManually(ByRef cbx As DataGridViewComboBoxCell, ByVal dt As DataTable, ByVal TextField As String, ByVal ValueField As String)
        'fills combo with given datatable.   Picks out the texfield/valuefield manually
        Dim o As Object

        For Each o In dt.Rows
            cbx.Items.Add(o(TextField))
        Next
    End Sub

    ''' <summary>
    ''' Linear search by equality. When the loop finds nothing, i ends at Count + 1 and the value is
    ''' inserted first. Example: an empty combo skips the loop with i = 1 &gt; 0, so the value
    ''' becomes its only item. An empty string is added the same way when it is absent.
    ''' </summary>
    Public Sub ExpandComboToIncludeValue(ByRef cbx As ComboBox, ByVal newvalue As String)
        'adds the value to the combo if it is missing
        Dim i As Long

        For i = 1 To cbx.Items.Count
            If cbx.Items(i - 1) = newvalue Then
                Exit For
            End If
        Next

        If i > cbx.Items.Count Then
            cbx.Items.Insert(0, newvalue)
        End If

    End Sub

    ''' <summary>
    ''' Grid-cell overload that follows the same rule.
    ''' </summary>
    Public Sub ExpandComboToIncludeValue(ByRef cbx As DataGridViewComboBoxCell, ByVal newvalue As String)
        'adds the value to the combo if it is missing
        Dim i As Long

        For i = 1 To cbx.Items.Count
            If cbx.Items(i - 1) = newvalue Then
                Exit For
            End If
        Next

        If i > cbx.Items.Count Then
            cbx.Items.Insert(0, newvalue)
        End If

    End Sub

    ''' <summary>
    ''' Each item is read through its ValueField column and compared as text, so the combo must be
    ''' bound to rows carrying that column.
    ''' </summary>
    Public Function ComboContains(ByVal cbx As ComboBox, ByVal searchstring As String) As Boolean
        ComboContains = False

        For i = 1 To cbx.Items.Count
            If cbx.Items(i - 1)("ValueField").ToString = searchstring Then
                ComboContains = True
                Exit For
            End If
        Next

    End Function

    ''' <summary>
    ''' Runs the same test over the cell's DataSource rows, which are read late-bound, so the cell
    ''' must be bound to a table.
    ''' </summary>
    Public Function ComboContains(ByVal cbx As DataGridViewComboBoxCell, ByVal searchstring As String) As Boolean
        Dim i As Object


        ComboContains = False

        For i = 1 To cbx.DataSource.rows.Count
            If cbx.DataSource.rows(i - 1)("ValueField").ToString = searchstring Then
                ComboContains = True
                Exit For
            End If
        Next

    End Function

    ''' <summary>
    ''' Rebinds the phase selector of each phase-filtered submodule to tblConstructionPhase in
    ''' phase-number order and reselects gPhaseName's phase. When that phase is gone, the first
    ''' phase is chosen and gPhaseName is set to it. An empty phase table leaves no selection. Each
    ''' submodule gets its own table in ds, named PhaseDD plus its index, because table names in a
    ''' DataSet must be unique.
    ''' </summary>
    Friend Sub ReloadPhaseCombos()
        Dim cbx As ComboBox
        Dim SaveStatement As String
        Dim PhaseNumber As Long
        Dim ctlhold As String
        Dim i As Integer
        Dim ds As New DataSet

        PhaseNumber = queries.GetPhaseNumberFromPhaseName(gPhaseName)

        'If the appropriate tab is selected and the datagridview is filled with data, set the selected dropdown.
        For i = 1 To UBound(gSubModule)
            If gSubModule(i).FiltersByPhase Then
                SaveStatement = "select PhaseNumber as ValueField,PhaseName as TextField from tblConstructionPhase order by PhaseNumber"
                queries.RunQuery(SaveStatement, ds.Tables.Add("PhaseDD" & i))
                ' The selector name is the table name without tbl: tblGrading gives
                ' cbxPhaseNameGrading.
                cbx = frmMain.GetControlByName("cbxPhaseName" & Replace(gSubModule(i).DataTableName, "tbl", ""))
                ctlhold = cbx.Text
                ' Raised while the list is rebound and reselected, since rebinding moves the
                ' selection.
                gDisableFieldChanges = True
                cbx.ValueMember = "ValueField"
                cbx.DisplayMember = "TextField"
                cbx.DataSource = ds.Tables("PhaseDD" & i)
                If Not DbValueToString(PhaseNumber) = "" Then
                    If ComboContains(cbx, DbValueToString(PhaseNumber)) Then
                        ' In the column's own type: Mono's combo matches the value without converting it.
                        cbx.SelectedValue = Convert.ChangeType(PhaseNumber, ds.Tables("PhaseDD" & i).Columns("ValueField").DataType)
                    Else
                        If cbx.Items.Count > 0 Then
                            cbx.SelectedValue = cbx.Items(0)("ValueField")
                            gPhaseName = cbx.Items(0)("TextField")
                        Else
                            cbx.SelectedValue = DBNull.Value
                        End If
                    End If
                Else
                    If cbx.Items.Count > 0 Then
                        cbx.SelectedValue = cbx.Items(0)("ValueField")
                        gPhaseName = cbx.Items(0)("TextField")
                    Else
                        cbx.SelectedValue = DBNull.Value
                    End If
                End If
                gDisableFieldChanges = False
            End If
        Next

    End Sub

    ''' <summary>
    ''' Season choices come from lkpSeason, ordered by name, with two report entries added after
    ''' them: M for the mitigation report and X for the summary report. M is selected when
    ''' gReportType is M; otherwise gSeason is selected.
    ''' </summary>
    Friend Sub LoadSeasonChoices()
        Dim cbx As ComboBox
        Dim SaveStatement As String
        Dim dt As New DataTable
        Dim dr As DataRow

        SaveStatement = "select Season as ValueField,SeasonName as TextField from lkpSeason order by seasonname"
        queries.RunQuery(SaveStatement, dt)
        dr = dt.NewRow
        dr.Item("ValueField") = "M"
        dr.Item("TextField") = "Mitigation Report"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr.Item("ValueField") = "X"
        dr.Item("TextField") = "Summary Report"
        dt.Rows.Add(dr)

        cbx = frmMain.GetControlByName("cbxSeason")
        cbx.ValueMember = "ValueField"
        cbx.DisplayMember = "TextField"
        cbx.DataSource = dt
        cbx.SelectedValue = If(gReportType = "M", gReportType, gSeason)
    End Sub

    ''' <summary>
    ''' Recomputes every default of the project. It fills missing pollutants and a default phase
    ''' sequence, starts a top-level CheckForTriggers, then drains gCascadeFieldTracking with the
    ''' same pass loop SavePage uses. Afterwards it syncs land-use defaults and, with cascading on,
    ''' resets the construction start when land use is active.
    ''' </summary>
    Friend Sub RecalcAllDefaults(ByVal cascadeDefaults As Boolean)
        Dim tempLongStart As Long
        Dim DefaultUsesDependents As Boolean
        Dim k As Long
        Dim l As Long
        Dim dt As New DataTable
        Dim dummysubmodule As udtSubModuleInfo
        Dim dummystring() As String

        ' The success marker is 2 during an import from file and 1 otherwise, until the end of
        ' this routine sets 3. A run cut short leaves 1 or 2 behind.
        queries.RunQuery("update sysSuccessfullyCreated set success=" & IIf(gImportingDataFromFile, 2, 1))

        'Insert any pollutants tied to something from process table but not yet inserted
        queries.RunQuery("select * from lkpPollutants left join tblPollutants on tblPollutants.PollutantName=lkpPollutants.shortname where tblPollutants.PollutantName is null", dt)
        ' The left join keeps only lookup pollutants missing from tblPollutants, so any row
        ' returned means the table is refilled.
        If dt.Rows.Count <> 0 Then queries.FillPollutantTable()

        'now fill default phase sequence
        queries.RunQuery("select * from tblConstructionPhase", dt)
        ' A default phase sequence is created only when no construction phase exists.
        If dt.Rows.Count = 0 Then queries.FillDefaultPhaseSequence()

        'Reset variables for processing cascade defaults
        gCascadeListProcessed = ""
        gCascadeListProcessedGroupings = ""
        gCascadeTopLevel = True
        ReDim gCascadeFieldTracking(0)

        'First loop through all the default value lookups (or dropdown lookups that are off-screen...
        CheckForTriggers(dummysubmodule, Not cascadeDefaults, Nothing, Nothing, "")

        ' dummysubmodule is never assigned and is passed as the submodule in each call of this
        ' routine.
        DefaultUsesDependents = True
        With frmMain.ProgressBar1
            .Visible = True
            .Value = 0
            .Maximum = 0
        End With
        frmMain.lblWaitMessage.Text = ""
        frmMain.lblWaitMessage.Refresh()
        frmMain.Refresh()
        Cursor.Current = Cursors.WaitCursor

        ' Same pass loop as in SavePage. Ready entries are cascaded and marked done, and
        ' tempLongStart keeps the first waiting entry. When no entry from there on is ready, the
        ' first name of its waiting list is removed from it and from all later entries.
        While DefaultUsesDependents

            DefaultUsesDependents = False
            k = 1
            tempLongStart = 0
            With frmMain.ProgressBar1
                .Maximum = .Maximum + UBound(gCascadeFieldTracking)
            End With

            While k <= UBound(gCascadeFieldTracking)

                If frmMain.ProgressBar1.Value + 1 > frmMain.ProgressBar1.Maximum Then
                    With frmMain.ProgressBar1
                        .Maximum = .Maximum + UBound(gCascadeFieldTracking)
                    End With
                End If
                With frmMain.ProgressBar1
                    .Value = .Value + 1
                End With

                frmMain.lblWaitMessage.Text = ""
                frmMain.lblWaitMessage.Refresh()

                If gCascadeFieldTracking(k).waitingonfieldlist = "" Then
                    queries.PutFieldInCascadeList(gCascadeFieldTracking(k).fieldname, dummysubmodule, Nothing, Nothing)
                    gCascadeFieldTracking(k).waitingonfieldlist = "done"
                    If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(k).fieldname & ",") = 0 Then
                        gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(k).fieldname
                        frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(k).fieldname & " and related"
                        frmMain.lblWaitMessage.Refresh()
                        CheckForTriggers(dummysubmodule, Not cascadeDefaults, Nothing, Nothing, Replace(Replace(gCascadeFieldTracking(k).fieldname, "[", ""), "]", ""))
                    End If
                    If InStr(1, gCascadeListProcessed & ",", "," & gCascadeFieldTracking(k).submodule.SubModuleID & "Constant,") = 0 Then
                        gCascadeListProcessed = gCascadeListProcessed & "," & gCascadeFieldTracking(k).submodule.SubModuleID & "Constant"
                        frmMain.lblWaitMessage.Text = "Cascading Defaults to " & gCascadeFieldTracking(k).submodule.SubModuleName
                        frmMain.lblWaitMessage.Refresh()
                        datagridhandling.CheckForTriggers(gCascadeFieldTracking(k).submodule, Not cascadeDefaults, Nothing, Nothing, "ConstantsOnly")
                    End If

                ElseIf gCascadeFieldTracking(k).waitingonfieldlist <> "done" And tempLongStart = 0 Then
                    DefaultUsesDependents = True
                    tempLongStart = k

                End If
                k = k + 1
            End While

            If DefaultUsesDependents Then
                For l = tempLongStart To UBound(gCascadeFieldTracking)
                    If gCascadeFieldTracking(l).waitingonfieldlist = "" Then Exit For
                Next
                If l > UBound(gCascadeFieldTracking) Then
                    dummystring = Split(gCascadeFieldTracking(tempLongStart).waitingonfieldlist, ",")
                    For l = tempLongStart To UBound(gCascadeFieldTracking)
                        gCascadeFieldTracking(l).waitingonfieldlist = Replace(gCascadeFieldTracking(l).waitingonfieldlist, "," & dummystring(1), "")
                    Next
                End If
            End If

        End While

        ' Land-use default data is synchronized after the cascade has settled every field.
        queries.SyncDefaultDataForLanduseTables()

        ' With cascading on and a land-use table among the active submodules,
        ' SetStartConstructionPhase runs. Contains matches any table name with LandUse in it, such
        ' as tblLandUseChange.
        If cascadeDefaults Then
            Dim FindLandUse As Boolean = False

            For m As Integer = 1 To gActiveSubModules.GetUpperBound(0)
                If gSubModule(gActiveSubModules(m)).DataTableName.Contains("LandUse") Then
                    FindLandUse = True
                End If
            Next

            If FindLandUse Then
                frmMain.SetStartConstructionPhase()
            End If

        End If

        'Turn off the cascadeing warning when done...
        queries.RunQuery("update sysSuccessfullyCreated set success=3")

        Cursor.Current = Cursors.Arrow
        frmMain.lblWaitMessage.Text = ""
        frmMain.lblWaitMessage.Refresh()
        frmMain.ProgressBar1.Visible = False

    End Sub

    ''' <summary>
    ''' Rebuilds the working EMFAC lookups only when the EMFAC ID in the first
    ''' tblProjectCharacteristics row differs from gEMFACID. lkpEMFAC takes the ID's non-fleet-mix
    ''' rows of lkpEMFACFull, lkpEMFAC_FleetMix its fleet-mix rows, and lkpConstEMFAC its rows of
    ''' lkpConstEMFACFull. gEMFACIDHasChanged is set here, and SavePage clears it after reading it.
    ''' With no project row, gEMFACID keeps its value and nothing is rebuilt.
    ''' </summary>
    Friend Sub ReloadEMFACEmissionsTables()
        Dim EMFAC_ID As String
        Dim OrigEMFAC_ID As String
        Dim dt As New DataTable

        OrigEMFAC_ID = gEMFACID

        EMFAC_ID = "select EMFAC_ID from tblProjectCharacteristics"
        queries.RunQuery(EMFAC_ID, dt)
        If dt.Rows.Count > 0 Then
            gEMFACID = DbValueToString(dt.Rows(0)("EMFAC_ID"))
        End If

        If Not gEMFACID = OrigEMFAC_ID Then
            gEMFACIDHasChanged = True
            queries.RunQuery("delete from lkpEMFAC")
            queries.RunQuery("delete from lkpEMFAC_FleetMix")
            queries.RunQuery("delete from lkpConstEMFAC")
            queries.RunQuery("insert into lkpEMFAC select * from lkpEMFACFull where EMFAC_ID='" & Replace(gEMFACID, "'", "''") & "' and EmissionType <> 'FleetMix'")
            queries.RunQuery("insert into lkpEMFAC_FleetMix select * from lkpEMFACFull where EMFAC_ID='" & Replace(gEMFACID, "'", "''") & "' and EmissionType = 'FleetMix'")
            queries.RunQuery("insert into lkpConstEMFAC select * from lkpConstEMFACFull where EMFAC_ID='" & Replace(gEMFACID, "'", "''") & "'")
        End If

    End Sub

    ''' <summary>
    ''' The trigger field is cascadingFieldName; failing that, the cell's column Tag; failing that,
    ''' the control name without its three-letter prefix. With onScreenOnly True, visible dependents
    ''' are written at once through PutValueInCell, and each changed default recurses. With False,
    ''' off-screen default lookups are collected by DefaultValueGrouping and run in batches. Either
    ''' way, gCascadeListProcessed stops a field from cascading twice in one run.
    ''' </summary>
    Friend Sub CheckForTriggers(ByVal subModule As udtSubModuleInfo, ByVal onScreenOnly As Boolean, ByVal dataGridViewCell As DataGridViewCell, ByVal control As Control, ByVal cascadingFieldName As String)
        'Refreshes the dropdowns and default values of the fields that depend on the given field (or on all fields when none is given)
        'and cascades recursively into the fields that depend on those.

        Dim DropDownAndOrDefaultChanged As Boolean

        Dim dt1 As New DataTable
        Dim dr As DataRow
        Dim dr2 As Object
        Dim ListOfDefaultAndOrDropDowns() As String
        Dim j As Integer

        Dim objDataGridRow As DataGridViewRow
        Dim owningGrid As DataGridView
        Dim controltopopulate As Control
        Dim celltopopulate As DataGridViewCell
        Dim lineid As Long
        Dim LastReadDefaultGrouping As String
        Dim DefaultValueGroupings() As DataRow
        Dim DefaultValueGroupingsCount As Long
        Dim SaveStatement As String
        Dim DefaultValueGroupingsUsedAlready As Boolean
        Dim OnScreenDropDowns As New DataTable
        Dim OldListOfDefaultAndOrDropDowns() As String
        Dim defaultvalueLookupInfo() As udtDefaultValueLookupStrings
        Dim RecalcCheckBoxHasChanged As String
        Dim ForceDefaultValue As Boolean
        Dim RequiredFields As String
        Dim DefaultTextField As String
        Dim DefaultValueField As String

        Dim FieldName As String
        Dim objRecordSet2 As New DataTable
        Dim q As Integer
        Dim CellNum As Integer
        Dim TopLevel As Boolean

        ' Mono reads the cells of the grid's new row as empty until the edit that adds the row has
        ' ended, so the triggers of a field changed there run once it has.
        If Not dataGridViewCell Is Nothing AndAlso dataGridViewCell.OwningRow.IsNewRow Then
            ' The lambda checks IsNewRow again when it runs, so nothing happens if the row is
            ' still new then, for example after the edit was cancelled.
            dataGridViewCell.DataGridView.BeginInvoke(New MethodInvoker(Sub() If Not dataGridViewCell.OwningRow.IsNewRow Then CheckForTriggers(subModule, onScreenOnly, dataGridViewCell, control, cascadingFieldName)))
            Exit Sub
        End If

        owningGrid = Nothing
        If (Not dataGridViewCell Is Nothing) Then
            j = dataGridViewCell.ColumnIndex
            owningGrid = dataGridViewCell.DataGridView
        End If

        ' Only the outermost call sees gCascadeTopLevel True. It clears the flag, so every
        ' recursive call skips the setup here and the teardown at the end. Callers set the flag to
        ' True before a top-level call.
        TopLevel = gCascadeTopLevel
        gCascadeTopLevel = False

        If (TopLevel) Then
            'We're coming in at the top - 
            frmMain.Refresh()
            With frmMain.ProgressBar1
                .Value = 0
                .Maximum = 0
                .Visible = True
            End With
            Cursor.Current = Cursors.WaitCursor

            gForcingAllDefaultsSourceTable = ""
            gForcingTripCountDefaultsSourceTable = ""

            'Forcing all defaults flag set
            'Do when going to page based on landuse or projectcharacteristics - 
            'for any of the landuse or construction fields (but not grading or demolition where trips is ok to force over..)

            If gImportingDataFromFile = False Then
                ' Outside an import, the page's main submodule decides what is forced. For project
                ' characteristics or land use, gForcingAllDefaultsSourceTable takes an active
                ' submodule's table: with onScreenOnly each active module in turn, so the last one
                ' wins; otherwise the one matching subModule. For off-road equipment, demolition
                ' or grading, only the trip-count table is set. A non-empty all-defaults table
                ' forces defaults over existing values and rebuilds phases at the end.
                Select Case gSubModule(gMainSubmoduleOnPage).DataTableName
                    Case SubModuleName.tblProjectCharacteristics, SubModuleName.tblLandUse
                        For q = 1 To UBound(gActiveSubModules)
                            If onScreenOnly Or subModule.DataTableName = gSubModule(gActiveSubModules(q)).DataTableName Then
                                gForcingAllDefaultsSourceTable = gSubModule(gActiveSubModules(q)).DataTableName
                            End If
                        Next

                    Case "tblOffRoadEquipment", "tblDemolition", "tblGrading"
                        For q = 1 To UBound(gActiveSubModules)
                            If subModule.DataTableName = gSubModule(gActiveSubModules(q)).DataTableName Then
                                gForcingTripCountDefaultsSourceTable = gSubModule(gActiveSubModules(q)).DataTableName
                            End If
                        Next
                End Select

                ' New equipment records are held back on the off-road equipment page and during
                ' every import.
                gForcingNoNewEquipmentRecords = gSubModule(gMainSubmoduleOnPage).DataTableName = "tblOffRoadEquipment"
            Else
                gForcingNoNewEquipmentRecords = True
            End If

        End If

        If (Not dataGridViewCell Is Nothing) Then
            objDataGridRow = dataGridViewCell.OwningRow
            If (Not owningGrid Is Nothing) Then
                ' The row Tag is rebuilt from the grid name with DataGrid and the season words
                ' removed: a grid named LandUseDataGridSummer gives tblLandUse.
                objDataGridRow.Tag = "tbl" & Replace(Replace(Replace(Replace(owningGrid.Name, "DataGrid", ""), "Annual", ""), "Summer", ""), "Winter", "")
                ' lineid takes the grid's Tag here, or the control's Tag below: the value
                ' CheckHighlight reads as the module number. It reaches PutValueInCell as
                ' DirtyFieldIndex, an index into gSubModule.
                lineid = Val(objDataGridRow.DataGridView.Tag)
            End If
        Else
            objDataGridRow = Nothing
        End If

        If Not control Is Nothing Then
            lineid = Val(control.Tag)
        End If

        If Not cascadingFieldName = "" Then
            FieldName = cascadingFieldName
        Else
            If Not (dataGridViewCell Is Nothing) Then
                FieldName = objDataGridRow.Cells(dataGridViewCell.ColumnIndex).OwningColumn.Tag
            ElseIf Not (control Is Nothing) Then
                ' Control names carry a three-letter prefix, so txtPopulation gives Population.
                FieldName = Mid(control.Name, 4)
            Else
                FieldName = ""
            End If
        End If

        'first query returns the dropdowns and defaults that need to be refreshed because of this field
        If gFieldsWithDependents.Contains(FieldName) Or FieldName = "" Or FieldName = "ConstantsOnly" Then
            ' Only fields in gFieldsWithDependents, an empty name or ConstantsOnly run the
            ' affected-fields query; any other field runs an empty statement instead.
            SaveStatement = queries.GetFieldsAffectedByDropDownQueryString(subModule, FieldName, "", False)
            queries.RunQuery(SaveStatement, dt1)
        Else
            SaveStatement = ""
            queries.RunQuery(SaveStatement, dt1)

        End If

        frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + dt1.Rows.Count
        ' "xxx" differs from every grouping read, unless one is literally named xxx, so the first
        ' row starts a batch. That batch is still empty at that point, and nothing is run.
        LastReadDefaultGrouping = "xxx"

        DefaultValueGroupingsCount = 0
        ReDim DefaultValueGroupings(0 To DefaultValueGroupingsCount)

        For Each dr In dt1.Rows

            ' The trigger cell is taken from the row again on each pass, because PutValueInCell
            ' can swap new combo cells into the row.
            If Not (objDataGridRow Is Nothing) Then dataGridViewCell = objDataGridRow.Cells(j)

            ' Fills ListOfDefaultAndOrDropDowns with the lookup values for this affected field,
            ' read from the trigger's row. The fourth argument is True when there is no trigger
            ' field or the cascade is not limited to the screen.
            queries.GetLookupValuesForDefaultOrDropDown(dr, dataGridViewCell, objDataGridRow, FieldName = "" Or Not onScreenOnly, ListOfDefaultAndOrDropDowns)
            If Not FieldName = "" And onScreenOnly Then

                SaveStatement = queries.GetOnScreenDropDownsAndDefaultsQueryString(dr("dropdowntypename"))
                queries.RunQuery(SaveStatement, OnScreenDropDowns)

                For Each dr2 In OnScreenDropDowns.Rows
                    RecalcCheckBoxHasChanged = Nothing
                    ForceDefaultValue = False
                    controltopopulate = Nothing
                    celltopopulate = Nothing
                    If DbValueToString(dr2("DropDownTypeName")) <> "" Or DbValueToString(dr2("DefaultMethodName")) <> "" Then

                        DropDownAndOrDefaultChanged = True
                        RequiredFields = ""

                        If ((gSubModule(gMainSubmoduleOnPage).DataTableName = SubModuleName.tblLandUse Or gSubModule(gMainSubmoduleOnPage).DataTableName = "tblLandUseChange") And Not (dataGridViewCell Is Nothing)) Then
                            'this logic only applies to landuse - don't cascade to the default until the landuse fields it depends on have been filled in.
                            Select Case dr2("DataFieldName")
                                Case "LotAcreage", "LandUseSquareFeet", "Population", "Employment"
                                    RequiredFields = ",LandUseType,LandUseSubType,LandUseSizeMetric,LandUseUnitAmount,"
                                Case "WorkerTripFactor"
                                    RequiredFields = ",LandUseType,LandUseSubType,LandUseSquareFeet,LandUseUnitAmount,"
                                Case "LandUseSizeMetric"
                                    RequiredFields = ",LandUseType,LandUseSubType,"
                                Case "CO2peracre"
                                    RequiredFields = ",VegetationLandUseType,VegetationLandUseSubType,"
                            End Select

                            ' RequiredFields is comma-framed, so a column Tag matches only as a
                            ' whole name. Any required cell that is blank or "0" cancels this
                            ' dependent. Example: with LandUseUnitAmount at 0, the LotAcreage
                            ' default is not written. Fields with no Case keep RequiredFields
                            ' empty and are never held back.
                            For CellNum = 1 To objDataGridRow.Cells.Count
                                If InStr(1, RequiredFields, "," & objDataGridRow.Cells(CellNum - 1).OwningColumn.Tag & ",") <> 0 AndAlso (DbValueToString(objDataGridRow.Cells(CellNum - 1).Value) = "" Or DbValueToString(objDataGridRow.Cells(CellNum - 1).Value) = "0") Then
                                    DropDownAndOrDefaultChanged = False
                                    Exit For
                                End If
                            Next

                        End If

                        If DropDownAndOrDefaultChanged Then

                            ' The default query decides the value. Exactly one row gives its
                            ' ValueField. No row gives an empty string that clears the field,
                            ' except for DefaultOffRoadEquipmentType. Two or more rows leave it
                            ' Nothing, and PutValueInCell then works from the current value. The
                            ' default is forced when the field is flagged ForceDefaultValue or
                            ' all-defaults forcing is active.
                            If DbValueToString(dr2("DefaultMethodName")) <> "" Then
                                SaveStatement = queries.GetDropDownQueryString(DbValueToString(dr2("DefaultMethodName")), True, ListOfDefaultAndOrDropDowns, DefaultTextField, DefaultValueField)
                                Try
                                    queries.RunQuery(SaveStatement, objRecordSet2)
                                    If objRecordSet2.Rows.Count = 1 Then
                                        RecalcCheckBoxHasChanged = DbValueToString(objRecordSet2.Rows(0)("ValueField"))
                                        ForceDefaultValue = DbValueToBoolean(dr2("ForceDefaultValue")) Or Not gForcingAllDefaultsSourceTable = ""
                                    ElseIf objRecordSet2.Rows.Count = 0 And Not DbValueToString(dr2("DefaultMethodName")) = "DefaultOffRoadEquipmentType" Then
                                        RecalcCheckBoxHasChanged = ""
                                        ForceDefaultValue = DbValueToBoolean(dr2("ForceDefaultValue")) Or Not gForcingAllDefaultsSourceTable = ""
                                    End If
                                Catch ex As Exception
                                    Logger.Log(LoggerType.Error, "Error in CheckForTriggers.", ex)

                                End Try
                            End If

                            ' PutValueInCell hands back the cell or control it filled through
                            ' celltopopulate and controltopopulate. That cell or control is
                            ' highlighted and becomes the trigger of the recursion below.
                            PutValueInCell(subModule, lineid, onScreenOnly, dataGridViewCell, objDataGridRow, control, DbValueToString(dr2("DropDownTypeName")), ListOfDefaultAndOrDropDowns, dr2("datafieldname"), dr2("ControlTypePrefix"), DbValueToBoolean(dr("UserCanOverride")), RecalcCheckBoxHasChanged, ForceDefaultValue, celltopopulate, controltopopulate)
                            CheckHighlight(celltopopulate, controltopopulate)

                            ' Recurses only when a default was computed and the field has not
                            ' cascaded yet in this run. Marking it processed before the call stops
                            ' loops between fields whose defaults depend on each other.
                            If DbValueToString(dr2("DefaultMethodName")) <> "" Then
                                If Not RecalcCheckBoxHasChanged Is Nothing Then
                                    If InStr(1, gCascadeListProcessed & ",", "," & dr2("DataFieldName") & ",") = 0 Then
                                        frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + 1
                                        frmMain.ProgressBar1.Value = frmMain.ProgressBar1.Value + 1
                                        frmMain.lblWaitMessage.Text = "Cascading Defaults to " & dr2("DataFieldName")
                                        frmMain.lblWaitMessage.Refresh()
                                        gCascadeListProcessed = gCascadeListProcessed & "," & dr2("DataFieldName")
                                        CheckForTriggers(subModule, onScreenOnly, celltopopulate, controltopopulate, dr2("DataFieldName"))
                                    End If
                                End If
                            End If

                        End If

                    End If

                Next

            End If

            frmMain.ProgressBar1.Value = frmMain.ProgressBar1.Value + 1
            frmMain.lblWaitMessage.Text = ""
            frmMain.lblWaitMessage.Refresh()

            ' Off-screen rows that are not drop-downs are batched by DefaultValueGrouping. When
            ' the grouping changes, the previous batch runs if any member's grouping, or its
            ' drop-down type when the grouping is blank, is missing from
            ' gCascadeListProcessedGroupings. The batch then restarts with this row. Rows of one
            ' grouping must come from the query together, or the grouping runs in pieces.
            If Not DbValueToBoolean(dr("IsDropDown")) And Not onScreenOnly Then

                'build defaultValueGroupings for all dropdowns and default tables
                If Not LastReadDefaultGrouping = DbValueToString(dr("DefaultValueGrouping")) Or DbValueToString(LastReadDefaultGrouping) = "" Then
                    DefaultValueGroupingsUsedAlready = False
                    For q = 1 To UBound(DefaultValueGroupings)
                        ' DefaultValueGroupingsUsedAlready turns True at the first member not yet
                        ' in the processed list, and q stays at that member for the message.
                        If InStr(1, gCascadeListProcessedGroupings & ",", "," & DefaultValueGroupings(q)("defaultvaluegrouping") & ",") = 0 And Not DbValueToString(DefaultValueGroupings(q)("defaultvaluegrouping")) = "" Or InStr(1, gCascadeListProcessedGroupings & ",", "," & DefaultValueGroupings(q)("dropdowntypename") & ",") = 0 And DbValueToString(DefaultValueGroupings(q)("defaultvaluegrouping")) = "" Then
                            DefaultValueGroupingsUsedAlready = True
                            Exit For
                        End If
                    Next

                    If DefaultValueGroupingsUsedAlready Then
                        frmMain.lblWaitMessage.Text = "Cascading Defaults to " & dr("DataFieldName") & IIf(Not DbValueToString(DefaultValueGroupings(q)("defaultvaluegrouping")) = "", " and related", "")
                        frmMain.lblWaitMessage.Refresh()

                        queries.GetOffScreenDefaultValueLookupStrings(Not onScreenOnly Or subModule.SubModuleID = 0 And FieldName = "", DefaultValueGroupings, OldListOfDefaultAndOrDropDowns, defaultvalueLookupInfo)
                        queries.PerformOffScreenDefaultValueLookups(Not onScreenOnly Or Not (subModule.SubModuleID = 0 And FieldName = ""), dataGridViewCell, control, defaultvalueLookupInfo)
                    End If
                    DefaultValueGroupingsCount = 0
                    ReDim DefaultValueGroupings(0 To DefaultValueGroupingsCount)
                    LastReadDefaultGrouping = DbValueToString(dr("DefaultValueGrouping"))
                End If
                DefaultValueGroupingsCount = DefaultValueGroupingsCount + 1
                ReDim Preserve DefaultValueGroupings(0 To DefaultValueGroupingsCount)
                DefaultValueGroupings(DefaultValueGroupingsCount) = dr
                ' The lookup list of the last row added goes with the batch when it runs.
                OldListOfDefaultAndOrDropDowns = ListOfDefaultAndOrDropDowns
            End If

        Next

        ' Runs the last batch the loop left open. dr is the last row of dt1 here and is used only
        ' in the message.
        If DefaultValueGroupingsCount > 0 And Not onScreenOnly Then

            DefaultValueGroupingsUsedAlready = False
            For q = 1 To UBound(DefaultValueGroupings)
                If InStr(1, gCascadeListProcessedGroupings & ",", "," & DefaultValueGroupings(q)("defaultvaluegrouping") & ",") = 0 And Not DbValueToString(DefaultValueGroupings(q)("defaultvaluegrouping")) = "" Or InStr(1, gCascadeListProcessedGroupings & ",", "," & DefaultValueGroupings(q)("dropdowntypename") & ",") = 0 And DbValueToString(DefaultValueGroupings(q)("defaultvaluegrouping")) = "" Then
                    DefaultValueGroupingsUsedAlready = True
                    Exit For
                End If
            Next

            If DefaultValueGroupingsUsedAlready Then
                frmMain.lblWaitMessage.Text = "Cascading Defaults to " & dr("DataFieldName") & IIf(Not DbValueToString(DefaultValueGroupings(q)("defaultvaluegrouping")) = "", " and related", "")
                frmMain.lblWaitMessage.Refresh()
                queries.GetOffScreenDefaultValueLookupStrings(Not onScreenOnly Or subModule.SubModuleID = 0 And FieldName = "", DefaultValueGroupings, OldListOfDefaultAndOrDropDowns, defaultvalueLookupInfo)
                queries.PerformOffScreenDefaultValueLookups(Not onScreenOnly Or Not (subModule.SubModuleID = 0 And FieldName = ""), dataGridViewCell, control, defaultvalueLookupInfo)
            End If

        End If

        ' An on-screen change to a land-use type, size, count or acreage column also recomputes
        ' population and employment on the screen.
        If onScreenOnly And Not owningGrid Is Nothing AndAlso (owningGrid.Columns(j).Tag = "Population" Or owningGrid.Columns(j).Tag = "Employment" Or owningGrid.Columns(j).Tag = "LotAcreage" Or owningGrid.Columns(j).Tag = "LandUseType" Or owningGrid.Columns(j).Tag = "LandUseSubType" Or owningGrid.Columns(j).Tag = "LandUseUnitAmount" Or owningGrid.Columns(j).Tag = "LandUseSquareFeet") Then
            frmMain.RecalcOnScreenPopulationAndEmployment()
        End If

        ' The trigger itself is highlighted last, against whatever default the cascade wrote into
        ' its Default twin.
        If Not dataGridViewCell Is Nothing Or Not control Is Nothing Then
            CheckHighlight(dataGridViewCell, control)
        End If

        If (TopLevel) Then
            ' After a forced recalculation of all defaults, phase years and phase selectors are
            ' rebuilt once, at the top level only.
            If Not gForcingAllDefaultsSourceTable = "" Then
                calcs.BreakOutPhaseYears()
                ReloadPhaseCombos()
            End If

            Cursor.Current = Cursors.Arrow
            frmMain.lblWaitMessage.Text = ""
            frmMain.lblWaitMessage.Refresh()
            frmMain.ProgressBar1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Writes one dependent field, fieldtofill, in the trigger's grid row or on the form. The
    ''' drop-down list is rebuilt from DropDownTypeName and lookupvalues, and the Default twin
    ''' receives defaultvalue. The field itself takes defaultvalue only when it is empty, or 0 for
    ''' text, unless ForceDefault is set; check boxes take it whenever it is given. defaultvalue
    ''' Nothing means no default is known. The filled cell or control comes back through retcell or
    ''' retctl.
    ''' </summary>
    Friend Sub PutValueInCell(ByVal SubModule As udtSubModuleInfo, _
                              ByVal DirtyFieldIndex As Long, _
                              ByVal OnScreenOnly As Boolean, _
                              ByVal cell As DataGridViewCell, _
                              ByRef rowgrid As DataGridViewRow, _
                              ByVal ctl As Control, _
                              ByVal DropDownTypeName As String, _
                              ByVal lookupvalues() As String, _
                              ByVal fieldtofill As String, _
                              ByVal ControlTypePrefix As String, _
                              ByVal UserCanOverride As Boolean, _
                              ByVal defaultvalue As String, _
                              ByVal ForceDefault As Boolean, _
                              ByRef retcell As DataGridViewCell, _
                              ByRef retctl As Control)
        'This routine will go in and fill a particular drop down based on the fieldstofill driven by the control defaults or dropdown

        Dim dataGridViewCell As DataGridViewCell
        Dim defaultcell As DataGridViewCell
        Dim comboCell As DataGridViewComboBoxCell
        Dim combo As ComboBox
        Dim checkCell As DataGridViewCheckBoxCell
        Dim check As CheckBox
        Dim defaultctl As Control
        Dim dummyeventargs As New System.EventArgs
        Dim dgRowIdx As Integer
        Dim dgCellIdx As Integer
        Dim tb As TextBox
        Dim dg As DataGridViewTextBoxCell
        Dim dt As New DataTable
        Dim DefaultTextField As String
        Dim defaultValueField As String
        Dim ds As DataSet
        Dim tempstring As String

        If Not cell Is Nothing Then
            ' Records the trigger cell's column, not fieldtofill, in the dirty list of the
            ' gSubModule entry at DirtyFieldIndex. A list of "All" already covers every field.
            If InStr(1, gSubModule(DirtyFieldIndex).DirtyFieldList & ",", "," & cell.OwningColumn.Tag & ",") = 0 And Not gSubModule(DirtyFieldIndex).DirtyFieldList = "All" Then
                gSubModule(DirtyFieldIndex).DirtyFieldList = gSubModule(DirtyFieldIndex).DirtyFieldList & "," & cell.OwningColumn.Tag
            End If

            defaultcell = Nothing
            retcell = Nothing

            ' The target cell and its Default-prefixed twin are found in the trigger's row by
            ' column Tag; if two columns share a Tag, the last one wins.
            For Each dataGridViewCell In rowgrid.Cells
                If dataGridViewCell.OwningColumn.Tag = "Default" & fieldtofill Then
                    defaultcell = dataGridViewCell
                End If
                If dataGridViewCell.OwningColumn.Tag = fieldtofill Then
                    retcell = dataGridViewCell
                End If
            Next

            If Not retcell Is Nothing Then
                dgRowIdx = retcell.RowIndex
                dgCellIdx = retcell.ColumnIndex
            End If

            ' A new combo cell is built and swapped in, so its list is rebuilt from this row's
            ' lookups.
            If TypeOf (retcell) Is DataGridViewComboBoxCell Then
                comboCell = New DataGridViewComboBoxCell

                If Not defaultcell Is Nothing And Not defaultvalue Is Nothing Then
                    defaultcell.Value = DbValueToString(defaultvalue)
                End If

                'don't force a default value if that value exists already
                If Not DbValueToString(retcell.Value) = "" And Not ForceDefault Then
                    defaultvalue = Nothing
                End If

                tempstring = queries.GetDropDownQueryString(DropDownTypeName, False, lookupvalues, DefaultTextField, defaultValueField)

                queries.RunQuery(tempstring, dt)
                ' An empty statement means no list applies. The new cell is inserted without
                ' items, and the default, possibly Nothing, is written to it afterwards.
                If Not tempstring = "" Then

                    If UserCanOverride Then
                        comboCell.Tag = "UserCanEdit"
                        comboCell.Items.Clear()

                        FillComboManually(comboCell, dt, DefaultTextField, defaultValueField)
                        If Not defaultvalue Is Nothing Then
                            ExpandComboToIncludeValue(comboCell, DbValueToString(defaultvalue))
                            comboCell.Value = DbValueToString(defaultvalue)
                        Else
                            ExpandComboToIncludeValue(comboCell, DbValueToString(retcell.Value))
                            comboCell.Value = DbValueToString(retcell.Value)
                        End If

                    Else
                        ' A fixed list falls back to the current value. When the list lacks that
                        ' value, a one-row list selects its only row, and any other list leaves
                        ' DBNull.
                        If defaultvalue Is Nothing Then defaultvalue = DbValueToString(retcell.Value)


                        comboCell.DisplayMember = DefaultTextField
                        comboCell.ValueMember = defaultValueField
                        comboCell.DataSource = dt
                        comboCell.Tag = "UserCannotEdit"
                        If Not defaultvalue Is Nothing Then
                            If ComboContains(comboCell, DbValueToString(defaultvalue)) Then
                                comboCell.Value = DbValueToString(defaultvalue)
                            Else
                                If comboCell.DataSource.rows.Count = 1 Then
                                    comboCell.Value = comboCell.DataSource.rows(0)("ValueField")
                                Else
                                    comboCell.Value = DBNull.Value
                                End If
                            End If
                        Else

                            If comboCell.DataSource.rows.Count = 1 Then
                                comboCell.Value = comboCell.Items(0)("ValueField")
                            Else
                                comboCell.Value = DBNull.Value
                            End If
                        End If

                    End If

                    ' defaultvalue now holds the value the cell ended with. It is set again once
                    ' the cell has joined the row.
                    defaultvalue = DbValueToString(comboCell.Value)
                    comboCell.DisplayStyleForCurrentCellOnly = True
                    comboCell.AutoComplete = True

                End If

                ' The swap runs with gDisableFieldChanges raised. A failure is only logged, and
                ' the old cell stays in place.
                gDisableFieldChanges = True

                Try
                    rowgrid.Cells.Item(dgCellIdx) = comboCell
                    DropDisplacedCell(rowgrid, dgCellIdx)
                Catch ex1 As Exception
                    Logger.Log(LoggerType.Error, "Error in clsDataGridHandling.", ex1)
                End Try

                gDisableFieldChanges = False

                retcell = comboCell

                comboCell.Value = defaultvalue

            ElseIf TypeOf (retcell) Is DataGridViewCheckBoxCell Then
                ' A check box takes the default whenever one is given. Unlike text and combos, its
                ' existing value is not kept.
                checkCell = retcell
                If Not defaultcell Is Nothing And Not defaultvalue Is Nothing Then
                    defaultcell.Value = DbValueToBoolean(defaultvalue)
                End If

                If Not defaultvalue Is Nothing Then
                    checkCell.Value = DbValueToBoolean(defaultvalue)
                End If

            ElseIf TypeOf (retcell) Is CalendarCell Then
                Dim calendarCell As CalendarCell
                calendarCell = retcell
                If Not defaultcell Is Nothing And Not defaultvalue Is Nothing Then

                    ' Dates are written as MM/dd/yyyy text, and an empty default clears the cell
                    ' with DBNull. CDate parses by the current culture.
                    If (defaultvalue) = "" Then
                        defaultcell.Value = DBNull.Value
                    Else
                        defaultcell.Value = CDate(defaultvalue).ToString("MM/dd/yyyy")
                    End If

                End If

                'don't force a default value if that value exists already

                If Not DbValueToString(calendarCell.Value) = "" And Not ForceDefault Then
                    defaultvalue = Nothing
                End If

                If Not defaultvalue Is Nothing Then
                    If (defaultvalue) = "" Then

                        calendarCell.Value = DBNull.Value
                    Else
                        calendarCell.Value = CDate(defaultvalue).ToString("MM/dd/yyyy")
                    End If
                End If


            ElseIf Not retcell Is Nothing Then
                ' Plain text cells count both empty and 0 as unset, so a 0 is replaced by the
                ' default even without ForceDefault.
                dg = retcell
                If Not defaultcell Is Nothing And Not defaultvalue Is Nothing Then
                    If (DbValueToString(defaultvalue)) = "" Then
                        defaultcell.Value = DBNull.Value
                    Else

                        defaultcell.Value = defaultvalue
                    End If
                End If

                'don't force a default value if that value exists already

                If Not DbValueToString(dg.Value) = "" And Not DbValueToString(dg.Value) = "0" And Not ForceDefault Then
                    defaultvalue = Nothing
                End If
                If Not defaultvalue Is Nothing Then
                    If (DbValueToString(defaultvalue)) = "" Then

                        dg.Value = DBNull.Value
                    Else
                        dg.Value = defaultvalue

                    End If
                End If

            End If
            ' retcell is read back from the row, so the caller gets the cell that is now in the
            ' grid.
            If Not retcell Is Nothing Then retcell = rowgrid.Cells.Item(dgCellIdx)

        ElseIf Not ctl Is Nothing Then

            ' For form controls, the filled field itself is recorded as dirty.
            If InStr(1, gSubModule(DirtyFieldIndex).DirtyFieldList & ",", "," & fieldtofill & ",") = 0 And Not gSubModule(DirtyFieldIndex).DirtyFieldList = "All" Then
                gSubModule(DirtyFieldIndex).DirtyFieldList = gSubModule(DirtyFieldIndex).DirtyFieldList & "," & fieldtofill
            End If

            retctl = frmMain.GetControlByName(ControlTypePrefix & fieldtofill)

            ' The Default twin's name swaps a cbx prefix for txt: prefix cbx with field
            ' LandUseType gives txtDefaultLandUseType, while chk stays chk.
            defaultctl = frmMain.GetControlByName(Replace(ControlTypePrefix, "cbx", "txt") & "Default" & fieldtofill)

            Dim temppassvariable As String

            ds = New DataSet

            If TypeOf (retctl) Is ComboBox Then
                combo = retctl

                If Not defaultctl Is Nothing And Not defaultvalue Is Nothing Then
                    CType(defaultctl, TextBox).Text = DbValueToString(defaultvalue)
                End If

                tempstring = queries.GetDropDownQueryString(DropDownTypeName, False, lookupvalues, DefaultTextField, defaultValueField)

                ' Each call creates a new DataSet, so the table name DropDown plus the field name
                ' is unique within it.
                queries.RunQuery(tempstring, ds.Tables.Add("DropDown" & fieldtofill))
                If Not tempstring = "" Then
                    If UserCanOverride Then
                        ' An editable combo keeps non-empty text unless forced. Its list gets both
                        ' the old text and the default if they are missing, and a kept default
                        ' becomes the text.
                        If Not String.IsNullOrEmpty((DbValueToString(combo.Text))) And Not ForceDefault Then
                            defaultvalue = Nothing
                        End If
                        combo.Tag = "UserCanEdit"
                        FillComboManually(combo, ds.Tables("DropDown" & fieldtofill), DefaultTextField, defaultValueField)
                        ExpandComboToIncludeValue(combo, combo.Text)
                        If Not defaultvalue Is Nothing Then
                            ExpandComboToIncludeValue(combo, DbValueToString(defaultvalue))
                            combo.Text = DbValueToString(defaultvalue)
                        Else
                            ExpandComboToIncludeValue(combo, DbValueToString(combo.Text))
                            combo.Text = DbValueToString(combo.Text)
                        End If
                    Else
                        gDisableFieldChanges = True
                        ' The earlier selection is saved to detect a change after rebinding. Only
                        ' a changed selection on screen cascades further, and only once per field
                        ' per run.
                        temppassvariable = DbValueToString(combo.SelectedValue)

                        'don't force a default value if that value exists already
                        If Not DbValueToString(combo.SelectedValue) = "" And Not ForceDefault Then
                            defaultvalue = Nothing
                        End If

                        ' Without a default, the current selection is selected again after
                        ' rebinding. If the list lacks it, a one-row list takes its only row, and
                        ' any other list gets DBNull.
                        If defaultvalue Is Nothing Then defaultvalue = combo.SelectedValue

                        combo.DisplayMember = DefaultTextField
                        combo.ValueMember = defaultValueField
                        combo.DataSource = ds.Tables("DropDown" & fieldtofill)

                        If Not defaultvalue Is Nothing Then
                            If ComboContains(combo, DbValueToString(defaultvalue)) Then
                                combo.SelectedValue = DbValueToString(defaultvalue)
                            Else
                                If combo.Items.Count = 1 Then
                                    combo.SelectedValue = combo.Items(0)("ValueField")
                                Else
                                    combo.SelectedValue = DBNull.Value
                                End If
                            End If
                        Else
                            If combo.Items.Count = 1 Then
                                combo.SelectedValue = combo.Items(0)("ValueField")
                            Else
                                combo.SelectedValue = DBNull.Value
                            End If
                        End If
                        gDisableFieldChanges = False

                        If Not DbValueToString(temppassvariable) = DbValueToString(combo.SelectedValue) And OnScreenOnly Then
                            If InStr(1, gCascadeListProcessed & ",", "," & fieldtofill & ",") = 0 Then
                                frmMain.ProgressBar1.Maximum = frmMain.ProgressBar1.Maximum + 1
                                frmMain.ProgressBar1.Value = frmMain.ProgressBar1.Value + 1

                                frmMain.lblWaitMessage.Text = "Cascading to dropdown " & fieldtofill
                                frmMain.lblWaitMessage.Refresh()
                                gCascadeListProcessed = gCascadeListProcessed & "," & fieldtofill
                                CheckForTriggers(SubModule, OnScreenOnly, retcell, retctl, fieldtofill)

                            End If
                        End If

                    End If
                    combo.AutoCompleteMode = AutoCompleteMode.SuggestAppend

                End If
            ElseIf TypeOf (retctl) Is CheckBox Then
                check = retctl
                If Not defaultctl Is Nothing And Not defaultvalue Is Nothing Then
                    CType(defaultctl, CheckBox).Checked = DbValueToBoolean(defaultvalue)

                End If

                If Not defaultvalue Is Nothing Then
                    check.Checked = DbValueToBoolean(defaultvalue)
                End If


            ElseIf Not retctl Is Nothing Then
                If Not defaultctl Is Nothing And Not defaultvalue Is Nothing Then
                    tb = defaultctl
                    tb.Text = DbValueToString(defaultvalue)
                    ' Numbers in the default box are reformatted with thousands separators and up
                    ' to 8 decimals, or 11 for the fields IsLongNumeric names. Commas are removed
                    ' first because Val stops at a comma: Val("1,500") is 1. A whole number
                    ' formats with a trailing point, 1500 as "1,500.", and the point is cut off.
                    If IsNumeric(tb.Text) Then
                        If IsLongNumeric(tb.Name) Then
                            tb.Text = Format(Val(Replace(tb.Text, ",", "")), "#,##0.###########")
                        Else
                            tb.Text = Format(Val(Replace(tb.Text, ",", "")), "#,##0.########")
                        End If
                        If Right(tb.Text, 1) = "." Then
                            tb.Text = Left(tb.Text, Len(tb.Text) - 1)
                        End If
                    End If
                End If

                ' As with grid text cells, empty and 0 count as unset here.
                tb = retctl

                'don't force a default value if that value exists already
                If Not DbValueToString(tb.Text) = "" And Not DbValueToString(tb.Text) = "0" And Not ForceDefault Then
                    defaultvalue = Nothing
                End If

                If Not defaultvalue Is Nothing Then
                    tb.Text = DbValueToString(defaultvalue)
                End If

                If IsNumeric(tb.Text) Then
                    If IsLongNumeric(tb.Name) Then
                        tb.Text = Format(Val(Replace(tb.Text, ",", "")), "#,##0.###########")
                    Else
                        tb.Text = Format(Val(Replace(tb.Text, ",", "")), "#,##0.########")
                    End If
                    If Right(tb.Text, 1) = "." Then
                        tb.Text = Left(tb.Text, Len(tb.Text) - 1)
                    End If
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Matches the control name against the four names listed, ignoring letter case.
    ''' </summary>
    Private Function IsLongNumeric(ByVal fieldName As String) As Boolean
        IsLongNumeric = False
        Dim longNumericFields As New Generic.List(Of String)
        longNumericFields.Add("txtROG_EF_Degreaser")
        longNumericFields.Add("txtDefaultROG_EF_Degreaser")
        longNumericFields.Add("txtROG_EF_PesticidesFertilizers")
        longNumericFields.Add("txtDefaultROG_EF_PesticidesFertilizers")

        For Each name In longNumericFields
            If name.ToUpper().Equals(fieldName.ToUpper()) Then
                IsLongNumeric = True
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Colors a cell or control yellow when it differs from its non-empty Default twin and the
    ''' field is highlightable, and restores the color otherwise. HighlightedFieldsForActiveModules
    ''' is updated to match. Each module number maps to a comma-framed list that starts as ",";
    ''' SavePage treats anything longer as fields needing a remark. When the default is empty,
    ''' neither the color nor the list changes.
    ''' </summary>
    Public Sub CheckHighlight(ByVal cell As DataGridViewCell, ByVal ctl As Control)
        Dim modulenum As Integer
        Dim dataGridViewCell As DataGridViewCell
        Dim defaultcell As DataGridViewCell
        Dim tempDefault As DataGridViewCell
        Dim dataGridViewRow As DataGridViewRow
        Dim otherRow As DataGridViewRow
        Dim cellctl As ComboBox
        Dim defaultctl As Control
        Dim checkctl As CheckBox
        Dim HighlightedFields As String
        Dim dg As DataGridView

        If Not cell Is Nothing Or Not ctl Is Nothing Then
            HighlightedFields = ","
            If Not cell Is Nothing Then
                modulenum = cell.DataGridView.Tag
            ElseIf Not ctl Is Nothing Then
                modulenum = ctl.Tag
            End If
            If HighlightedFieldsForActiveModules.ContainsKey(modulenum) Then
                HighlightedFields = HighlightedFieldsForActiveModules.Item(modulenum)
            Else
                HighlightedFieldsForActiveModules.Add(modulenum, HighlightedFields)
            End If

            If Not cell Is Nothing Then
                dataGridViewRow = cell.OwningRow

                defaultcell = Nothing
                For Each dataGridViewCell In dataGridViewRow.Cells
                    If dataGridViewCell.OwningColumn.Tag = "Default" & cell.OwningColumn.Tag Then
                        defaultcell = dataGridViewCell
                    End If
                Next
                If Not defaultcell Is Nothing Then
                    If Not String.IsNullOrEmpty(DbValueToString(defaultcell.Value)) Then
                        If Not DbValueToString(cell.Value) = DbValueToString(defaultcell.Value) And queries.IsHighlightable(cell.OwningColumn.Tag) Then
                            cell.Style.BackColor = Color.Yellow
                            ' A name is removed before it is appended, so it appears only once:
                            ' ",Population," with LotAcreage differing becomes
                            ' ",Population,LotAcreage,".
                            HighlightedFields = Replace(HighlightedFields, "," & cell.OwningColumn.Tag & ",", ",") & cell.OwningColumn.Tag & ","
                        Else
                            ' Matching one cell does not clear the column's entry while any other
                            ' row in the grid still differs from its default; the scan adds the
                            ' name back in that case.
                            cell.Style.BackColor = dataGridViewRow.DefaultCellStyle.BackColor
                            dg = dataGridViewRow.DataGridView
                            HighlightedFields = Replace(HighlightedFields, "," & cell.OwningColumn.Tag & ",", ",")
                            If Not dg Is Nothing Then
                                For Each otherRow In dg.Rows
                                    dataGridViewCell = otherRow.Cells(cell.ColumnIndex)
                                    tempDefault = otherRow.Cells(defaultcell.ColumnIndex)
                                    If Not DbValueToString(dataGridViewCell.Value) = DbValueToString(tempDefault.Value) And queries.IsHighlightable(cell.OwningColumn.Tag) Then
                                        HighlightedFields = HighlightedFields & cell.OwningColumn.Tag & ","
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End If
                End If
            ElseIf Not ctl Is Nothing Then
                ' The twin name swaps cbx for txt in the prefix: cbxLandUseType gives
                ' txtDefaultLandUseType, chkX gives chkDefaultX, and txtY gives txtDefaultY.
                defaultctl = frmMain.GetControlByName(Replace(Left(ctl.Name, 3), "cbx", "txt") & "Default" & Mid(ctl.Name, 4))
                'check whether the current value still differs from the default; highlight it if it does, otherwise remove the highlight
                If Not defaultctl Is Nothing Then
                    If Not String.IsNullOrEmpty(DbValueToString(defaultctl.Text)) Then
                        If TypeOf (ctl) Is ComboBox Then
                            If Not defaultctl Is Nothing Then
                                cellctl = CType(ctl, ComboBox)
                                If Not DbValueToString(cellctl.Text) = DbValueToString(CType(defaultctl, TextBox).Text) And queries.IsHighlightable(Mid(ctl.Name, 4)) Then
                                    cellctl.BackColor = Color.Yellow
                                    HighlightedFields = Replace(HighlightedFields, "," & Mid(ctl.Name, 4) & ",", ",") & Mid(ctl.Name, 4) & ","
                                Else
                                    cellctl.BackColor = Color.White
                                    HighlightedFields = Replace(HighlightedFields, "," & Mid(ctl.Name, 4) & ",", ",")
                                End If
                            End If
                        ElseIf TypeOf (ctl) Is CheckBox Then
                            If Not defaultctl Is Nothing Then
                                checkctl = CType(ctl, CheckBox)
                                ' Check boxes compare Checked with the twin, which must itself be
                                ' a CheckBox.
                                If Not checkctl.Checked = DirectCast(defaultctl, CheckBox).Checked And queries.IsHighlightable(Mid(ctl.Name, 4)) Then
                                    checkctl.BackColor = Color.Yellow
                                    HighlightedFields = Replace(HighlightedFields, "," & Mid(ctl.Name, 4) & ",", ",") & Mid(ctl.Name, 4) & ","
                                Else
                                    checkctl.BackColor = Color.White
                                    HighlightedFields = Replace(HighlightedFields, "," & Mid(ctl.Name, 4) & ",", ",")
                                End If
                            End If
                        Else
                            If Not defaultctl Is Nothing Then
                                ' Any control that is neither a ComboBox nor a CheckBox is handled
                                ' as a TextBox.
                                With CType(ctl, TextBox)
                                    If Not DbValueToString(.Text) = DbValueToString(CType(defaultctl, TextBox).Text) And queries.IsHighlightable(Mid(ctl.Name, 4)) Then
                                        .BackColor = Color.Yellow
                                        .ForeColor = Color.Black
                                        HighlightedFields = Replace(HighlightedFields, "," & Mid(ctl.Name, 4) & ",", ",") & Mid(ctl.Name, 4) & ","
                                    Else
                                        .BackColor = Color.White
                                        .ForeColor = Color.Black
                                        HighlightedFields = Replace(HighlightedFields, "," & Mid(ctl.Name, 4) & ",", ",")
                                    End If
                                End With
                            End If
                        End If
                    End If
                End If
            End If
            ' The list is written back even when unchanged; the module's entry already exists,
            ' since it was added above if it was missing.
            HighlightedFieldsForActiveModules.Item(modulenum) = HighlightedFields
        End If
    End Sub

End Class
