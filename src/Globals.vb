Imports System.Data.SqlServerCe
Imports Breeze.Common.Logging

Module Globals

    ''' <summary>
    ''' These are created in InitializeDB and are Nothing until it has run.
    ''' </summary>
    Friend filehandling As FileHandler
    Friend xl As ExcelFileHandling
    Friend datagridhandling As DataGridHandler
    Friend calcs As Calculations
    Friend queries As SqlQueries
    Friend reports As Reporting
    Friend gEncrypt As Encryption


    Public Const Database_File_Name As String = "CalEEMod.sdf"

    ''' <summary>
    ''' InitializeDB sets its connection string and opens it.
    ''' </summary>
    Friend conn As New SqlCeConnection
    Friend gIinitializing As Boolean = True

    Friend gProjectFileName As String

    Friend Structure udtSubModuleInfo
        Dim SubModuleID As Long
        Dim DataTableName As String
        Dim SubModuleName As String
        Dim DataGrid() As DataGridView
        Dim TabPageToShow As TabPage
        Dim SubTabPageToShow As TabPage
        Dim SubTabControlToShow As TabControl
        Dim LoadedAtLeastOnce As Boolean
        Dim OriginalLineIDs() As Long
        Dim OriginalPhaseNumbers() As String
        Dim OriginalPhaseNames() As String
        Dim SubModulesToShowOnTab() As Long
        Dim ForceComboboxColumns() As Boolean
        Dim SortFields As String
        Dim NotActuallyShowingList As String
        Dim DirtyFieldList As String
        Dim PhaseName As String
        Dim Season As String
        Dim HasLineID As Boolean
        Dim RequiresPhase As Boolean
        Dim FiltersByPhase As Boolean
        Dim RequiresSeason As Boolean
        Dim RequiresLandUse As Boolean
        Dim HasRemarks As Boolean
        Dim HasChemicalCalculations As Boolean
        Dim HasDefaultTable As Boolean
        Dim UserCanAddToTable As Boolean
        Dim SuccessfullyLoadedGrid() As Boolean
        Dim DefaultRecalcWasDelayed As Boolean
        Dim HelpFilePageNumber As Long
    End Structure

    Friend gDisableFieldChanges As Boolean

    Friend gSubModule() As udtSubModuleInfo

    Friend gActiveSubModules() As Long

    Friend gPhaseName As String
    Friend gSeason As String
    Friend gReportType As String
    Friend gEMFACID As String
    Friend gEMFACIDHasChanged As Boolean

    ''' <summary>
    ''' Counts working days from PhaseStartDate to PhaseEndDate inclusive, where working days are
    ''' the first NumDaysWeek days of a Monday-based week (null means 7). datediff from 1900/1/1, a
    ''' Monday, taken modulo 7 gives a weekday index from 0=Monday to 6=Sunday without depending on
    ''' the DATEFIRST setting. The count is whole weeks between the two Mondays times NumDaysWeek,
    ''' minus working days before the start, plus working days up to and including the end, each
    ''' capped at NumDaysWeek. Example: Wednesday to the Friday of the next week with NumDaysWeek 5
    ''' gives 7/7*5 - 2 + 5 = 8. A blank date or a result that is not positive gives 0. The
    ''' expression appears twice because the second copy is the value returned when the first is
    ''' positive.
    ''' </summary>
    Friend WeekdaySensitiveNumDaysCalcString As String _
        = "case when coalesce(cast([PhaseStartDate] as nvarchar),'')='' or " _
        & "coalesce(cast([PhaseEndDate] as nvarchar),'')='' then 0 when " _
        & "coalesce(datediff(dd,dateadd(dd,-datediff(dd,'1900/1/1',[PhaseStartDate])%7," _
        & "[PhaseStartDate]),dateadd(dd,-datediff(dd,'1900/1/1',[PhaseEndDate])%7," _
        & "[PhaseEndDate]))/7*coalesce([NumDaysWeek],7)-case when datediff(dd,'1900/1/1'," _
        & "[PhaseStartDate])%7>coalesce([NumDaysWeek],7) then coalesce([NumDaysWeek],7) " _
        & "else datediff(dd,'1900/1/1',[PhaseStartDate])%7 end+case when datediff(dd," _
        & "'1900/1/1',[PhaseEndDate])%7+1>coalesce([NumDaysWeek],7) then " _
        & "coalesce([NumDaysWeek],7) else datediff(dd,'1900/1/1',[PhaseEndDate])%7+1 " _
        & "end,0) > 0 then coalesce(datediff(dd,dateadd(dd,-datediff(dd,'1900/1/1'," _
        & "[PhaseStartDate])%7,[PhaseStartDate]),dateadd(dd,-datediff(dd,'1900/1/1'," _
        & "[PhaseEndDate])%7,[PhaseEndDate]))/7*coalesce([NumDaysWeek],7)-case when " _
        & "datediff(dd,'1900/1/1',[PhaseStartDate])%7>coalesce([NumDaysWeek],7) " _
        & "then coalesce([NumDaysWeek],7) else datediff(dd,'1900/1/1',[PhaseStartDate])%7 " _
        & "end+case when datediff(dd,'1900/1/1',[PhaseEndDate])%7+1>coalesce(" _
        & "[NumDaysWeek],7) then coalesce([NumDaysWeek],7) else datediff(dd,'1900/1/1'," _
        & "[PhaseEndDate])%7+1 end,0) else 0 end"

    ''' <summary>
    ''' Inverse of the count above: the date on which NumDaysPhase working days, counted from
    ''' PhaseStartDate, end. The offset is min(start index, NumDaysWeek) + NumDaysPhase - 1. Each
    ''' whole NumDaysWeek block becomes 7 calendar days, and the remainder is added to the Monday of
    ''' the start week. Example: a Wednesday start (index 2) with NumDaysPhase 8 and NumDaysWeek 5
    ''' gives offset 9, so 9/5*7 + 9%5 = 11 days after Monday, the Friday of the next week, matching
    ''' the count example. A negative NumDaysPhase counts as 0, and a blank start date gives NULL. A
    ''' start on a non-working day is capped at NumDaysWeek, so counting begins the next Monday.
    ''' </summary>
    Friend WeekdaySensitiveEndDateCalcString As String _
        = "case when coalesce(cast([PhaseStartDate] as nvarchar),'')='' then NULL else " _
        & "dateadd(dd,(case when datediff(dd,'1900/1/1',[PhaseStartDate])%7>" _
        & "coalesce([NumDaysWeek],7) then coalesce([NumDaysWeek],7) else " _
        & "datediff(dd,'1900/1/1',[PhaseStartDate])%7 end+cast(case when " _
        & "coalesce([NumDaysPhase],0)<0 then 0 else coalesce([NumDaysPhase],0) " _
        & "end as int)-1)/coalesce([NumDaysWeek],7)*7+(case when datediff(dd," _
        & "'1900/1/1',[PhaseStartDate])%7>coalesce([NumDaysWeek],7) then coalesce([NumDaysWeek],7) " _
        & "else datediff(dd,'1900/1/1',[PhaseStartDate])%7 end+cast(case when coalesce([NumDaysPhase],0)" _
        & "<0 then 0 else coalesce([NumDaysPhase],0) end as int)-1)%coalesce([NumDaysWeek],7)," _
        & "dateadd(dd,-datediff(dd,'1900/1/1',[PhaseStartDate])%7,[PhaseStartDate])) end"

    Friend gLastCellFocus As DataGridViewCell
    Friend gLastControlFocus As Control

    Friend Structure udtFieldDef
        Dim fieldname As String
        Dim fielddatatype As String
        Dim primarykey As Boolean
        Dim uniquefield As Long
        Dim allownull As Boolean
        Dim defaultvalue As String
    End Structure

    ''' <summary>
    ''' Returns 1-based arrays of pollutant short names and display names from lkpPollutants in
    ''' DisplayOrder; index 0 is unused. An empty table leaves only element 0.
    ''' </summary>
    Friend Sub GetFullChemList(ByRef chemlist() As String, ByRef realnames() As String)
        Dim tbl As New DataTable
        Dim sql As String
        ReDim chemlist(16)
        ReDim realnames(16)
        Dim j As Long = 0
        j += 1
        chemlist(j) = "ROG"
        realnames(j) = "Reactive Organic Gases (ROG)"
        j += 1
        chemlist(j) = "NOx"
        realnames(j) = "Nitrogen Oxides (NOx)"
        j += 1
        chemlist(j) = "CO"
        realnames(j) = "Carbon Monoxide (CO)"
        j += 1
        chemlist(j) = "SO2"
        realnames(j) = "Sulfur Dioxide (SO2)"
        j += 1
        chemlist(j) = "PM10"
        realnames(j) = "Particulate Matter 10µm (PM10)"
        j += 1
        chemlist(j) = "PM2_5"
        realnames(j) = "Particulate Matter 2.5µm (PM2.5)"
        j += 1
        chemlist(j) = "PM10_FUG"
        realnames(j) = "Fugitive PM10µm (PM10)"
        j += 1
        chemlist(j) = "PM25_FUG"
        realnames(j) = "Fugitive PM2.5µm (PM2.5)"
        j += 1
        chemlist(j) = "TOG"
        realnames(j) = "Total Organic Gases (TOG)"
        j += 1
        chemlist(j) = "Pb"
        realnames(j) = "Lead (Pb)"
        j += 1
        chemlist(j) = "CO2_BIO"
        realnames(j) = "Biogenic Carbon Dioxide (CO2)"
        j += 1
        chemlist(j) = "CO2_NBIO"
        realnames(j) = "Non-Biogenic Carbon Dioxide (CO2)"
        j += 1
        chemlist(j) = "CO2"
        realnames(j) = "Carbon Dioxide (CO2)"
        j += 1
        chemlist(j) = "CH4"
        realnames(j) = "Methane (CH4)"
        j += 1
        chemlist(j) = "N2O"
        realnames(j) = "Nitrous Oxide (N2O)"
        j += 1
        chemlist(j) = "CO2E"
        realnames(j) = "CO2 Equivalaent GHGs (CO2e)"


        Dim drow As DataRow

        sql = "select * from lkpPollutants order by DisplayOrder"
        queries.RunQuery(sql, tbl)
        ' ReDim without Preserve drops the fixed list above, so the table is the only source of
        ' the result.
        ReDim chemlist(tbl.Rows.Count)
        ReDim realnames(tbl.Rows.Count)
        j = 0
        For Each drow In tbl.Rows
            j += 1
            chemlist(j) = drow("shortname")
            realnames(j) = drow("pollutantdisplayname")
        Next

    End Sub

    ''' <summary>
    ''' Copies the installed database and every .rdlc report template into the per-user local
    ''' application data folder, overwriting existing copies. Because overwrite is True, each call
    ''' replaces the per-user database with the installed one.
    ''' </summary>
    Private Sub CopyFilesToUserFolder()
        Dim installfolder As String
        Dim programdatafolder As String
        Dim relativefolder As String
        Dim reportfiles() As String
        Dim reportfilename As String

        ' Make a copy program data folder so we don't have permissions issues
        programdatafolder = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        ' The trailing backslash is required because paths are built as UserFileDirectory + file
        ' name.
        UserFileDirectory = programdatafolder + "\OBDALIX\CalEEMod\"

        If Not System.IO.Directory.Exists(UserFileDirectory) Then
            System.IO.Directory.CreateDirectory(UserFileDirectory)
        End If

        installfolder = Application.StartupPath

        System.IO.File.Copy(installfolder + "\CalEEMod.sdf", UserFileDirectory + Database_File_Name, True)
        relativefolder = "\Report\Templates"

        ' GetFiles throws if Report\Templates is absent; the exception reaches the handler in
        ' InitializeDB, which ends the program.
        reportfiles = System.IO.Directory.GetFiles(installfolder + relativefolder, "*.rdlc")
        For Each reportfilename In reportfiles
            System.IO.File.Copy(reportfilename, UserFileDirectory + IO.Path.GetFileName(reportfilename), True)
        Next
    End Sub

    Friend UserFileDirectory As String

    Friend Sub InitializeDB()
        Dim sce As New SqlCeEngine
        Dim i As Long
        Dim dberror As Boolean
        Dim connstring As String
        Dim tbl As New DataTable
        Dim connparts() As String
        Dim sql As String

        Try
            filehandling = New FileHandler
            xl = New ExcelFileHandling
            datagridhandling = New DataGridHandler
            calcs = New Calculations
            queries = New SqlQueries
            reports = New Reporting
            gEncrypt = New Encryption

            ' CopyFilesToUserFolder replaces this value with the per-user folder before DBFileName
            ' is built.
            UserFileDirectory = Application.StartupPath()

            ' For testing
            CopyFilesToUserFolder()

            ' Find the DB connection string
            Dim DBFileName As String = UserFileDirectory + Database_File_Name

            ' The setting must contain a {0} placeholder for the database path.
            conn.ConnectionString = String.Format(My.Settings.CalEEModConnectionString, DBFileName)

            ' Remove the password information so we can create the DB from the db definition file
            connparts = Split(conn.ConnectionString, ";")
            connstring = ""
            ' Keeps each non-empty segment whose trimmed, lower-cased first eight characters are
            ' not "password". Example: "Data Source=a.sdf;Password=x;" becomes "Data
            ' Source=a.sdf;".
            For i = 0 To UBound(connparts)
                If LCase(Left(Trim(connparts(i)), 8)) <> "password" And Trim(connparts(i)) <> "" Then
                    connstring = connstring & connparts(i) + ";"
                End If
            Next

            ' Replace changes every occurrence, including ones inside the folder path and the file
            ' name.
            connstring = Replace(connstring, "CalEEMod", "CalEEModInstall")


            ' Check for the database or any issues with it
            dberror = Not System.IO.File.Exists(DBFileName)

            ' sysSuccessfullyCreated records load progress. No row with success>=1 means the file
            ' is unusable and gets rebuilt. No row >=3 means the default calculations stopped
            ' partway. A row equal to 2 means the load came from importing a file.
            If Not dberror Then
                ' File exists but might be zero length or missing tables because we aborted somewhere in the middle of a load
                Try
                    conn.Open()
                    sql = "select success from sysSuccessfullyCreated where success>=1"
                    queries.RunQuery(sql, tbl)
                    If tbl.Rows.Count = 0 Then
                        conn.Close()
                        dberror = True
                        GoTo err
                    End If

                    sql = "select success from sysSuccessfullyCreated where success>=3"
                    queries.RunQuery(sql, tbl)
                    If tbl.Rows.Count = 0 Then
                        ' The first time it processes the default values are taking way too long to do.  
                        ' So we record every time we process a table in a record's field and then when we come back in
                        ' we can skip over those already processed.  We still have to do all the default data record
                        ' in one swell swoop so we delete all default data records if we were interrupted during
                        ' a default data load.  This small db takes too long to recreate so we don't make someone
                        ' have to recreate it if most of the rest of it loaded fine.
                        MsgBox("Database default calculations were interrupted.  The program must recalculate.")
                        ' The per-user file is kept rather than rebuilt; only the default values
                        ' are recalculated.
                        gNeedDefaultRecalc = True
                        ' See if it is from importing data from an exiting file, and if so then re-import from that file
                        sql = "select success from sysSuccessfullyCreated where success=2"
                        queries.RunQuery(sql, tbl)
                        If tbl.Rows.Count <> 0 Then
                            gImportingDataFromFile = True
                        Else
                            gImportingDataFromFile = False
                        End If
                    End If
                Catch ex As Exception
                    ' Closing releases the file so the delete below can run. Any failure to open
                    ' or query is treated as a corrupt database.
                    conn.Close()
                    dberror = True
                    Logger.Log(LoggerType.ERROR, "Eroor in Initialize DB.", ex)
                End Try
err:
                If dberror Then
                    ' Might be able to clean up the file here since we aborted installing it
                    ' Let's try.  If we can't then we are really toasted and will abort abruptly
                    Try
                        ' CreateDatabase below fails if the file still exists, so it is deleted
                        ' here. If deleting fails, End stops the process at once without running
                        ' further handlers.
                        Kill(DBFileName)
                    Catch ex As Exception
                        MsgBox("Database is missing or corrupt but it is in use and so can't be fixed.  Cannot continue.")
                        Logger.Log(LoggerType.ERROR, "Eroor in Initialize DB.", ex)
                        End
                    End Try
                End If

            End If

            If dberror Then
                ' The new file is created with the full connection string, including any password
                ' part.
                sce.LocalConnectionString = conn.ConnectionString
                sce.CreateDatabase()

                conn.Open()

                MsgBox("Database is missing or corrupt.  Please select a definition file.")
                If Not filehandling.CreateDBFromDesignDocument() Then
                    MsgBox("Cannot continue without a database.")
                    End    ' <-- This is so gross yooo
                End If
                ' The DB file has all the phase numbers blank or set to 1 at this point
                ' So, we can't filter anything until we assign them values
                queries.AssignPhaseNumbers()
                gNeedDefaultRecalc = True
            End If

        Catch ex As Exception
            MsgBox("Error: " + ex.ToString() + ".  Cannot continue without a database.")
            Logger.Log(LoggerType.ERROR, "Eroor in Initialize DB.", ex)
            End
        End Try

    End Sub

    ''' <summary>
    ''' sysDropDownType is read through columns DataFieldName1 to DataFieldName7. Raising this
    ''' requires those columns to exist, since a missing column name throws.
    ''' </summary>
    Friend Const g_MAX_FIELD_INDEX_NUMBER As Integer = 7

    ''' <summary>
    ''' Holds the distinct, non-empty field names from any DataFieldNameN column of sysDropDownType.
    ''' Contains is case-sensitive, so names differing only in case are both kept.
    ''' </summary>
    Friend gFieldsWithDependents As New List(Of String)

    ''' <summary>
    ''' Requires InitializeDB to have run, since that creates queries and opens conn. gSeason and
    ''' gPhaseName are set before the submodule loop because each entry copies them.
    ''' </summary>
    Public Sub InitializeGlobals()
        Dim sq As String
        Dim iind As Long
        Dim ind As Long
        Dim eind As Long
        Dim drow, drowsubsub As DataRow
        Dim tbl As New DataTable
        Dim subsubmoduletable As New DataTable
        '
        ' Set project name
        '
        gProjectFileName = ""
        '
        ' Get phase
        '
        sq = "select LineID,PhaseName from tblConstructionPhase order by PhaseStartDate,PhaseNumber,LineID"
        ' The first phase by start date, then PhaseNumber, then LineID becomes the current phase;
        ' an empty table leaves it blank.
        queries.RunQuery(sq, tbl)
        If tbl.Rows.Count > 0 Then
            gPhaseName = DbValueToString(tbl.Rows(0)("PhaseName"))
        Else
            gPhaseName = ""
        End If
        '
        ' Set season
        '
        gSeason = "A"
        '
        ' Cache the list of fields that should not be shown to the user
        '
        queries.GetListOfNonHighlightableFields()
        '
        ' First get all the modules because they have records of their own that are not
        ' in a submodule
        '
        sq = "select * from sysSubModule order by SubModuleID"
        queries.RunQuery(sq, tbl)

        ' gSubModule is 1-based in SubModuleID order, and element 0 stays empty. The array index,
        ' not SubModuleID, is what grids carry in Tag and what SubModulesToShowOnTab stores.
        ReDim Globals.gSubModule(tbl.Rows.Count)
        ReDim Globals.gActiveSubModules(0)

        eind = 0
        For Each drow In tbl.Rows
            eind += 1

            gSubModule(eind).SubModuleID = DbValueToString(drow("SubModuleID"))
            gSubModule(eind).DataTableName = DbValueToString(drow("DataTableName"))
            gSubModule(eind).SubModuleName = DbValueToString(drow("SubModuleName"))
            ' HelpFilePageNumber must be numeric and not null. CInt("") throws, and this line is
            ' outside the Try below, so the exception leaves InitializeGlobals.
            gSubModule(eind).HelpFilePageNumber = CInt(DbValueToString(drow("HelpFilePageNumber")))
            gSubModule(eind).RequiresSeason = DbValueToBoolean(drow("RequiresSeason"))
            gSubModule(eind).RequiresPhase = DbValueToBoolean(drow("RequiresPhase"))
            gSubModule(eind).FiltersByPhase = DbValueToBoolean(drow("FiltersByPhase"))
            gSubModule(eind).RequiresLandUse = DbValueToBoolean(drow("RequiresLandUse"))
            gSubModule(eind).HasRemarks = DbValueToBoolean(drow("HasRemarks"))
            gSubModule(eind).HasChemicalCalculations = DbValueToBoolean(drow("HasChemicalCalculations"))
            gSubModule(eind).UserCanAddToTable = DbValueToBoolean(drow("UserCanAddToTable"))
            gSubModule(eind).SortFields = DbValueToString(drow("SortFields"))
            gSubModule(eind).Season = gSeason
            gSubModule(eind).PhaseName = gPhaseName

            sq = "select ModuleName,replace(datatablename,'tbl','') as SubModuleName from sysSubModule where datatablename='" + gSubModule(eind).DataTableName + "'"
            queries.RunQuery(sq, subsubmoduletable)

            Try
                ' Add controls so we can refer to them later
                gSubModule(eind).TabPageToShow = frmMain.GetControlByName("Module" & IIf(subsubmoduletable.Rows(0)("ModuleName") = "Traffic", "Mitigation", subsubmoduletable.Rows(0)("ModuleName")))
                gSubModule(eind).SubTabControlToShow = frmMain.GetControlByName("Tab" & subsubmoduletable.Rows(0)("ModuleName"))
                gSubModule(eind).SubTabPageToShow = frmMain.GetControlByName("SubModule" & subsubmoduletable.Rows(0)("SubModuleName"))

                ' Seasonal submodules use grids 1=Annual, 2=Summer and 3=Winter, the names
                ' GetSeason returns; others use grid 1 only. Index 0 is never filled.
                If gSubModule(eind).RequiresSeason Then
                    ReDim gSubModule(eind).SuccessfullyLoadedGrid(3)
                    ReDim gSubModule(eind).DataGrid(3)
                    gSubModule(eind).DataGrid(1) = frmMain.GetControlByName("DataGrid" & subsubmoduletable.Rows(0)("SubModuleName") & "Annual")
                    gSubModule(eind).DataGrid(2) = frmMain.GetControlByName("DataGrid" & subsubmoduletable.Rows(0)("SubModuleName") & "Summer")
                    gSubModule(eind).DataGrid(3) = frmMain.GetControlByName("DataGrid" & subsubmoduletable.Rows(0)("SubModuleName") & "Winter")
                Else
                    ReDim gSubModule(eind).SuccessfullyLoadedGrid(1)
                    ReDim gSubModule(eind).DataGrid(1)
                    gSubModule(eind).DataGrid(1) = frmMain.GetControlByName("DataGrid" & subsubmoduletable.Rows(0)("SubModuleName"))
                End If

                ' Tag holds the gSubModule index so a grid can be mapped back to its entry. Grids
                ' missing from the form stay Nothing and are skipped.
                For iind = 1 To UBound(gSubModule(eind).DataGrid)
                    If Not gSubModule(eind).DataGrid(iind) Is Nothing Then
                        gSubModule(eind).DataGrid(iind).Tag = eind
                    End If
                Next

            Catch ex As Exception
                Logger.Log(LoggerType.ERROR, "Eroor in InitializeGlobals.", ex)
            End Try
            ' And while we are at it let's see what kind of other queries we need to run on this guy
            sq = "select * from sysSubModuleFields where submoduleid=" & gSubModule(eind).SubModuleID & " and datafieldname='LineID'"
            queries.RunQuery(sq, subsubmoduletable)
            gSubModule(eind).HasLineID = (subsubmoduletable.Rows.Count > 0)

            ' HasDefaultTable is True when at least one field names a default method.
            sq = "select * from sysSubModuleFields where submoduleid=" & gSubModule(eind).SubModuleID & " and coalesce(defaultmethodname,'')<>''"
            queries.RunQuery(sq, subsubmoduletable)
            gSubModule(eind).HasDefaultTable = (subsubmoduletable.Rows.Count > 0)
        Next

        ' Now go through submodules, which may be single instances tied to a sigle table or modules
        ' with multiple tables but a single on-screen grid (moduleID 1)
        Dim mulsubmodname As String
        Dim defaultvalue As String
        For eind = 1 To UBound(gSubModule)

            ' Figure out which tables we need to show on the tab for each submodule
            defaultvalue = "," & Replace(gSubModule(eind).DataTableName, "tbl", "")
            mulsubmodname = Replace(gSubModule(eind).DataTableName, "tbl", "")
            Select Case mulsubmodname
                ' ProjectCharacteristics and Pollutants share a tab, with ProjectCharacteristics
                ' listed first. Both hide the five summary fields in NotActuallyShowingList.
                Case "ProjectCharacteristics"
                    defaultvalue += ",Pollutants"
                    gSubModule(eind).NotActuallyShowingList = ",TotalPopulation,TotalEmployment,TotalLotAcreage,WorkerTripFactor,UsingHistoricalEnergyUseData"
                Case "Pollutants"
                    defaultvalue = ",ProjectCharacteristics" + defaultvalue
                    gSubModule(eind).NotActuallyShowingList = ",TotalPopulation,TotalEmployment,TotalLotAcreage,WorkerTripFactor,UsingHistoricalEnergyUseData"
                Case "LandUse"
                    sq = "select * from sysSubModuleFields inner join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where datatablename='tblProjectCharacteristics'"
                    queries.RunQuery(sq, subsubmoduletable)
                    For Each drowsubsub In subsubmoduletable.Rows
                        Select Case drowsubsub("DataFieldName")
                            ' The empty case leaves these four fields visible; every other
                            ' ProjectCharacteristics field is hidden on the LandUse tab.
                            Case "TotalPopulation", "TotalEmployment", "TotalLotAcreage", "WorkerTripFactor"
                            Case Else
                                ' These next few lines, while strange, allow us to keep the info we need
                                ' right there in the myCommand.fill.  Otherwise, we try to modify that info
                                ' and it gets confused with the fact that it is in the middle of changing that
                                ' info and so we can't use it.
                                gSubModule(eind).NotActuallyShowingList &= "," & drowsubsub("DataFieldName")
                        End Select
                    Next
                    defaultvalue = ",ProjectCharacteristics" + defaultvalue
                Case "EnergyUse"
                    sq = "select * from sysSubModuleFields inner join sysSubModule on sysSubModuleFields.SubModuleID=sysSubModule.SubModuleID where datatablename='tblProjectCharacteristics'"
                    queries.RunQuery(sq, subsubmoduletable)
                    For Each drowsubsub In subsubmoduletable.Rows
                        Select Case drowsubsub("DataFieldName")
                            ' Only UsingHistoricalEnergyUseData stays visible on the EnergyUse
                            ' tab.
                            Case "UsingHistoricalEnergyUseData"
                            Case Else
                                ' These next few lines, while strange, allow us to keep the info we need
                                ' right there in the myCommand.fill.  Otherwise, we try to modify that info
                                ' and it gets confused with the fact that it is in the middle of changing that
                                ' info and so we can't use it.
                                gSubModule(eind).NotActuallyShowingList &= "," & drowsubsub("DataFieldName")
                        End Select
                    Next
                    defaultvalue = ",ProjectCharacteristics" + defaultvalue
                Case "Woodstoves"
                    defaultvalue += ",Fireplaces"
                Case "ConstEquipMitigation"
                    defaultvalue += ",ConstDustMitigation"
                Case "EnergyMitigation"
                    defaultvalue += ",ApplianceMitigation"
            End Select
            Dim submodlist() As String = Split(defaultvalue, ",")
            ReDim Preserve gSubModule(eind).SubModulesToShowOnTab(UBound(submodlist))
            For iind = 1 To UBound(submodlist)
                ' Linear search by table name without "tbl". When nothing matches, ind ends at
                ' UBound(gSubModule)+1, which triggers the message.
                For ind = 1 To UBound(gSubModule)
                    If Replace(gSubModule(ind).DataTableName, "tbl", "") = submodlist(iind) Then
                        Exit For
                    End If
                Next
                If ind > UBound(gSubModule) Then
                    MsgBox("error 2a8ce566f2f247bdb7f4a609a1d9b229")
                End If
                gSubModule(eind).SubModulesToShowOnTab(iind) = ind
            Next
        Next
        '
        ' The above gives us the information for the dependency charts
        '
        sq = "select * from sysDropDownType"
        queries.RunQuery(sq, tbl)
        For Each drow In tbl.Rows
            ind = 1
            Do
                If DbValueToString(drow("DataFieldName" & ind)) <> "" Then
                    If Not gFieldsWithDependents.Contains(drow("DataFieldName" & ind)) Then
                        gFieldsWithDependents.Add(drow("DataFieldName" & ind))
                    End If
                End If
                ind += 1
            Loop Until ind > g_MAX_FIELD_INDEX_NUMBER

        Next
    End Sub

    ''' <summary>
    ''' Only "1" or "true" in any case give True; null, "0", "-1" and "yes" give False. A Boolean
    ''' value converts to "True" and so reads as True.
    ''' </summary>
    Public Function DbValueToBoolean(ByVal x As Object) As Boolean
        Dim y As String

        y = DbValueToString(x)
        Return IIf(y = "1" Or String.Compare(y, "true", StringComparison.InvariantCultureIgnoreCase) = 0, True, False)
    End Function

    ''' <summary>
    ''' Concatenation turns DBNull and Nothing into an empty string.
    ''' </summary>
    Public Function DbValueToString(ByVal val As Object) As String
        Return val & ""
    End Function

    Public Function DbValueToDouble(ByVal val As Object) As Double
        If IsDBNull(val) Then
            Return 0
        Else
            Return Convert.ToDouble(val)
        End If
    End Function

    ''' <summary>
    ''' Any gSeason other than "A" or "S" returns "Winter". An empty string means the submodule has
    ''' no season.
    ''' </summary>
    Public Function GetSeason(ByVal requiredSeason As Boolean) As String
        Return IIf(requiredSeason, IIf(gSeason = "A", "Annual", IIf(gSeason = "S", "Summer", "Winter")), "")
    End Function

    Public Function GetDisplayedVersion() As String
        Dim displayedversion As String
        Dim ver As Version = Reflection.Assembly.GetExecutingAssembly().GetName().Version
        ' Major follows a literal "20", so Major 5, Minor 1, Build 2 displays as "205.1.2".
        ' Revision is not shown.
        displayedversion = String.Format("20{0}.{1}.{2}", ver.Major, ver.Minor, ver.Build)
        Return displayedversion
    End Function

    Friend g_last_reporting_data_set As DataTable
    Friend g_last_reporting_data_filter As String

    ''' <summary>
    ''' submodule is a copy of the structure: its scalar fields do not follow later changes to
    ''' gSubModule, while its array fields still point to the same arrays.
    ''' </summary>
    Public Structure udtCascadeProcessingInfo
        Dim fieldname As String
        Dim submodule As udtSubModuleInfo
        Dim cell As DataGridViewCell
        Dim ctl As Control
        Dim waitingonfieldlist As String
        Dim defaultvaluegrouping As String
    End Structure

    Friend gCascadeListProcessed As String
    Friend gCascadeListProcessedGroupings As String
    Friend gCascadeTopLevel As Boolean
    Friend gCascadeFieldTracking() As udtCascadeProcessingInfo

    Friend Structure udtDefaultValueLookupStrings
        Dim DefaultValueGrouping As String
        ''' <summary>
        ''' DestSubModule is copied the same way: arrays are shared with gSubModule, and the other
        ''' fields are a snapshot.
        ''' </summary>
        Dim DestSubModule As udtSubModuleInfo
        Dim DestTableName As String
        Dim LookupTableName As String
        Dim FieldForValue As String
        Dim SourceTables As String
        Dim SourceFilter As String
        Dim SourceScratchDestFields As String
        Dim SourceScratchSourceFields As String
        Dim DestScratchDestFields As String
        Dim DestScratchDestFieldsDef As String
        Dim DestScratchSourceFields As String
        Dim DestJoinString As String
        Dim SourceJoinString As String
        Dim DestSourceJoinString As String
        Dim DestSourceJoinFieldsNull As String
        Dim LookupJoinFields As String
        Dim LookupGroupByString As String
        Dim SourceGroupByString As String
        Dim ForceDefaultFields As String
        Dim SetDestFields As String
        Dim SetDestFieldsDef As String
        Dim DestFields As String
        Dim DestFieldsDef As String
        Dim NeedNewLineString As String
        Dim NeedNewLineStringDef As String
        Dim DefTableJoinString As String
        Dim DestNeedsLineId As Boolean
        Dim DestMatchOnPhase As Boolean
        Dim DestMatchOnSeason As Boolean
    End Structure

    Friend gForcingAllDefaultsSourceTable As String        ' If set this means we need to force defaults of all values with this source table
    Friend gForcingTripCountDefaultsSourceTable As String  ' If set this means we need to force defaults of only the trip counts with this source table

    Friend gForcingNoNewEquipmentRecords As Boolean
    Friend gImportingDataFromFile As Boolean     ' If going to import data, don't do the usual initialization stuff
    Friend gNeedDefaultRecalc As Boolean         ' True if we can't finish a previous recalc for some reason (we keep a copy of the DB around for this).

    Friend gMainSubmoduleOnPage As Long   ' This is used by the sub tab control change event to determine if a new module has been selected

    Friend gLastSelectedTabInModule() As String


    ' ******** START Highlighting Globals ***************************
    Friend gDontHighlightList() As String
    Friend HighlightedFieldsForActiveModules As Dictionary(Of Integer, String)


    ' ******** END   Highlighting Globals ***************************

    ' ******** START Mitigation Globals ***************************
    Friend gIncreaseDensityFractionReduction As Double
    Friend gIncreaseDiversityFractionReduction As Double
    Friend gImproveWalkabilityDesignFractionReduction As Double
    Friend gImproveDestinationAccessibilityFractionReduction As Double
    Friend gIncreaseTransitAccessibilityFractionReduction As Double
    Friend gIntegrateBelowMarketRateHousingFractionReduction As Double
    Friend gLandUseTotalFractionReduction As Double

    Friend gImplementNEVNetworkFractionReduction As Double
    Friend gImprovePedestrianNetworkTotalFractionReduction As Double
    Friend gLimitParkingSupplySpaceFractionReduction As Double
    Friend gUnbundleParkingCostFractionReduction As Double
    Friend gOnStreetMarketPricingPriceFractionReduction As Double
    Friend gLimitParkingSupplyTotalFractionReduction As Double

    Friend gProvideBRTSystemFractionReduction As Double
    Friend gExpandTransitNetworkFractionReduction As Double
    Friend gIncreaseTransitFrequencyFractionReduction As Double
    Friend gTransitImprovementTotalFractionReduction As Double

    Friend gLandUseNSiteEnhancementTotalFractionReduction As Double
    Friend gEncourageTelecommutingPercentReduction As Double
    Friend gMarketCommuteTripReductionOptionFractionReduction As Double
    Friend gEmployeeVanpoolFractionReduction As Double
    Friend gCommuteVMTReduction As Double
    Friend gImplementSchoolBusProgramFractionReduction As Double
    Friend gTotalVMTReduction As Double

    Friend gLandUseIndex As Double
    ' ******** END   Mitigation Globals ***************************

    ''' <summary>
    ''' Indexes into gActiveSubModules on a page that shows more than one submodule.
    ''' </summary>
    Public Enum eSubModule
        OffRoadEquipment = 1
    End Enum
End Module
