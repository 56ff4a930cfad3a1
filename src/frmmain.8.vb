' Handles page-to-page navigation for the main form, plus a few pages' helpers: looking up
' controls by name, reading and writing their values, recalculating construction phase dates, and
' clearing project tables. ChangeToSubModule is the central path: it checks the page being left
' (gMainSubmoduleOnPage), saves it through datagridhandling.SavePage, selects the target tab
' pages, and sets the shared globals gActiveSubModules, gPhaseName and gSeason before reloading
' the page. Control access goes through GetControlByName, which searches only the flat
' _formControls list, so that list must be filled (GetControlList can do this) before any name
' lookup. The remark, value getter and setter helpers all build control names from a prefix plus a
' field or table name.
Imports System.ComponentModel
Imports System.Data.SqlServerCe
Imports System.Reflection
Imports Microsoft.Reporting.WinForms
Imports CalEEMod.DataGridViewColumnHandler
Imports Breeze.Common.Logging
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flat list of form controls that GetControlByName searches; a control missing from this list
    ''' cannot be found by name.
    ''' </summary>
    Private _formControls As List(Of Control)

    ''' <summary>
    ''' Copies the row's BuildingSpaceSquareFeet into the green space or swimming pool textbox and
    ''' shows only the textbox and label whose flag is set on that row. ChangeToSubModule calls it
    ''' with row 0 when the Land Use page is opened.
    ''' </summary>
    Public Sub SetBuildingAreaForGreenSpaceOrSwimmingAreas(rowIndex As Integer) 'aka Recreation space area

        ' If the allocated BuildingSpaceSquareFeet value for either the Green Space or Swimming Area Land Use Sub-Type is > 0 ft2, the value should also be distributed to the corresponding Area Coverage Land Use (i.e., City Park or Recreation Swimming Pool, respectively). This prevents cases in which 100 percent of the available building area is assigned to a green space or swimming area, leaving no remaining area available for meaningful use. 
        ' In addition, hide the associated building area on Land Use tab when GreenSpace land use is not used

        Dim buildingspacesquarefeet, RecSwimmingAreaAllowEdit, GreenSpaceAllowEdit As Object
        Dim greenspaceselected, swimmingpoolselected As Boolean


        GreenSpaceAllowEdit = DataGridLandUse("GreenSpaceAllowEdit", rowIndex).Value
        RecSwimmingAreaAllowEdit = DataGridLandUse("RecSwimmingAreaAllowEdit", rowIndex).Value
        ' Nothing and DBNull are tested before CBool because CBool fails on DBNull. The If yields
        ' 1 or 0, which become True or False when assigned to the Boolean.
        greenspaceselected = If(Not IsNothing(GreenSpaceAllowEdit) AndAlso Not IsDBNull(GreenSpaceAllowEdit) AndAlso CBool(GreenSpaceAllowEdit), 1, 0)
        swimmingpoolselected = If(Not IsNothing(RecSwimmingAreaAllowEdit) AndAlso Not IsDBNull(RecSwimmingAreaAllowEdit) AndAlso CBool(RecSwimmingAreaAllowEdit), 1, 0)

        buildingspacesquarefeet = DataGridLandUse("BuildingSpaceSquareFeet", rowIndex).Value

        ' When the building space cell is empty, no text is copied and the textboxes keep whatever
        ' they showed before.
        If (greenspaceselected Or swimmingpoolselected) AndAlso Not IsNothing(buildingspacesquarefeet) AndAlso Not IsDBNull(buildingspacesquarefeet) Then
            ' If both flags are set, only the green space textbox gets the value, though both
            ' textboxes are made visible below.
            If greenspaceselected Then
                TextBoxGeenSpaceBuilding.Text = buildingspacesquarefeet
            ElseIf swimmingpoolselected Then
                TextBoxSwimmingPoolBuilding.Text = buildingspacesquarefeet
            End If
        End If

        ' Enabled and visible state is applied whether or not a value was copied, so a hidden
        ' textbox can still hold older text.
        TextBoxGeenSpaceBuilding.Enabled = greenspaceselected
        TextBoxGeenSpaceBuilding.Visible = greenspaceselected
        LabelCityParkGolfCourseBuilding.Visible = greenspaceselected
        TextBoxSwimmingPoolBuilding.Enabled = swimmingpoolselected
        TextBoxSwimmingPoolBuilding.Visible = swimmingpoolselected
        LabelRecSwimmingBuilding.Visible = swimmingpoolselected

    End Sub

    ''' <summary>
    ''' The grid is written to the database before SetStartConstructionPhase runs.
    ''' tblConstructionPhase is then reloaded so the grid shows what is now stored.
    ''' </summary>
    Private Sub btnConstructionPhaseDefault_Click(sender As Object, e As EventArgs) Handles btnConstructionPhaseDefault.Click

        datagridhandling.SaveDataEntryGridToDatabase(gSubModule(4), False)
        SetStartConstructionPhase()
        Reload_Grid("tblConstructionPhase")

    End Sub

    ''' <summary>
    ''' Puts construction phase rows in display order, then chains their dates. Each later row
    ''' starts the day after the previous row ends, and its end date comes from a SQL expression
    ''' evaluated by the database. The first row's end date is kept as entered.
    ''' </summary>
    Private Sub ButtonRecalculatePhase_Click(sender As Object, e As EventArgs) Handles ButtonRecalculatePhase.Click

        Dim comboOrderByPhase As Dictionary(Of String, Integer)

        ' Maps a phase type to its display order. Item raises KeyNotFoundException for a phase
        ' type that is not in the dictionary.
        comboOrderByPhase = queries.GetPhaseDisplayOrders

        'get all comboboxcells in the numdaysweek column

        Dim comboboxcell(DataGridConstructionPhase.Rows.Count) As DataGridViewComboBoxCell
        Dim phasesequence As Integer
        Dim row As DataGridViewRow

        Dim numdaysweek, numdaysphase As Long


        Dim sql As String

        ' add new phase
        phasesequence = 0


        ' Column 0 gets the display order used for sorting. Each row's NumDaysWeek cell is cloned
        ' and stored by position before the sort, so it can be put back at the same index
        ' afterwards.
        For Each row In DataGridConstructionPhase.Rows

            If Not row.Cells("PhaseType").Value Is Nothing Then
                row.Cells(0).Value = comboOrderByPhase.Item(row.Cells("PhaseType").Value)

                comboboxcell(phasesequence) = DataGridConstructionPhase("NumDaysWeek", phasesequence).Clone
                phasesequence = phasesequence + 1
            End If
        Next

        ' Sorting by the order column makes row index match phase sequence, which the date
        ' chaining below relies on.
        DataGridConstructionPhase.Sort(DataGridConstructionPhase.Columns(0), ListSortDirection.Ascending)

        ' The stored clone is put back at row 0, and DropDisplacedCell is called for the cell it
        ' replaced.
        DataGridConstructionPhase("NumDaysWeek", 0) = comboboxcell(0)
        datagridhandling.DropDisplacedCell(DataGridConstructionPhase.Rows(0), DataGridConstructionPhase.Columns("NumDaysWeek").Index)

        ' The grid shows MM/dd/yyyy, while strphaseenddate below keeps yyyy/MM/dd for the SQL
        ' literals.
        DataGridConstructionPhase("PhaseEndDate", 0).Value = CDate(DataGridConstructionPhase("PhaseEndDate", 0).Value).ToString("MM/dd/yyyy")

        Dim counter As Integer = 1
        Dim strprevenddate As String = ""

        Dim strphaseenddate As String = CDate(DataGridConstructionPhase("PhaseEndDate", 0).Value).ToString("yyyy/MM/dd")


        ' The loop stops at Rows.Count - 2, so the grid's last row is never recalculated. With 4
        ' rows, counter runs 1 and 2.
        If DataGridConstructionPhase.Rows.Count > 2 Then
            Dim returnTable As New DataTable
            datagridhandling.CheckHighlight(DataGridConstructionPhase("NumDays", 0), Nothing)

            For counter = 1 To DataGridConstructionPhase.Rows.Count - 2 Step 1


                If strphaseenddate = "" Then
                    strprevenddate = ""
                Else
                    ' A phase ending on day N makes the next one start on day N+1; DateAdd carries
                    ' across month and year ends.
                    strprevenddate = DateAdd("d", 1, strphaseenddate).ToString("yyyy/MM/dd")
                End If

                numdaysweek = DataGridConstructionPhase("NumDaysWeek", counter).Value
                ' An empty NumDays cell counts as 0, which becomes SQL null at the NumDaysPhase
                ' placeholder.
                numdaysphase = IIf(String.IsNullOrEmpty(DbValueToString(DataGridConstructionPhase("NumDays", counter).Value)), 0, DataGridConstructionPhase("NumDays", counter).Value)
                Dim sqlstring As String = WeekdaySensitiveEndDateCalcString

                ' Each placeholder in the expression template becomes either a quoted yyyy/MM/dd
                ' literal or the word null. A zero day count is also sent as null.
                sqlstring = Replace(sqlstring, "[PhaseStartDate]", IIf(strprevenddate = "", "null", "'" & CDate(strprevenddate).ToString("yyyy/MM/dd") & "'"))
                sqlstring = Replace(sqlstring, "[PhaseEndDate]", IIf(strphaseenddate = "", "null", "'" & CDate(strphaseenddate).ToString("yyyy/MM/dd") & "'"))
                sqlstring = Replace(sqlstring, "[NumDaysWeek]", IIf(numdaysweek = 0, "null", numdaysweek.ToString))
                sqlstring = Replace(sqlstring, "[NumDaysPhase]", IIf(numdaysphase = 0, "null", numdaysphase.ToString))

                ' Selecting the expression from a one-row derived table makes it evaluate once and
                ' come back as a single column named calcresult.
                sql = "select " & sqlstring & " as calcresult from (select 0 as junk) as q"
                queries.RunQuery(sql, returnTable)

                DataGridConstructionPhase("PhaseStartDate", counter).Value = CDate(strprevenddate).ToString("MM/dd/yyyy")
                ' This end date becomes the base for the next row's start date, which chains the
                ' phases together.
                strphaseenddate = returnTable.Rows(0).Item("calcresult")
                DataGridConstructionPhase("PhaseEndDate", counter).Value = CDate(strphaseenddate).ToString("MM/dd/yyyy")
                datagridhandling.CheckHighlight(DataGridConstructionPhase("NumDays", counter), Nothing)
                ' Puts back the NumDaysWeek clone stored for this index.
                DataGridConstructionPhase("NumDaysWeek", counter) = comboboxcell(counter)
                datagridhandling.DropDisplacedCell(DataGridConstructionPhase.Rows(counter), DataGridConstructionPhase.Columns("NumDaysWeek").Index)

            Next counter
        End If
    End Sub
    Private Sub ButtonClimateZoneLookup_Click(sender As Object, e As EventArgs) Handles ButtonClimateZoneLookup.Click

        OpenPDFDocAtPage("ClimateZone", 1)

    End Sub

    ''' <summary>
    ''' Returns True only when the entered speed is numeric and strictly above a positive database
    ''' minimum. Example: entered 20 with a minimum of 15 gives True. Empty text, non-numeric text,
    ''' or a minimum of zero or less gives False.
    ''' </summary>
    Private Function CheckConstDustMitigationMinVehicleSpeed() As Boolean
        Dim tmpstr As String
        Dim defaultspeed As Double


        tmpstr = Trim(txtWaterUnpavedRoadVehicleSpeed.Text)

        If String.IsNullOrEmpty(tmpstr) Then Return False
        If Not IsNumeric(tmpstr) Then Return False


        defaultspeed = CDbl(queries.GetConstDustMitigationMinVehicleSpeed())
        If defaultspeed <= 0 Then Return False

        'If met unmitigated phases -> return true
        If CDbl(CDec(tmpstr)) > defaultspeed Then Return True

        Return False
    End Function
    ''' <summary>
    ''' Same as the speed check but reversed: True only when the entered moisture content is
    ''' strictly below a positive database maximum. Example: 5 against 12 gives True.
    ''' </summary>
    Private Function CheckWaterUnpavedRoadMoistureContent() As Boolean
        Dim tmpstr As String
        Dim defaultcontent As Double


        tmpstr = Trim(txtWaterUnpavedRoadMoistureContent.Text)

        If tmpstr = "" Then Return False
        If Not IsNumeric(tmpstr) Then Return False


        defaultcontent = CDbl(queries.GetConstDustMitigationMaxMoistureContent())
        If defaultcontent <= 0 Then Return False

        'If met unmitigated phases -> return true
        If CDbl(CDec(tmpstr)) < defaultcontent Then Return True

        Return False
    End Function

    ''' <summary>
    ''' Builds the remark textbox name by removing "tbl" from the table name, renaming three
    ''' modules, and adding GetSeason's suffix. Example: tblFireplaces gives txtWoodstoves plus the
    ''' suffix plus Remarks. Returns Nothing if no control has that name.
    ''' </summary>
    Friend Function GetModuleRemarkControl(ByRef subModule As Globals.udtSubModuleInfo) As Control

        Dim tmpstr1, tmpstr2 As String

        tmpstr1 = Replace(subModule.DataTableName, "tbl", "", 1)


        Select Case tmpstr1
            Case "Fireplaces"
                tmpstr1 = "Woodstoves"

            Case "ConstDustMitigation"
                tmpstr1 = "ConstEquipMitigation"

            Case "ApplianceMitigation"
                tmpstr1 = "EnergyMitigation"

        End Select

        tmpstr2 = String.Format("txt{0}{1}Remarks", tmpstr1, GetSeason(subModule.RequiresSeason))

        Return GetControlByName(tmpstr2)

    End Function

    ''' <summary>
    ''' Returns an empty string when the submodule has no remark control.
    ''' </summary>
    Friend Function GetModuleRemarkControlValue(ByRef subModule As Globals.udtSubModuleInfo) As String

        Dim ctl As Control

        ctl = GetModuleRemarkControl(subModule)
        If Not ctl Is Nothing Then
            Return ctl.Text
        End If

        Return ""


    End Function

    ''' <summary>
    ''' Returns True only after the page being left has passed its checks and been saved. On False,
    ''' gMainSubmoduleOnPage is unchanged and the user stays on the page. It refuses to move at all
    ''' while gIinitializing is set.
    ''' </summary>
    Friend Function ChangeToSubModule(SubModuleName As String, PhaseName As String, Season As String) As Boolean

        If gIinitializing Then Return False

        ChangeToSubModule = False

        ' This function controls navigation from one page to another
        ' On entry gMainSubmoduleOnPage contains the ID of the page we are navigating away from, SubModuleName contains the name of the page being navigated to
        ' It validates the data, and if OK saves the data and navigates to the new page
        Dim i As Long
        Dim j As Integer


        Dim tabctlMittigation As TabControl
        Dim pagTraffic, pagMittigation As TabPage

        ' Linear search from index 1. When nothing matches, i ends at UBound + 1.
        For i = 1 To UBound(gSubModule)
            If gSubModule(i).DataTableName = "tbl" & SubModuleName Then Exit For
        Next

        ' An unknown name other than Reporting shows a message but still continues, using entry 0.
        If i > UBound(gSubModule) And SubModuleName <> "Reporting" Then MsgBox("error e49942fb541a46d6bc81b03f79d4b5d4")
        If i > UBound(gSubModule) Then i = 0


        'Cann't navigate away from "Project Characteristics" page without location, operational year, climate zone and urbanization level are entered
        If gSubModule(gMainSubmoduleOnPage).DataTableName = "tblProjectCharacteristics" Then
            ' Each failed check leaves the function with False before any save, so the user stays
            ' on Project Characteristics.
            If DbValueToString(cbxEMFAC_ID.SelectedValue) = "" Or DbValueToString(cbxLocationScope.SelectedValue) = "" Then
                MsgBox("You must enter a Project Location before navigating away from this page.")
                Exit Function
            End If

            If DbValueToString(cbxOperationalYear.SelectedValue) = "" Then
                MsgBox("You must enter an Operational Year")
                Exit Function
            End If

            If DbValueToString(cbxClimateZone.SelectedValue) = "" Then
                MsgBox("You must enter a Climate Zone")
                Exit Function
            End If

            If DbValueToString(cbxUrbanizationLevel.SelectedValue) = "" Then
                MsgBox("You must enter an Urbanization Level")
                Exit Function
            End If
        End If

        ' This warning does not block navigation; the save and page change still go ahead.
        If gSubModule(gMainSubmoduleOnPage).DataTableName = "tblLandUse" Then
            If GreenSpaceAndPoolBuildingAreaSet() = False Then
                MsgBox("Warning: The allocated building space for recreation park or swimming pool land use sub-types has been set to 0 sq ft.", MsgBoxStyle.Exclamation)
            End If
        End If


        If gSubModule(gMainSubmoduleOnPage).DataTableName = "tblEnergyMitigation" Then
            ' Redundant appliance mitigation entries block navigation: the function returns False
            ' without saving.
            If DataGridApplianceMitigationIsRedundant() Then Exit Function
        End If

        ' Each message is added only when its check is met and its checkbox is ticked. Both are
        ' informational, and navigation continues afterwards.
        If gSubModule(gMainSubmoduleOnPage).DataTableName = "tblConstEquipMitigation" Then
            Dim bMoistureContentCheck As Boolean
            Dim bVehicleSpeedCheck As Boolean
            Dim sMsg As String
            bMoistureContentCheck = CheckWaterUnpavedRoadMoistureContent()
            bVehicleSpeedCheck = CheckConstDustMitigationMinVehicleSpeed()
            sMsg = ""
            If bMoistureContentCheck And chkWaterUnpavedRoadMoistureContentCheck.CheckState = CheckState.Checked Then
                sMsg &= "There are construction phases which have higher moisture contents for unpaved road in 'Construction - On-Road Fugitive Dust' screen than mitigated moisture content.  The unmitigated moisture contents will be used for these phases."
                sMsg &= vbCrLf
                sMsg &= vbCrLf
            End If
            If bVehicleSpeedCheck And chkWaterUnpavedRoadVehicleSpeedCheck.CheckState = CheckState.Checked Then
                sMsg &= "There are construction phases which have lower vehicle speeds for unpaved road in 'Construction - On-Road Fugitive Dust' screen than mitigated vehicle speed.  The unmitigated vehicle speeds will be used for these phases."
                sMsg &= vbCrLf
                sMsg &= vbCrLf
            End If
            ' Repeats the two conditions so that a single message box shows both messages
            ' together.
            If (bMoistureContentCheck And chkWaterUnpavedRoadMoistureContentCheck.CheckState = CheckState.Checked) Or (bVehicleSpeedCheck And chkWaterUnpavedRoadVehicleSpeedCheck.CheckState = CheckState.Checked) Then
                MessageBox.Show(sMsg, "On-Road Fugitive Dust Mitigation", MessageBoxButtons.OK)
            End If
        End If


        ' SavePage gets the page being left, the target index and the cascade defaults flag. Tabs
        ' and globals change only when it returns True.
        If datagridhandling.SavePage(gMainSubmoduleOnPage, i, CascadeDefaultsCheckbox.Checked) Then

            'page valid and saved so move off this page and set the controls

            Select Case SubModuleName

                ' Leaving gMainSubmoduleOnPage at 0 means the next navigation checks and saves
                ' against entry 0.
                Case "Reporting"
                    'set page
                    pagTraffic = GetControlByName("ModuleReporting")


                    If Tab.SelectedTab IsNot pagTraffic Then
                        Tab.SelectedTab = pagTraffic
                    End If

                    gMainSubmoduleOnPage = 0

                Case Else

                    'set submodule subtab page - does it have a subtab
                    If gSubModule(i).SubTabPageToShow IsNot Nothing Then

                        ' Selects the submodule's inner tab page only when it is not already
                        ' selected.
                        If gSubModule(i).SubTabControlToShow.SelectedTab IsNot gSubModule(i).SubTabPageToShow Then
                            gSubModule(i).SubTabControlToShow.SelectedTab = gSubModule(i).SubTabPageToShow
                        End If
                    End If

                    'set module page

                    ' Mitigation --> traffic if navigating to transit subtab
                    If Not gSubModule(i).TabPageToShow Is Nothing Then
                        ' A target inside TabTraffic is nested under the mitigation tabs, so the
                        ' SubModuleTraffic page must be selected there first for it to show.
                        If Not gSubModule(i).SubTabControlToShow Is Nothing AndAlso gSubModule(i).SubTabControlToShow.Name = "TabTraffic" Then
                            tabctlMittigation = GetControlByName("TabMitigation")
                            pagMittigation = GetControlByName("SubModuleTraffic")
                            ' set to mitigation if current isn't already mitigation.  reduces flicker.
                            If Not tabctlMittigation.SelectedTab Is pagMittigation Then tabctlMittigation.SelectedTab = pagMittigation
                        End If

                        If Tab.SelectedTab IsNot gSubModule(i).TabPageToShow Then Tab.SelectedTab = gSubModule(i).TabPageToShow
                    End If

                    'set active submodule array
                    ReDim gActiveSubModules(UBound(gSubModule(i).SubModulesToShowOnTab))

                    ' Copies from index 1, so element 0 of gActiveSubModules stays at its default
                    ' after the ReDim.
                    For j = 1 To UBound(gActiveSubModules)
                        gActiveSubModules(j) = gSubModule(i).SubModulesToShowOnTab(j)
                    Next

                    'set phasename and season

                    If gSubModule(i).FiltersByPhase = True Then
                        ' An empty PhaseName keeps both the submodule's stored phase and
                        ' gPhaseName as they were.
                        If PhaseName <> "" Then
                            gSubModule(i).PhaseName = PhaseName
                            gPhaseName = PhaseName
                        End If
                    End If

                    If gSubModule(i).RequiresSeason Then
                        ' An empty Season restores gSeason from the season this submodule last
                        ' used.
                        If Season <> "" Then
                            gSubModule(i).Season = Season
                            gSeason = Season
                        Else
                            gSeason = gSubModule(i).Season
                        End If
                    End If

                    ' Runs after the active submodules, phase and season globals above have been
                    ' set.
                    datagridhandling.ReloadPage() 'reload the page

                    If SubModuleName = "LandUse" Then
                        'When the user opens the 'Land Use' page perform the same action
                        SetBuildingAreaForGreenSpaceOrSwimmingAreas(0)
                    End If

                    ' Recorded so the next call validates and saves this page as the one being
                    ' left.
                    gMainSubmoduleOnPage = i


            End Select

            ' Updated after every successful navigation, including to Reporting.
            _previousPhaseName = cbxPhaseNameOffRoadEquipment.Text

            Return True

        Else
            'failed to save so stay on form.
            Return False

        End If

    End Function

    ''' <summary>
    ''' Depth-first: each control is added before its children. Calling it twice with the same list
    ''' adds the controls twice.
    ''' </summary>
    Public Sub GetControlList(ByRef obj As Control, ByRef objlist As List(Of Control))

        For Each ctrl As Control In obj.Controls
            objlist.Add(ctrl)
            If ctrl.HasChildren Then
                GetControlList(ctrl, objlist)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns the first control in list order with a matching name, or Nothing when none match.
    ''' </summary>
    Friend Function GetControlByName(ctlname As String) As Control

        Return _
            (From _c As Control In _formControls
             Where _c.Name = ctlname
             Select _c).FirstOrDefault


    End Function

    ''' <summary>
    ''' The type code picks the control prefix: B reads chk and returns 1 or 0, DD returns the cbx
    ''' SelectedValue, RT-prefixed codes read a txt RichTextBox, Z returns the dtp value as text,
    ''' and anything else reads a txt TextBox. A missing control or wrong control type raises an
    ''' exception, which is caught, shown and logged, and the result stays "".
    ''' </summary>
    Friend Function GetControlValueByName(fieldname As String, fieldtype As String) As String

        GetControlValueByName = ""

        Try

            If fieldtype = "B" Then
                Dim chkBox As CheckBox = GetControlByName("chk" & fieldname)
                GetControlValueByName = IIf(chkBox.Checked, 1, 0)
                Exit Function
            Else

                If fieldtype = "DD" Then

                    Dim comboboxcontrol As ComboBox = GetControlByName("cbx" & fieldname)

                    GetControlValueByName = comboboxcontrol.SelectedValue
                    Exit Function
                Else
                    If Mid(fieldtype, 1, 2) = "RT" Then
                        Dim rtfbox As RichTextBox = GetControlByName("txt" & fieldname)
                        GetControlValueByName = rtfbox.Text
                        Exit Function
                    End If

                    If fieldtype = "Z" Then
                        Dim dtp As DateTimePicker = GetControlByName("dtp" & fieldname)
                        GetControlValueByName = dtp.Value.ToString()
                        Exit Function

                    Else

                        Dim tmptextbox As TextBox = GetControlByName("txt" & fieldname)
                        GetControlValueByName = tmptextbox.Text

                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox("Whoops, field " & fieldname & " missing on display" & ex.ToString)
            Logger.Log(LoggerType.Error, "Error in GetControlValueByName.", ex)
        End Try


    End Function

    ''' <summary>
    ''' Uses the same prefixes as GetControlValueByName. Only "1" checks a checkbox, and DD sets the
    ''' combo's Text rather than its SelectedValue. A Z value that cannot convert to a date, or a
    ''' missing control, raises an exception, which is caught, shown and logged.
    ''' </summary>
    Friend Sub SetControlValueByName(fieldname As String, fieldtype As String, fieldvalue As String)

        Try

            If fieldtype = "B" Then
                Dim cbx As CheckBox = GetControlByName("chk" & fieldname)
                cbx.Checked = (fieldvalue = "1")
            Else
                If fieldtype = "DD" Then

                    Dim cbx As ComboBox = GetControlByName("cbx" & fieldname)
                    cbx.Text = fieldvalue
                Else

                    If Mid(fieldtype, 1, 2) = "RT" Then
                        Dim rtfbox As RichTextBox = GetControlByName("txt" & fieldname)
                        rtfbox.Text = fieldvalue
                        Exit Sub
                    End If

                    If fieldtype = "Z" Then
                        Dim dtp As DateTimePicker = GetControlByName("dtp" & fieldname)
                        dtp.Value = fieldvalue
                    Else

                        Dim tmptextbox As TextBox = GetControlByName("txt" & fieldname)
                        tmptextbox.Text = fieldvalue
                    End If

                End If
            End If

        Catch ex As Exception
            MsgBox("Whoops, field " & fieldname & " missing on display")
            Logger.Log(LoggerType.Error, "Error in SetControlValueByName.", ex)
        End Try

    End Sub
    ''' <summary>
    ''' Compares trimmed, upper-cased table names, so case and outer spaces don't matter. Every
    ''' matching entry, including index 0, is reloaded.
    ''' </summary>
    Public Sub Reload_Grid(subModuleTable As String)
        For i As Integer = 0 To gSubModule.Count - 1
            If Not IsNothing(gSubModule(i)) AndAlso
               Not IsNothing(gSubModule(i).DataTableName) AndAlso
                gSubModule(i).DataTableName.Trim.ToUpper.Equals(subModuleTable.Trim.ToUpper) Then
                datagridhandling.ReloadGrid(gSubModule(i), Nothing)
            End If
        Next
    End Sub
    ''' <summary>
    ''' All deletions run before the page and phase combos are reloaded, so the reloaded controls
    ''' reflect the emptied tables.
    ''' </summary>
    Public Sub ClearAllTables()

        'clears clc output tables and module remarks table, reloads all subtab pages

        Dim i As Long
        Dim tmpstr As String


        tmpstr = "delete from clcEmissionsDetail"
        queries.RunQuery(tmpstr)

        tmpstr = "delete from clcEmissionsByPhase"
        queries.RunQuery(tmpstr)

        tmpstr = "delete from clcEmissionsTotals"
        queries.RunQuery(tmpstr)

        tmpstr = "delete from clcPhaseYearBreakdown"
        queries.RunQuery(tmpstr)

        tmpstr = "delete from tblRemarks"
        queries.RunQuery(tmpstr)

        For i = 1 To UBound(gSubModule)
            tmpstr = "delete from " & gSubModule(i).DataTableName
            queries.RunQuery(tmpstr)

            If gSubModule(i).HasDefaultTable Then
                ' The default table name swaps "tbl" for "def", so tblLandUse becomes defLandUse.
                tmpstr = "delete from " & Replace(gSubModule(i).DataTableName, "tbl", "def")
                queries.RunQuery(tmpstr)
            End If

            gSubModule(i).DirtyFieldList = ""


        Next

        datagridhandling.ReloadPage()
        datagridhandling.ReloadPhaseCombos()

    End Sub


End Class
