' Handles the main form's menu and button events for saving the project, opening help, switching
' tabs, undoing edits and importing data. Saving first commits the current page through
' datagridhandling, then writes the tables to a spreadsheet file through xl and remembers the path
' in gProjectFileName. Tab switching and help lookup both turn a tab page's name into a module key
' by stripping "SubModule" and "Module", and match it against the gSubModule entries listed in
' gActiveSubModules, a list indexed from 1. Undo and import both reload the page and the phase
' combos and clear each active module's DirtyFieldList.
Imports System.Windows.Forms.DataGridView
Imports System.Windows.Forms.DataGridViewCellStyle
Imports System.Windows.Forms.DataGridViewAutoSizeColumnMode
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlServerCe
Imports Breeze.Common.Logging


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tab As System.Windows.Forms.TabControl


#End Region
    ''' <summary>
    ''' Save and Save As share this handler, and the sender's name decides whether a file dialog is
    ''' shown.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SaveAsToolStripMenuItem.Click
        Dim sFiles() As String
        Dim i As Integer

        ' A field reports its change when it loses focus (Validated), which a menu click does not
        ' cause: the field being typed in reports it here, before the page is saved.
        If gLastControlFocus IsNot Nothing AndAlso gLastControlFocus.Focused Then Field_Change(gLastControlFocus, EventArgs.Empty)
        ' If SavePage returns False, nothing is written to disk.
        If datagridhandling.SavePage(0, 0, CascadeDefaultsCheckbox.Checked) Then
            'save project file
            If sender.name = "SaveAsToolStripMenuItem" Or gProjectFileName = "" Then
                ' The dialog starts at UserFileDirectory when there is no project path yet, and at
                ' the current project path otherwise. Cancelling the dialog ends the save.
                If filehandling.PickFileSave(SaveFileDialog, sFiles, IIf(gProjectFileName = "", UserFileDirectory, gProjectFileName), "Select Project File to Save to", "xls", False) = False Then
                    Exit Sub
                End If
            Else
                ' The existing project path is wrapped in a one-element array, so the steps below
                ' handle Save and Save As the same way.
                ReDim sFiles(0)
                sFiles(0) = gProjectFileName
            End If


            ' Dir returns an empty result when no file matches, so the overwrite prompt appears
            ' only for an existing file, even on a plain Save to the current project.
            If Dir(sFiles(0)) <> "" Then
                i = MsgBox("File exists (" & sFiles(0) & ").  To save to the same file, press 'OK'.  To save to a different location or with a different name, press 'Cancel,' go to Home in the menu bar and click 'Save As' in the dropdown menu.", MsgBoxStyle.OkCancel)
                ' MsgBox returns 1 for OK. The old file is deleted before the export. If the
                ' delete fails, the error is shown and logged, and the save stops with
                ' gProjectFileName unchanged.
                If i = 1 Then
                    Try
                        Kill(sFiles(0))
                    Catch ex As Exception
                        MsgBox("Error: " & ex.ToString)
                        Logger.Log(LoggerType.Error, "Error in SaveToolStripMenuItem_Click.", ex)
                        Exit Sub
                    End Try

                Else
                    Exit Sub
                End If
            End If

            ' The path is recorded before the export runs, so it changes even if
            ' PutAllTablesIntoExcel returns False.
            gProjectFileName = sFiles(0)
            ' Refresh repaints the form so the area under the closed dialog is redrawn before the
            ' export begins.
            Refresh()
            Cursor.Current = Cursors.WaitCursor
            If xl.PutAllTablesIntoExcel(sFiles(0)) = True Then
                Cursor.Current = Cursors.Arrow
                MsgBox("File was saved successfully.")
            End If
            ' The arrow cursor is restored whether or not the export succeeded. A failure shows no
            ' message here.
            Cursor.Current = Cursors.Arrow

        End If

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        frmSplash.ShowDialog()

    End Sub

    ''' <summary>
    ''' The help page is chosen in this order: fixed page 31 for the reporting tab, the first active
    ''' submodule's page for project characteristics, then the module that owns the last focused
    ''' grid or control, then the last active submodule's page, and finally page 1.
    ''' </summary>
    Private Sub HelpOnTheCurrentPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpOnTheCurrentPageToolStripMenuItem.Click
        Dim lHelpPageNumber As Long = 0
        Dim dtgCurrent As DataGridView
        Dim sCurrentModule As String
        Dim i As Long
        Dim pControl As TabPage

        Try
            If Tab.SelectedTab.Name = "ModuleReporting" Then
                lHelpPageNumber = 31
            ElseIf Tab.SelectedTab.Name = "ModuleProjectCharacteristics" Then
                lHelpPageNumber = gSubModule(gActiveSubModules(1)).HelpFilePageNumber

            Else

                ' A focused grid cell takes priority over a focused control. The parent of that
                ' grid or control is treated as the tab page. Any exception is logged and leaves
                ' the page number at 0, so the fallbacks below still run.
                If gLastCellFocus IsNot Nothing Then
                    dtgCurrent = gLastCellFocus.DataGridView
                    pControl = dtgCurrent.Parent
                Else
                    If gLastControlFocus IsNot Nothing Then
                        pControl = gLastControlFocus.Parent
                    End If
                End If

            End If
        Catch ex As Exception
            Logger.Log(LoggerType.Error, "Error in elpOnTheCurrentPageToolStripMenuItem_Click.", ex)
        End Try


        If lHelpPageNumber = 0 Then

            If pControl IsNot Nothing Then
                ' "SubModule" is removed before "Module"; in the reverse order "SubModuleArea"
                ' would become "SubArea" instead of "Area".
                sCurrentModule = Replace(Replace(pControl.Name, "SubModule", ""), "Module", "")
            End If

            ' A module matches when its DataTableName without "tbl" equals the page key, or equals
            ' the focused grid's name without "DataGrid". For example, "tblArea" matches page
            ' "ModuleArea" or grid "AreaDataGrid".
            For i = 1 To UBound(gActiveSubModules)

                If Replace(gSubModule(gActiveSubModules(i)).DataTableName, "tbl", "") = sCurrentModule Then
                    'found it
                    Exit For
                Else
                    If dtgCurrent IsNot Nothing Then
                        If Replace(gSubModule(gActiveSubModules(i)).DataTableName, "tbl", "") = Replace(dtgCurrent.Name, "DataGrid", "") Then
                            'found it
                            Exit For
                        End If
                    End If
                End If

            Next

            ' When no module matches, the loop leaves i at UBound + 1, so this test tells a match
            ' apart from running off the end.
            If i <= UBound(gActiveSubModules) Then
                lHelpPageNumber = gSubModule(gActiveSubModules(i)).HelpFilePageNumber
            End If

        End If

        If lHelpPageNumber = 0 Then
            lHelpPageNumber = gSubModule(gActiveSubModules(UBound(gActiveSubModules))).HelpFilePageNumber
        End If

        If lHelpPageNumber = 0 Then lHelpPageNumber = 1
        OpenPDFDocAtPage("HelpFileCalEEMod", lHelpPageNumber)


    End Sub

    ''' <summary>
    ''' One handler serves the outer Tab and every nested TabControl. It resolves the page about to
    ''' be shown to its innermost selected sub-tab and a season letter. If ChangeToSubModule refuses
    ''' the switch, the selection is cancelled and the current tab stays shown.
    ''' </summary>
    Private Sub Tab_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabVegetation.Selecting, TabMitigation.Selecting, _
                        TabTraffic.Selecting, TabConstruction.Selecting, TabMobile.Selecting, TabVehicleEF.Selecting, _
                        TabArea.Selecting, TabOperationalStationarySources.Selecting, Tab.Selecting
        Dim sNewModule As String
        Dim pControl As TabControl, pNewControl As TabPage
        ' The season keeps its current value unless a vehicle emission-factor tab sets a new one.
        Dim sNewSeason As String = gSeason

        pControl = sender
        ' e.TabPageIndex names the page being selected, because SelectedTab still holds the old
        ' page while Selecting runs.
        pNewControl = pControl.TabPages(e.TabPageIndex)
        sNewModule = Replace(Replace(pNewControl.Name, "SubModule", ""), "Module", "")

        Select Case sNewModule
            ' For these pages the real target is the selected page of the inner TabControl named
            ' "Tab" plus the module key.
            Case "Construction", "Mobile", "Area", "Vegetation", "Mitigation", "OperationalStationarySources"
                pControl = pNewControl.Controls.Item("Tab" & sNewModule)
                pNewControl = pControl.SelectedTab
                sNewModule = Replace(pNewControl.Name, "SubModule", "")
        End Select

        ' This step runs on whatever key the first step left, so a key reached by descending into
        ' an inner tab is resolved again here.
        Select Case sNewModule
            Case "Traffic"
                pControl = pNewControl.Controls.Item("Tab" & sNewModule)
                pNewControl = pControl.SelectedTab
                sNewModule = Replace(pNewControl.Name, "SubModule", "")
            ' For example, "VehicleEFSummer" gives the season "Summer", the module "VehicleEF",
            ' and then the season letter "S".
            Case "VehicleEFAnnual", "VehicleEFSummer", "VehicleEFWinter"
                sNewSeason = Replace(sNewModule, "VehicleEF", "")
                sNewModule = Replace(sNewModule, sNewSeason, "")
                sNewSeason = Mid(sNewSeason, 1, 1)
            ' The outer VehicleEF page descends to its selected seasonal sub-tab, then splits that
            ' name as above.
            Case "VehicleEF"
                pControl = pNewControl.Controls.Item("Tab" & sNewModule)
                pNewControl = pControl.SelectedTab
                sNewModule = Replace(pNewControl.Name, "SubModule", "")
                sNewSeason = Replace(sNewModule, "VehicleEF", "")
                sNewModule = Replace(sNewModule, sNewSeason, "")
                sNewSeason = Mid(sNewSeason, 1, 1)
        End Select


        If ChangeToSubModule(sNewModule, "", sNewSeason) = False Then
            e.Cancel = True
        End If


    End Sub

    ''' <summary>
    ''' Undo discards unsaved edits by reloading the page and phase lists from stored data. It then
    ''' clears every active module's dirty-field list so no change remains pending.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button4.Click, _
        Button16.Click, Button27.Click, Button26.Click, Button31.Click, Button36.Click, Button41.Click, Button42.Click, Button46.Click, _
        Button66.Click, Button73.Click, Button85.Click, Button87.Click, Button94.Click, Button99.Click, Button104.Click, Button109.Click, _
        Button114.Click, Button137.Click, Button142.Click, Button149.Click, Button156.Click, Button157.Click, Button166.Click, _
        ButtonStationaryBoilersUseUndo.Click, ButtonStationaryGeneratorsPumpsUseUndo.Click, ButtonFleetMixUndo.Click, ButtonStationaryBoilersEFUndo.Click, _
        ButtonStationaryGeneratorsPumpsEFUndo.Click, ButtonStationaryUserDefinedUndo.Click

        datagridhandling.ReloadPage()

        datagridhandling.ReloadPhaseCombos()

        For i As Long = 1 To UBound(gActiveSubModules)
            gSubModule(gActiveSubModules(i)).DirtyFieldList = ""
        Next


    End Sub

    Private Sub btnImportCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click, Button9.Click, _
        Button19.Click, Button28.Click, Button29.Click, Button34.Click, Button39.Click, Button43.Click, Button44.Click, Button49.Click, _
        Button67.Click, Button69.Click, Button75.Click, Button76.Click, Button80.Click, Button81.Click, Button82.Click, Button86.Click, _
        Button88.Click, Button89.Click, Button90.Click, Button95.Click, Button100.Click, Button105.Click, Button110.Click, Button115.Click, _
        Button138.Click, Button143.Click, Button155.Click, Button162.Click, Button169.Click, _
        ButtonStationaryBoilersEFImport.Click, ButtonStationaryBoilersUseImport.Click, ButtonStationaryGeneratorsPumpsEFImport.Click, ButtonStationaryGeneratorsPumpsUseImport.Click, ButtonFleetMixImport.Click, ButtonStationaryUserDefinedImport.Click
        Dim sSQL As String
        Dim sFiles() As String


        Dim i As Long
        Dim iResult As Integer

        ' Any answer other than OK ends the import before any data is deleted.
        iResult = MsgBox("Are you sure you want to delete what is displayed on this screen and replace it with data table(s) from file(s)?", MsgBoxStyle.OkCancel)
        If iResult <> 1 Then Exit Sub

        ' The flag stays True for the whole import and is reset in Finally, even when an exception
        ' escapes.
        gImportingDataFromFile = True
        Try

        ' Each active module's table is emptied before its file dialog opens, so cancelling a
        ' dialog leaves that table empty. When HasDefaultTable is set, the matching "def" table is
        ' emptied too; for example, "tblArea" pairs with "defArea".
        For i = 1 To UBound(gActiveSubModules)
            sSQL = "delete from " & gSubModule(gActiveSubModules(i)).DataTableName
            queries.RunQuery(sSQL, Nothing)

            If gSubModule(gActiveSubModules(i)).HasDefaultTable = True Then
                sSQL = "delete from " & Replace(gSubModule(gActiveSubModules(i)).DataTableName, "tbl", "def")
                queries.RunQuery(sSQL, Nothing)

            End If

            If filehandling.PickFileOpen(OpenFileDialog, sFiles, "", "Select File for Importing to " & gSubModule(gActiveSubModules(i)).SubModuleName, "*", False) = True Then

                ' Only names whose last three characters are "xls", in any case, go to the
                ' spreadsheet reader; every other extension is read as a flat file.
                If LCase(Mid(sFiles(0), Len(sFiles(0)) - 2)) = "xls" Then
                    xl.FillTableFromExcel(gSubModule(gActiveSubModules(i)), sFiles(0))
                Else
                    filehandling.FillTableFromFlatFile(gSubModule(gActiveSubModules(i)), sFiles(0), "")
                End If

                If gSubModule(gActiveSubModules(i)).DataTableName = "tblConstructionPhase" Then
                    ' Construction phase rows get their phase numbers right after loading.
                    queries.AssignPhaseNumbers()
                End If

            End If

            ' The dirty list is cleared whether or not a file was picked.
            gSubModule(gActiveSubModules(i)).DirtyFieldList = ""

        Next

        ' Once every module has been processed, the emission tables are reloaded and the defaults
        ' are recalculated with the cascade setting. The page and phase combos are reloaded last
        ' so they show the imported data.
        datagridhandling.ReloadEMFACEmissionsTables()


        datagridhandling.RecalcAllDefaults(CascadeDefaultsCheckbox.Checked)

        datagridhandling.ReloadPage()
        datagridhandling.ReloadPhaseCombos()

        Finally
        gImportingDataFromFile = False
        End Try

    End Sub

End Class
