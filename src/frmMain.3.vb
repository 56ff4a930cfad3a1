' Runs the main form's life cycle and its project commands. Loading opens the database, sets up
' globals and picks a starting tab in each module. Painting runs a one-time default recalculation
' whenever gNeedDefaultRecalc is set, and closing can save the project to an Excel workbook first.
' The New, Open and Import commands clear or load the tables and then follow the same order:
' ReloadEMFACEmissionsTables, RecalcAllDefaults, ReloadPage, ReloadPhaseCombos, then clear each
' submodule's DirtyFieldList. These steps share global state such as gImportingDataFromFile,
' gProjectFileName and gSeason.
Imports Breeze.Common.Logging

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonStationaryGeneratorsPumpsEFImport As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryGeneratorsPumpsEFDefault As System.Windows.Forms.Button
    Friend WithEvents SubModuleStationaryBoilersEF As System.Windows.Forms.TabPage
    Friend WithEvents ButtonStationaryBoilersEFPrevious As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryBoilersEFNext As System.Windows.Forms.Button
    Friend WithEvents GroupBox83 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStationaryBoilersEFRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents DataGridStationaryBoilersEF As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonStationaryBoilersEFUndo As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryBoilersEFImport As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryBoilersEFDefault As System.Windows.Forms.Button
    Friend WithEvents StationaryGeneratorsPumpsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StationaryBoilersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The span is in milliseconds, because System.Timers.Timer takes its interval that way, and
    ''' both timers below are built with it. Their Elapsed events fire on a thread-pool thread, not
    ''' on the UI thread.
    ''' </summary>
    Dim _timerSPAN As UInt32 = 800
    Dim _timer As New Timers.Timer(CDbl(_timerSPAN))
    Dim _startdatetimer As New Timers.Timer(CDbl(_timerSPAN))
    Dim StartDateUpdatethrd As New Threading.Thread(AddressOf StartDateUpdateThread)

    Private _TotalAcreageChanged As Boolean     'this flag indicates that the field has been changed - used to conditionally prompt to recalc (for defaults) whenever MoveOff occurs

    ''' <summary>
    ''' Setting this only stores the flag. Any prompt to recalculate depends on code elsewhere
    ''' reading it.
    ''' </summary>
    Public Property TotalAcreageChanged() As Boolean
        Get
            Return _TotalAcreageChanged
        End Get
        Set(ByVal value As Boolean)
            _TotalAcreageChanged = value
        End Set
    End Property

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _formControls = New List(Of Control)
        ' This has to come after InitializeComponent, because the form has no child controls until
        ' then.
        GetControlList(Me, _formControls)
    End Sub

    Private Sub frmMain_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' MsgBox answers are compared as numbers: 1 is OK, 2 is Cancel, 6 is Yes. No (7) matches
        ' no branch, so e.Cancel stays False and the form closes without saving.
        Dim answer As Integer
        Dim FileList() As String
        answer = MsgBox("Do you want to save the current project before exiting? ", MsgBoxStyle.YesNoCancel)
        If answer = 2 Then 'Cancel
            e.Cancel = True
            Exit Sub
        ElseIf answer = 6 Then
            'see if file save is allowed

            ' A field reports its change when it loses focus (Validated), which a menu click does not
            ' cause: the field being typed in reports it here, before the page is saved.
            If gLastControlFocus IsNot Nothing AndAlso gLastControlFocus.Focused Then Field_Change(gLastControlFocus, EventArgs.Empty)
            ' If the page can't be saved, the Else at the end cancels closing, so no workbook is
            ' written.
            If datagridhandling.SavePage(0, 0, True) = True Then 'true = going to hidden change tab
                ' With no project file name yet, the user picks a target in a save dialog.
                ' Cancelling that dialog keeps the window open.
                If sender.name = "SaveAsToolStripMenuItem" Or gProjectFileName = "" Then
                    If filehandling.PickFileSave(SaveFileDialog, FileList, IIf(gProjectFileName = "", UserFileDirectory, gProjectFileName), "Select Project File to Save to", "xls", False) = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Else
                    ' The current project file is put into FileList, so both paths carry on with
                    ' FileList(0) as the target.
                    ReDim FileList(0)
                    FileList(0) = gProjectFileName
                End If

                ' Dir returns an empty string when no file matches, so the overwrite prompt only
                ' appears when the target already exists.
                If Dir(FileList(0)) <> "" Then
                    answer = MsgBox("File exists (" & FileList(0) & ").  To save to the same file, press 'OK'.  To save to a different location or with a different name, press 'Cancel,' go to Home in the menu bar and click 'Save As' in the dropdown menu.", MsgBoxStyle.OkCancel)
                    If answer = 1 Then   'they said OK (yes, delete and write new file)

                        Try
                            ' The old file is deleted before the new one is written. If the delete
                            ' fails, the handler sets e.Cancel and returns, so the window stays open.
                            Kill(FileList(0))
                        Catch exc As Exception
                            MsgBox("Error: " & exc.ToString)
                            Logger.Log(LoggerType.Error, "Error in frmMain_FormClosing.", exc)
                            e.Cancel = True
                            Exit Sub
                        End Try
                    Else    'user pressed cancel
                        e.Cancel = True
                        Exit Sub
                    End If
                End If

                ' The project name changes before the write, so it names the new file even if the
                ' write below fails.
                gProjectFileName = FileList(0)
                Me.Refresh()
                Cursor.Current = Cursors.WaitCursor
                ' If the workbook write fails, closing is cancelled so the user keeps the unsaved
                ' data.
                If xl.PutAllTablesIntoExcel(FileList(0)) = True Then 'save current file (before it gets replaced)
                    Cursor.Current = Cursors.Arrow
                    MsgBox("File was saved successfully.")
                Else
                    e.Cancel = True
                End If
                ' This resets the cursor on both the success and failure paths.
                Cursor.Current = Cursors.Arrow
            Else
                e.Cancel = True
            End If

        ElseIf answer = 2 Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs on the timer's pool thread, so whatever Time_Elapsed_Handler does to controls happens
    ''' off the UI thread.
    ''' </summary>
    Private Sub TimerElapsed(sender As Object, e As System.Timers.ElapsedEventArgs)
        Time_Elapsed_Handler()
    End Sub

    ''' <summary>
    ''' Like TimerElapsed, this handler runs on a pool thread when _startdatetimer fires.
    ''' </summary>
    Private Sub StartdatetimerElapsed(sender As Object, e As System.Timers.ElapsedEventArgs)
        StartDate_Time_Elapsed_Handler()
    End Sub

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' GetDisplayedVersion is put in place of {0}, after the fixed title prefix.
        Me.Text = String.Format("CalEEMod.{0}", GetDisplayedVersion)

        ' The handlers are attached here, but no timer is started in this method.
        AddHandler _timer.Elapsed, AddressOf TimerElapsed
        AddHandler _startdatetimer.Elapsed, AddressOf StartdatetimerElapsed

        ' Pending window messages are handled first, so the form can paint before the long
        ' initialization holds the UI thread.
        Application.DoEvents()
        Cursor.Current = Cursors.WaitCursor
        InitializeDB()
        InitializeGlobals()

        ' Phase defaults are rebuilt from the current date and time before any tab is shown.
        queries.UpdateConstructionPhaseFromDefault(DateTime.Now, True)
        ' Each pair selects the starting page of one module's TabControl. If a name isn't found,
        ' ctl1 is Nothing and setting SelectedTab throws. If the control isn't a TabControl, CType
        ' throws.
        Dim ctl1 As TabControl = CType(GetControlByName("TabConstruction"), TabControl)
        Dim tab1 = GetControlByName("SubModuleConstructionPhase")
        ctl1.SelectedTab = CType(tab1, TabPage)

        ctl1 = CType(GetControlByName("TabMobile"), TabControl)
        tab1 = GetControlByName("SubModuleVehicleTrips")
        ctl1.SelectedTab = CType(tab1, TabPage)

        ctl1 = CType(GetControlByName("TabVehicleEF"), TabControl)
        tab1 = GetControlByName("SubModuleVehicleEFAnnual")
        ctl1.SelectedTab = CType(tab1, TabPage)

        ctl1 = CType(GetControlByName("TabArea"), TabControl)
        tab1 = GetControlByName("SubModuleWoodstoves")
        ctl1.SelectedTab = CType(tab1, TabPage)

        ctl1 = CType(GetControlByName("TabVegetation"), TabControl)
        tab1 = GetControlByName("SubModuleLandUseChange")
        ctl1.SelectedTab = CType(tab1, TabPage)

        ctl1 = CType(GetControlByName("TabMitigation"), TabControl)
        tab1 = GetControlByName("SubModuleConstEquipMitigation")
        ctl1.SelectedTab = CType(tab1, TabPage)

        ctl1 = CType(GetControlByName("TabTraffic"), TabControl)
        tab1 = GetControlByName("SubModuleLandUseMitigation")
        ctl1.SelectedTab = CType(tab1, TabPage)


        ctl1 = CType(GetControlByName("TabOperationalStationarySources"), TabControl)
        tab1 = GetControlByName("SubModuleStationaryGeneratorsPumpsUse")
        ctl1.SelectedTab = CType(tab1, TabPage)


        ' The initializing flag is cleared before the first submodule is shown, so
        ' ChangeToSubModule and later handlers treat this as a normal view change.
        gIinitializing = False
        ChangeToSubModule("ProjectCharacteristics", "", "")
        datagridhandling.ReloadPhaseCombos()    'initializing here instead of ReloadPage - faster in tabs

        ' With header visual styles turned off, the header colors set on the grids' cell styles
        ' are shown instead of the system theme.
        DataGridPollutants.EnableHeadersVisualStyles = False
        DataGridLandUse.EnableHeadersVisualStyles = False

        DataGridConstructionPhase.EnableHeadersVisualStyles = False
        DataGridOffRoadEquipment.EnableHeadersVisualStyles = False
        DataGridTripsAndVMT.EnableHeadersVisualStyles = False
        DataGridOnRoadDust.EnableHeadersVisualStyles = False
        DataGridDemolition.EnableHeadersVisualStyles = False
        DataGridGrading.EnableHeadersVisualStyles = False
        DataGridArchitecturalCoating.EnableHeadersVisualStyles = False

        DataGridVehicleTrips.EnableHeadersVisualStyles = False
        DataGridVehicleEFAnnual.EnableHeadersVisualStyles = False
        DataGridFleetMix.EnableHeadersVisualStyles = False
        DataGridVehicleEFSummer.EnableHeadersVisualStyles = False
        DataGridVehicleEFWinter.EnableHeadersVisualStyles = False

        DataGridWoodstoves.EnableHeadersVisualStyles = False
        DataGridFireplaces.EnableHeadersVisualStyles = False
        DataGridEnergyUse.EnableHeadersVisualStyles = False
        DataGridWater.EnableHeadersVisualStyles = False
        DataGridSolidWaste.EnableHeadersVisualStyles = False

        DataGridLandUseChange.EnableHeadersVisualStyles = False
        DataGridSequestration.EnableHeadersVisualStyles = False

        DataGridConstEquipMitigation.EnableHeadersVisualStyles = False
        DataGridApplianceMitigation.EnableHeadersVisualStyles = False

        DataGridOperationalOffRoadEquipment.EnableHeadersVisualStyles = False
        DataGridStationaryGeneratorsPumpsUse.EnableHeadersVisualStyles = False
        DataGridStationaryBoilersUse.EnableHeadersVisualStyles = False

        DataGridStationaryGeneratorsPumpsEF.EnableHeadersVisualStyles = False
        DataGridStationaryBoilersEF.EnableHeadersVisualStyles = False
        DataGridStationaryUserDefined.EnableHeadersVisualStyles = False

        Cursor.Current = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Paint is used to run the deferred reload once, after the form is visible.
    ''' </summary>
    Private Sub frmMain_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        If gNeedDefaultRecalc Then
            ' The flag is cleared before DoEvents, because DoEvents can raise another Paint, and
            ' the reload must not start again inside it.
            gNeedDefaultRecalc = False
            Application.DoEvents()
            datagridhandling.ReloadEMFACEmissionsTables()

            ' Unlike the menu commands, this cascades according to the checkbox rather than always
            ' passing True.
            datagridhandling.RecalcAllDefaults(CascadeDefaultsCheckbox.Checked)
            datagridhandling.ReloadPage()    'moved here to avoid double calls in initialize globals
            datagridhandling.ReloadPhaseCombos()
            ' The loop starts at 1, so entry 0 of gSubModule keeps its DirtyFieldList. Clearing
            ' runs last, after the reload and recalculation, which may otherwise mark fields as
            ' changed.
            For i As Int64 = 1 To UBound(gSubModule)
                gSubModule(i).DirtyFieldList = ""
            Next
            gImportingDataFromFile = False
        End If
        ' This runs on every paint, not only when the deferred reload happened.
        datagridhandling.LoadSeasonChoices()
    End Sub
    Private Sub ModulesMenuBar_Click(sender As System.Object, e As System.EventArgs) Handles _
        VehicleEFToolStripMenuItem.Click,
        LandUseMitigationToolStripMenuItem.Click,
        CommuteMitigationToolStripMenuItem.Click,
        EnergyMitigationToolStripMenuItem.Click,
        WaterMitigationToolStripMenuItem.Click,
        WasteMitigationToolStripMenuItem.Click,
        LandUseChangeToolStripMenuItem.Click,
        SequestrationToolStripMenuItem.Click,
        OperationalOffRoadEquipmentToolStripMenuItem.Click,
        FleetMixToolStripMenuItem.Click,
        ProjectCharacteristicsToolStripMenuItem.Click, LandUseToolStripMenuItem.Click, ConstructionPhaseToolStripMenuItem.Click,
        OffRoadEquipmentToolStripMenuItem.Click, GradingToolStripMenuItem.Click, DemolitionToolStripMenuItem.Click,
        TripsAndVMTToolStripMenuItem.Click, OnRoadDustToolStripMenuItem.Click, ArchitecturalCoatingToolStripMenuItem.Click,
        VehicleTripsToolStripMenuItem.Click, RoadDustToolStripMenuItem.Click, WoodstovesToolStripMenuItem.Click,
        ConsumerProductsToolStripMenuItem.Click, AreaCoatingToolStripMenuItem.Click, LandscapeEquipmentToolStripMenuItem.Click,
        EnergyUseToolStripMenuItem.Click, WaterToolStripMenuItem.Click, SolidWasteToolStripMenuItem.Click,
        ConstEquipMitigationToolStripMenuItem.Click, AreaMitigationToolStripMenuItem.Click, ReportingToolStripMenuItem.Click

        ' The submodule name is the menu item's name with its suffix removed. For example,
        ' "LandUseToolStripMenuItem" becomes "LandUse".
        ChangeToSubModule(Replace(sender.name, "ToolStripMenuItem", ""), "", "")
    End Sub

    ''' <summary>
    ''' These items have their own handlers because their submodule names differ from the stripped
    ''' item names. For example, StationaryGeneratorsPumpsToolStripMenuItem must open
    ''' "StationaryGeneratorsPumpsEF", not "StationaryGeneratorsPumps".
    ''' </summary>
    Private Sub StationaryBoilersUseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StationaryBoilersUseToolStripMenuItem.Click
        ChangeToSubModule("StationaryBoilersUse", "", "")
    End Sub
    Private Sub StationaryGeneratorsPumpsUseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StationaryGeneratorsPumpsUseToolStripMenuItem.Click
        ChangeToSubModule("StationaryGeneratorsPumpsUse", "", "")
    End Sub
    Private Sub UserDefinedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UserDefinedToolStripMenuItem.Click
        ChangeToSubModule("StationaryUserDefined", "", "")
    End Sub

    Private Sub StationaryGeneratorsPumpsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StationaryGeneratorsPumpsToolStripMenuItem.Click
        ChangeToSubModule("StationaryGeneratorsPumpsEF", "", "")

    End Sub

    Private Sub StationaryBoilersToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StationaryBoilersToolStripMenuItem.Click
        ChangeToSubModule("StationaryBoilersEF", "", "")
    End Sub

    Private Sub ImportDBStructureToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImportToolStripMenuItem.Click
        ' The importing flag is cleared so the rebuilt database is treated as entered data, not as
        ' a file being loaded.
        gImportingDataFromFile = False
        filehandling.CreateDBFromDesignDocument()

        ' Phase numbers are assigned before defaults are recalculated, so the recalculation sees
        ' numbered phases.
        queries.AssignPhaseNumbers()

        datagridhandling.ReloadEMFACEmissionsTables()

        ' Passing True makes defaults cascade whatever the checkbox shows.
        datagridhandling.RecalcAllDefaults(True)  'moved here to avoid double calls in initialize globals
        datagridhandling.ReloadPage()
        datagridhandling.ReloadPhaseCombos()
        For i As Int64 = 1 To UBound(gSubModule)
            gSubModule(i).DirtyFieldList = ""
        Next
    End Sub
    Private Sub NewProjectToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NewProjectToolStripMenuItem.Click
        Dim answer As Integer

        answer = MsgBox("CalEEMod can only modify one project at a time.  If you would like to save changes to the current project, press 'Cancel,' go to Home in the menu bar can click 'Save As' in the dropdown menu.  If you would like to skip this step and open a new project, press 'OK'.", MsgBoxStyle.OkCancel, "Make New Project")
        ' OK is 1. Cancel leaves the current project untouched.
        If answer = 1 Then 'ok.
            Me.Refresh()
            Cursor.Current = Cursors.WaitCursor
            ClearAllTables()
            gPhaseName = ""
            ' The season goes back to "A", and the phase and the EMFAC selection are cleared, so
            ' no choice from the old project carries over.
            gSeason = "A"
            gEMFACID = ""
            gImportingDataFromFile = False
            ' The same reload order as in Paint follows, but here cascading is always on.
            datagridhandling.ReloadEMFACEmissionsTables()

            datagridhandling.RecalcAllDefaults(True)  'moved here to avoid double calls in initialize globals
            datagridhandling.ReloadPage()
            datagridhandling.ReloadPhaseCombos()
            For i As Int64 = 1 To UBound(gSubModule)
                gSubModule(i).DirtyFieldList = ""
            Next
            Cursor.Current = Cursors.Arrow
        End If
    End Sub
    Private Sub OpenProjectToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenProjectToolStripMenuItem.Click
        Dim answer As Integer
        Dim FileList() As String
        answer = MsgBox("CalEEMod can only modify one project at a time.  If you would like to save changes to the current project, press 'Cancel,' go to Home in the menu bar can click 'Save As' in the dropdown menu.  If you would like to skip this step and open an existing project, press 'OK'.", MsgBoxStyle.OkCancel, "Open Project")
        ' As with New, only OK goes on. Here the tables are cleared before the file is chosen.
        If answer = 1 Then 'ok.
            Me.Refresh()
            Cursor.Current = Cursors.WaitCursor
            ClearAllTables()
            gPhaseName = ""
            gSeason = "A"
            gEMFACID = ""
            ' This is set before the file is picked. If the dialog is cancelled, the method
            ' returns with the tables already cleared, the flag reset and the arrow cursor
            ' restored.
            gImportingDataFromFile = True
            If filehandling.PickFileOpen(OpenFileDialog, FileList, IIf(gProjectFileName = "", UserFileDirectory, gProjectFileName), "Select Project File to Open", "xls", False) = False Then
                gImportingDataFromFile = False
                Cursor.Current = Cursors.Arrow
                Exit Sub
            End If

            ' This compares the last three characters, so "proj.xls" gives "xls" but "proj.xlsx"
            ' gives "lsx" and is not loaded, and the match ignores case. For any other file,
            ' the tables stay cleared while the defaults are still recalculated.
            If LCase(Mid(FileList(0), Len(FileList(0)) - 2)) = "xls" Then
                ' The checkbox is set before the fill, so the RecalcAllDefaults call below
                ' cascades for a loaded workbook.
                CascadeDefaultsCheckbox.Checked = True
                xl.FillAllTablesFromExcel(FileList(0))
                gProjectFileName = FileList(0)
            End If
            ' Phase numbers are assigned to whatever the tables now hold, whether loaded rows or
            ' an empty set.
            queries.AssignPhaseNumbers()

            datagridhandling.ReloadEMFACEmissionsTables()

            datagridhandling.RecalcAllDefaults(CascadeDefaultsCheckbox.Checked)  'moved here to avoid double calls in initialize globals
            datagridhandling.ReloadPage()
            datagridhandling.ReloadPhaseCombos()
            For i As Int64 = 1 To UBound(gSubModule)
                gSubModule(i).DirtyFieldList = ""
            Next
            ' The importing flag is cleared only after recalculation and the per-submodule
            ' clearing, so those steps still see a file load in progress.
            gImportingDataFromFile = False
            Cursor.Current = Cursors.Arrow
        End If
    End Sub
End Class
