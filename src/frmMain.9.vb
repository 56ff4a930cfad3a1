' Holds land-use, construction-phase, fleet-mix and appliance grid helpers for the main form, plus
' timer and thread plumbing. The land-use totals are summed from DataGridLandUse, written to both
' the default and editable text boxes, and recorded in the owning submodule's dirty-field list.
' Validation functions check the fleet-mix, appliance-mitigation and land-use grids and report
' problems through labels and message boxes. A start-date timer hands off to a worker thread,
' which marshals back to the UI thread to rebuild phase dates and recheck the start date against
' the operational year.
#Region "Imports"

Imports System.IO
Imports System.Threading
Imports System.Timers

Imports Microsoft

Imports System.Diagnostics
Imports CalEEMod.StationaryApplianceCalc
Imports CalEEMod.SQL_Server_CE_Object_Explorer
Imports CalEEMod.UserInputLog
Imports CalEEMod.Script

Imports Breeze.Common.Logging
Imports System.Drawing.Printing


#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '*********************************************
    '**** Other Grid Related Subs and Functions ****
    '*********************************************

    ' Used to start a thread to update controls


    Friend Sub RecalcOnScreenPopulationAndEmployment()

        ' Columns are located by their Tag rather than by position. If a tag is absent, its index
        ' stays 0 and the first column is read instead.
        Dim dgv As DataGridView = GetControlByName("DataGridLandUse")
        Dim dgvColumn As DataGridViewColumn, col_employment As Integer, col_lotacreage As Integer, col_unitamount As Integer, col_totalpop As Integer
        Dim col_landusetype As Integer, col_landusesubtype As Integer, col_bldgsquarefeet As Integer

        For Each dgvColumn In dgv.Columns
            If dgvColumn.Tag = "Population" Then col_totalpop = dgvColumn.Index
            If dgvColumn.Tag = "Employment" Then col_employment = dgvColumn.Index
            If dgvColumn.Tag = "LotAcreage" Then col_lotacreage = dgvColumn.Index
            If dgvColumn.Tag = "LandUseType" Then col_landusetype = dgvColumn.Index
            If dgvColumn.Tag = "LandUseSubType" Then col_landusesubtype = dgvColumn.Index
            If dgvColumn.Tag = "LandUseUnitAmount" Then col_unitamount = dgvColumn.Index
            If dgvColumn.Tag = "LandUseSquareFeet" Then col_bldgsquarefeet = dgvColumn.Index
        Next

        Dim dgvRecord As DataGridViewRow, totalpop As Double, totalemployment As Double, totallotacreage As Double, totalworkertripfactor As Double

        totalpop = 0
        totallotacreage = 0
        totalemployment = 0
        totalworkertripfactor = 0

        ' Cells are summed through Val, so empty or non-numeric cells add 0. The worker trip
        ' factor uses units for residential rows and square feet otherwise. For example, 100
        ' Single Family Housing units plus 50,000 sq ft of Retail gives 0.36*100 + 0.00032*50000 =
        ' 36 + 16 = 52.00.
        For Each dgvRecord In dgv.Rows
            totalpop = totalpop + Val(DbValueToString(dgvRecord.Cells(col_totalpop).Value))
            totalemployment = totalemployment + Val(DbValueToString(dgvRecord.Cells(col_employment).Value))
            totallotacreage = totallotacreage + Val(DbValueToString(dgvRecord.Cells(col_lotacreage).Value))
            Select Case DbValueToString(dgvRecord.Cells(col_landusetype).Value)
                Case "Residential"
                    If DbValueToString(dgvRecord.Cells(col_landusesubtype).Value) = "Single Family Housing" Then
                        totalworkertripfactor = totalworkertripfactor + 0.36 * Val(DbValueToString(dgvRecord.Cells(col_unitamount).Value))
                    Else

                        totalworkertripfactor = totalworkertripfactor + 0.72 * Val(DbValueToString(dgvRecord.Cells(col_unitamount).Value))
                    End If
                Case "Commercial", "Retail"
                    totalworkertripfactor = totalworkertripfactor + 0.00032 * Val(DbValueToString(dgvRecord.Cells(col_bldgsquarefeet).Value))
                ' Any land-use type other than Residential, Commercial or Retail falls here,
                ' including a blank type.
                Case Else
                    totalworkertripfactor = totalworkertripfactor + 0.00042 * Val(DbValueToString(dgvRecord.Cells(col_bldgsquarefeet).Value))
            End Select
        Next

        ' The same totals are written twice: first to the default text boxes, then to the
        ' user-facing ones below.
        Dim txtTotalPopulation As TextBox = GetControlByName("txtDefaultTotalPopulation")
        txtTotalPopulation.Text = Format(totalpop, "#,##0")
        Dim txtTotalEmployment As TextBox = GetControlByName("txtDefaultTotalEmployment")
        txtTotalEmployment.Text = Format(totalemployment, "#,##0")
        Dim txtTotalLotAcreage As TextBox = GetControlByName("txtDefaultTotalLotAcreage")
        txtTotalLotAcreage.Text = Format(totallotacreage, "0.00")
        Dim txtWorkerTripFactor As TextBox = GetControlByName("txtDefaultWorkerTripFactor")
        txtWorkerTripFactor.Text = Format(totalworkertripfactor, "0.00")

        txtTotalPopulation = GetControlByName("txtTotalPopulation")
        txtTotalEmployment = GetControlByName("txtTotalEmployment")
        txtTotalLotAcreage = GetControlByName("txtTotalLotAcreage")
        txtWorkerTripFactor = GetControlByName("txtWorkerTripFactor")

        txtTotalPopulation.Text = Format(totalpop, "#,##0")
        txtTotalEmployment.Text = Format(totalemployment, "#,##0")
        txtTotalLotAcreage.Text = Format(totallotacreage, "0.00")
        txtWorkerTripFactor.Text = Format(totalworkertripfactor, "0.00")

        datagridhandling.CheckHighlight(Nothing, txtTotalPopulation)
        datagridhandling.CheckHighlight(Nothing, txtTotalEmployment)
        datagridhandling.CheckHighlight(Nothing, txtTotalLotAcreage)
        datagridhandling.CheckHighlight(Nothing, txtWorkerTripFactor)

        ' A comma is appended to the list before searching, so a name that is the last entry still
        ' matches ",Name,". For example, ",TotalEmployment" becomes ",TotalEmployment," and is
        ' found, so it is not appended again. A list of "All" already covers every field and is
        ' left unchanged. Each text box's Tag holds the index into gSubModule.
        If InStr(1, gSubModule(Val(txtTotalPopulation.Tag)).DirtyFieldList & ",", ",TotalPopulation,") = 0 And gSubModule(Val(txtTotalPopulation.Tag)).DirtyFieldList <> "All" Then
            gSubModule(Val(txtTotalPopulation.Tag)).DirtyFieldList = gSubModule(Val(txtTotalPopulation.Tag)).DirtyFieldList & ",TotalPopulation"
        End If
        If InStr(1, gSubModule(Val(txtTotalEmployment.Tag)).DirtyFieldList & ",", ",TotalEmployment,") = 0 And gSubModule(Val(txtTotalEmployment.Tag)).DirtyFieldList <> "All" Then
            gSubModule(Val(txtTotalEmployment.Tag)).DirtyFieldList = gSubModule(Val(txtTotalEmployment.Tag)).DirtyFieldList & ",TotalEmployment"
        End If
        If InStr(1, gSubModule(Val(txtTotalLotAcreage.Tag)).DirtyFieldList & ",", ",TotalLotAcreage,") = 0 And gSubModule(Val(txtTotalLotAcreage.Tag)).DirtyFieldList <> "All" Then
            gSubModule(Val(txtTotalLotAcreage.Tag)).DirtyFieldList = gSubModule(Val(txtTotalLotAcreage.Tag)).DirtyFieldList & ",TotalLotAcreage"
        End If
        If InStr(1, gSubModule(Val(txtWorkerTripFactor.Tag)).DirtyFieldList & ",", ",WorkerTripFactor,") = 0 And gSubModule(Val(txtWorkerTripFactor.Tag)).DirtyFieldList <> "All" Then
            gSubModule(Val(txtWorkerTripFactor.Tag)).DirtyFieldList = gSubModule(Val(txtWorkerTripFactor.Tag)).DirtyFieldList & ",WorkerTripFactor"
        End If

    End Sub

    ''' <summary>
    ''' Steps the phase combo of the first active submodule one entry forward or back. It does
    ''' nothing unless that submodule filters by phase.
    ''' </summary>
    Public Sub ChangePhase(up As Boolean)
        Dim cbxPhase As ComboBox
        Dim PhaseIndex As Long
        If gSubModule(gActiveSubModules(1)).FiltersByPhase Then
            ' Replace removes every "tbl" in the table name, and the remainder picks the combo,
            ' e.g. tblConstructionPhase gives cbxPhaseNameConstructionPhase.
            Dim daTableName As String = Replace(gSubModule(gActiveSubModules(1)).DataTableName, "tbl", "")
            cbxPhase = GetControlByName("cbxPhaseName" & daTableName)
            PhaseIndex = cbxPhase.SelectedIndex + IIf(up, 1, -1)
            ' An index past either end of the item list stops with a message instead of wrapping
            ' around.
            If PhaseIndex > cbxPhase.Items.Count - 1 Or PhaseIndex < 0 Then
                MsgBox("No more phases")
            Else
                ' The combo selection moves only after ChangeToSubModule reports success.
                ' gDisableFieldChanges is held True while the index is set programmatically.
                If ChangeToSubModule(daTableName, cbxPhase.Items(PhaseIndex)("TextField"), "") Then
                    gDisableFieldChanges = True
                    cbxPhase.SelectedIndex = PhaseIndex
                    gDisableFieldChanges = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Updates the construction phase table from the default phase lengths
    ''' and assigns the default phase dates from the construction start date.
    ''' </summary>
    Public Sub SetStartConstructionPhase()

        Dim startdate As Date

        'Use phase dates to calculate phase length
        'This codeblock will override the default phase lengths

        'Default start date
        startdate = dtpConstructionPhaseStartDate.Value

        ' Updates the Construction Phase table based on the default construction phase lengths and start date.
        queries.UpdateConstructionPhaseFromDefault(startdate, False)

        'Use phase dates to correct default phase dates 
        queries.AssignDefaultPhaseDatesByBeginDate(startdate)
        ' The grid is reloaded after both table updates so that it shows the recomputed lengths
        ' and dates.
        Reload_Grid("tblConstructionPhase")


    End Sub

    ''' <summary>
    ''' Check for phase end year greater than construction phase start year.
    ''' </summary>
    Private Sub CheckConstructionPhase()

        If IsNothing(dtpConstructionPhaseStartDate.Value) = False Then
            If IsNothing(cbxOperationalYear.SelectedValue) = False Then

                Dim pStartDate As Date = dtpConstructionPhaseStartDate.Value
                ' The operational year is compared as 1 January of that year. A start date of 1
                ' January 2030 or later, with operational year 2030, shows the warning label.
                Dim stForOperationYearStr As Date = New Date(cbxOperationalYear.SelectedValue, 1, 1)

                If pStartDate >= stForOperationYearStr Then
                    LabelConstructionDateCheck.Visible = True
                Else
                    LabelConstructionDateCheck.Visible = False
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True, shows the warning label and displays a message when two rows share the same
    ''' appliance type and land-use sub-type pair.
    ''' </summary>
    Private Function DataGridApplianceMitigationIsRedundant() As Boolean
        Dim ColsToCheck As New List(Of String)(New String() {"ApplianceType", "ApplianceLandUseSubType"})
        Dim result As Boolean = DataGridColsRedundant(DataGridApplianceMitigation, ColsToCheck)
        If result = True Then
            LabelApplianceMitigationCheck.Visible = True
            MsgBox("Please ensure that there are no repeating appliance types for each land use sub-type.", MsgBoxStyle.Exclamation, "Check For Redundancies")
            Return True
        Else
            LabelApplianceMitigationCheck.Visible = False
            Return False
        End If
    End Function


    ' Checks that all fleet mix values sum to a value of 1.
    ' if result = true the grid is fine
    Private Function CheckDataGridFleetMix() As Boolean
        ' The sum passes when it lies within 0.0000065 of 1. For example, 0.999995 (off by
        ' 0.000005) passes, while 0.99999 (off by 0.00001) fails.
        Dim ToleranceLimit As Decimal = 0.0000065D
        Dim Msg As String = "The fleet mix values for the 13 vehicle types must sum to a value of 1. " &
            "The sum of the decimal values that you have currently entered add to a value that is not " &
            "equal to one. Please correct your entries before leaving this screen."
        Dim cnt As Integer = 0
        Dim ColNames As New List(Of String)(New String() {"LDA", "LDT1", "LDT2", "MDV", "LHD1",
                                                          "LHD2", "MHD", "HHD", "OBUS", "UBUS", "MCY", "SBUS", "MH"})

        Dim failed_sum As Boolean = False

        For Each row As DataGridViewRow In DataGridFleetMix.Rows
            Dim sumVal As Decimal = 0
            ' Only the 13 named vehicle columns are summed, matched by name without regard to case
            ' or surrounding spaces. Null and DBNull cells are skipped, so an empty row sums to 0
            ' and fails.
            For Each col As DataGridViewColumn In DataGridFleetMix.Columns
                For Each ColName As String In ColNames
                    If (ColName.Trim().ToUpper().Equals(col.Name.Trim().ToUpper())) AndAlso (Not IsNothing(row.Cells(col.Index).Value)) AndAlso (Not IsDBNull(row.Cells(col.Index).Value)) Then
                        sumVal = sumVal + CDec(row.Cells(col.Index).Value)
                    End If
                Next
            Next

            If Math.Abs(sumVal - 1D) > ToleranceLimit Then
                failed_sum = True
                ' Failing rows are left selected, and passing rows are deselected, so the user can
                ' see which rows need correcting.
                row.Selected = True
            Else
                row.Selected = False
            End If
            cnt = cnt + 1

        Next

        If failed_sum Then MessageBox.Show(Msg, "Check Fleet Mix Limit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ' One message is shown for all failing rows, and True means every row passed.
        Return Not failed_sum
    End Function

    ''' <summary>
    ''' Returns False when any row has a positive green-space or swimming-area value together with a
    ''' BuildingSpaceSquareFeet value that is present but zero or negative. A null building value
    ''' does not trigger False.
    ''' </summary>
    Private Function GreenSpaceAndPoolBuildingAreaSet() As Boolean

        'Defines the return value
        Dim mValue As Boolean = True

        'Iterates through each row of the data grid
        For Each dgRecord As DataGridViewRow In DataGridLandUse.Rows

            'Resets the rowHasSpace flag
            Dim rowHasSpace As Boolean = False
            ' Both flags are reset for each row, so one row's result never carries into the next.
            Dim rowHasBuilding As Boolean = False

            'Iterates through each cell of the data row
            For Each dgvColumn As DataGridViewColumn In DataGridLandUse.Columns

                'Looks for a value in GreenSpaceAllowEdit and RecSwimmingAreaAllowEdit
                If (dgvColumn.Name.Equals("GreenSpaceAllowEdit") Or dgvColumn.Name.Equals("RecSwimmingAreaAllowEdit")) AndAlso _
                    Not IsNothing(dgRecord.Cells(dgvColumn.Index).Value) AndAlso _
                    Not IsDBNull(dgRecord.Cells(dgvColumn.Index).Value) AndAlso _
                    CDbl(dgRecord.Cells(dgvColumn.Index).Value) > 0 Then
                    rowHasSpace = True
                End If

            Next

            'Checks for pool/rec center BuildingSpaceSquareFeet if GreenSpaceAllowEdit has a space
            If rowHasSpace Then

                For Each dgvColumn As DataGridViewColumn In DataGridLandUse.Columns

                    'Looks for a missing value in BuildingSpaceSquareFeet
                    If dgvColumn.Name.Equals("BuildingSpaceSquareFeet") AndAlso _
                        Not IsNothing(dgRecord.Cells(dgvColumn.Index).Value) AndAlso _
                        Not IsDBNull(dgRecord.Cells(dgvColumn.Index).Value) AndAlso _
                        CDbl(dgRecord.Cells(dgvColumn.Index).Value) <= 0 Then
                        rowHasBuilding = True
                    End If

                Next

                If rowHasBuilding Then
                    mValue = False
                End If

            End If

        Next

        'Manages the return value
        Return mValue

    End Function

    ''' <summary>
    ''' Builds one key string per row from the listed columns and returns True as soon as two keys
    ''' are equal.
    ''' </summary>
    Private Function DataGridColsRedundant(dgv As DataGridView, ColsToCheck As List(Of String)) As Boolean
        Dim tempList As List(Of String) = New List(Of String)

        For Each dgvRow As DataGridViewRow In dgv.Rows
            Dim tempRowStr As String = ""
            ' Values are joined in the grid's column order, not in the order of ColsToCheck, each
            ' followed by ", ". For example, a row with "Fridge" and "Apartments" gives "Fridge,
            ' Apartments, ".
            For Each col As DataGridViewColumn In dgv.Columns
                For Each [cStr] As String In ColsToCheck
                    If ([cStr].Trim().ToUpper().Equals(col.Name.Trim().ToUpper())) AndAlso _
                        Not IsNothing(dgvRow.Cells(col.Index).Value) Then
                        tempRowStr = tempRowStr & dgvRow.Cells(col.Index).Value.ToString() & ", "
                    End If
                Next
            Next
            ' Rows with no value in any checked column produce an empty key and are not compared,
            ' so blank rows never count as duplicates.
            If tempRowStr <> "" Then tempList.Add(tempRowStr)
        Next
        ' Every pair is compared in both directions, which costs O(n²), and the i <> j test keeps
        ' a row from matching itself.
        For i As Integer = 0 To tempList.Count - 1
            For j As Integer = 0 To tempList.Count - 1
                If i <> j AndAlso tempList(i).Equals(tempList(j)) Then
                    Return True
                End If
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' Attempts to open a PDF document to a specific page
    ''' in the CalEEMod directory
    ''' </summary>
    ''' <param name="DocName">The name of the document to be opened</param>
    ''' <param name="page">The page that the document will attempt to open to</param>
    ''' <remarks></remarks>
    Public Sub OpenPDFDocAtPage(DocName As String, Optional page As Integer = 1)

        'Determines the current directory
        Dim path_to_doc As String = System.Reflection.Assembly.GetExecutingAssembly().Location

        'Creates the full file name
        Dim FName As String = Path.Combine(Path.GetDirectoryName(path_to_doc), DocName & ".pdf")

        ' The document path is built from the executable's folder, not the working directory. If
        ' Process.Start cannot find acroRd32.exe it throws, and the catch retries with
        ' Acrobat.exe.
        Try
            Dim pdfProcess As New Process

            pdfProcess.StartInfo.FileName = "acroRd32.exe"

            'Indicates the command to open the PDF document to the appropriate page,
            ' i.e. acroRd32.exe /A "page=12=OpenActions" "..\GHG_Documentation.pdf"
            ' '/A "page=12=OpenActions"' is required to open at page 12.
            pdfProcess.StartInfo.Arguments = "/A " & Chr(34) & "page=" & page.ToString() & "=OpenActions" & Chr(34) & " " & Chr(34) & FName & Chr(34)
            pdfProcess.Start()
        Catch ex1 As Exception
            Logger.Log(LoggerType.Error, "Error in OpenPDFDocAtPage.", ex1)
            Try
                'Trys again with different application name
                Dim pdfProcess As New Process

                pdfProcess.StartInfo.FileName = "Acrobat.exe"

                'Indicates the command to open the PDF document to the appropriate page,
                ' i.e. Acrobat.exe /A "page=12=OpenActions" "..\GHG_Documentation.pdf"
                ' '/A "page=12=OpenActions"' is required to open at page 12.
                pdfProcess.StartInfo.Arguments = "/A " & Chr(34) & "page=" & page.ToString() & "=OpenActions" & Chr(34) & " " & Chr(34) & FName & Chr(34)
                pdfProcess.Start()

            Catch ex2 As Exception
                ' The user sees a message only after both executables fail; the first failure is
                ' only logged.
                MsgBox("Acrobat Reader open error", MsgBoxStyle.Critical)
                Logger.Log(LoggerType.Error, "Error in OpenPDFDocAtPage.", ex2)
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Hides the FleetMix emission rows in the annual, summer and winter vehicle emission-factor
    ''' grids.
    ''' </summary>
    Private Sub HideFleetMix()
        HideDataGridViewRow(DataGridVehicleEFAnnual, "EmissionType", "FleetMix")
        HideDataGridViewRow(DataGridVehicleEFSummer, "EmissionType", "FleetMix")
        HideDataGridViewRow(DataGridVehicleEFWinter, "EmissionType", "FleetMix")
    End Sub

    ''' <summary>
    ''' Each row is made visible first, so rows hidden by an earlier call reappear unless they still
    ''' match. The column name is matched without regard to case, but the cell value must match
    ''' ExactValue exactly, including case.
    ''' </summary>
    Private Sub HideDataGridViewRow(dgv As DataGridView, ColName As String, ExactValue As String)
        For Each dgvRow As DataGridViewRow In dgv.Rows
            dgvRow.Visible = True
            For Each col As DataGridViewColumn In dgv.Columns

                If ColName.Trim().ToUpper().Equals(col.Name.Trim().ToUpper()) AndAlso _
                    Not IsNothing(dgvRow.Cells(col.Index).Value) AndAlso _
                    dgvRow.Cells(col.Index).Value.ToString().Equals(ExactValue) Then
                    ' CurrentCell is cleared first because DataGridView raises an exception when
                    ' the row holding the current cell is hidden.
                    dgv.CurrentCell = Nothing
                    dgvRow.Visible = False
                End If

            Next
        Next
    End Sub

    ''' <summary>
    ''' Sets the Unpaved Road Dust to visible and enabled if the source data exists
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateUnpavedRoadDustView()
        ' When the CARB source data is missing, the CARB group is disabled and its checkbox is
        ' cleared. The check below then re-enables the general group.
        If queries.CanUseCARBUnpavedRoadDust() Then
            GroupBoxUnpavedRoadDust.Enabled = True
            GroupBoxCARBUnpavedRoadDust.Enabled = True
        Else
            GroupBoxUnpavedRoadDust.Enabled = True
            GroupBoxCARBUnpavedRoadDust.Enabled = False
            chkCARB_PM_VMT.Checked = False
        End If


        ' The two approaches exclude each other: a checked CARB option disables the general
        ' unpaved-road-dust inputs and shows the note.
        If chkCARB_PM_VMT.Checked Then
            CARB_PM_VMT_Note.Visible = True
            GroupBoxUnpavedRoadDust.Enabled = False
        Else
            CARB_PM_VMT_Note.Visible = False
            GroupBoxUnpavedRoadDust.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stopping and restarting the timer restarts its countdown, so repeated calls push the Elapsed
    ''' event back. Interval is in milliseconds.
    ''' </summary>
    Private Sub ResetTimer(timer As System.Timers.Timer, elapsedTime As Integer)
        timer.Stop()
        timer.Interval = elapsedTime
        timer.Start()
    End Sub


    ''' <summary>
    ''' When called off the UI thread, this re-invokes itself on the form's thread and then
    ''' recalculates land-use areas with -1.
    ''' </summary>
    Private Sub GridUpdateThread()
        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.
        If Me.InvokeRequired Then
            Dim d As New MethodInvoker(AddressOf GridUpdateThread)
            Me.Invoke(d)
        Else
            UpdateLandUseAreaCalcs(-1)
        End If
    End Sub


    Private Sub StartDate_Time_Elapsed_Handler()

        ' The timer is stopped first, so it fires once per reset and not repeatedly.
        _startdatetimer.Stop()

        ' The new thread does no work of its own beyond marshalling the update back to the UI
        ' thread through Invoke.
        StartDateUpdatethrd = New Thread(AddressOf StartDateUpdateThread)
        StartDateUpdatethrd.Start()

    End Sub

    Private Sub StartDateUpdateThread()

        Try

            ' The form can be closed between this check and Invoke. The resulting
            ' ObjectDisposedException is caught below and logged rather than thrown.
            If Not Me.IsDisposed Then
                ' InvokeRequired required compares the thread ID of the
                ' calling thread to the thread ID of the creating thread.
                ' If these threads are different, it returns true.
                If Me.InvokeRequired Then
                    Dim d As New MethodInvoker(AddressOf StartDateUpdateThread)
                    Me.Invoke(d)
                Else
                    ' Phase dates are rebuilt before the start date is checked against the
                    ' operational year.
                    SetStartConstructionPhase()
                    CheckConstructionPhase()
                End If

            End If
        Catch ex As ObjectDisposedException
            ' Disposal during shutdown is logged the same way as any other error, and neither case
            ' is rethrown.
            Logger.Log(LoggerType.Error, "Error in StartDateUpdateThread.", ex)
        Catch ex As Exception
            Logger.Log(LoggerType.Error, "Error in StartDateUpdateThread.", ex)
        End Try

    End Sub

End Class
