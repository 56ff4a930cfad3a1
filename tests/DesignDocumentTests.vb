Imports System.IO

''' <summary>
''' The database built from a design workbook, as start-up does when the installed database is
''' missing or damaged (and Home > Import does).
''' </summary>
Public Class DesignDocumentTests
    ''' <summary>A sheet of text columns; each row is one string, its values separated by "|".</summary>
    Private Shared Function Sheet(header As String, ParamArray rows As String()) As DataTable
        Dim t As New DataTable
        For Each c In header.Split(","c)
            t.Columns.Add(c)
        Next
        For Each r In rows
            t.Rows.Add(r.Split("|"c))
        Next
        Return t
    End Function

    Private Shared Function Columns(table As String) As String
        Dim t As New DataTable
        queries.RunQuery("select TABLE_NAME, COLUMN_NAME, DATA_TYPE from INFORMATION_SCHEMA.COLUMNS order by TABLE_NAME, ORDINAL_POSITION", t)
        Return String.Join(",", From r In t.Rows.Cast(Of DataRow)() Where r(0) = table Select r(1) & " " & r(2))
    End Function

    ''' <summary>Starts a new main window, with the globals a new process starts with.</summary>
    Private Shared Sub StartAgain()
        conn.Close()
        CalEEMod.My.MyProject.Forms.frmMain = Nothing
        gIinitializing = True
        gMainSubmoduleOnPage = 0
        gEMFACID = ""
        TestProgram.MainForm.Show()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ADesignWorkbookBuildsTheTablesAndLoadsTheSheets()
        TestProgram.Run(
            Sub()
                ' The workbook gets a folder of its own: Mono's file dialog can hang closing on a folder of images.
                Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "calEEModDesign" & Guid.NewGuid().ToString("N"))).FullName
                Dim file As String = Path.Combine(folder, "Design.xls")
                ' The system, lookup and working tables are defined as the installed database has them.
                Dim defs = Sheet("TableName,FieldName,DataType,AllowNulls,ForceUnique,PrimaryKey")
                Dim cols As New DataTable
                queries.RunQuery("select TABLE_NAME, COLUMN_NAME, DATA_TYPE, CHARACTER_MAXIMUM_LENGTH, IS_NULLABLE from INFORMATION_SCHEMA.COLUMNS order by TABLE_NAME, ORDINAL_POSITION", cols)
                Dim sysTables = cols.Rows.Cast(Of DataRow).Select(Function(c) CStr(c(0))).Distinct().Where(Function(t) {"sys", "lkp", "clc"}.Contains(t.Substring(0, 3)) AndAlso t <> "sysSuccessfullyCreated").ToArray()
                For Each c As DataRow In cols.Rows
                    If sysTables.Contains(c(0)) Then defs.Rows.Add(c(0), c(1), c(2) & If(IsDBNull(c(3)), "", "(" & c(3) & ")"), If(c(4) = "YES", 1, 0), 0, 0)
                Next
                Dim installed = sysTables.Select(Function(t) Columns(t)).ToArray()
                Dim tables = {Nothing, defs,
                    Sheet("ConstructionPhaseType,DisplayOrder,Remark", "Demolition|1|x", "Grading|2|y"),
                    Sheet("ShortName,PollutantDisplayName,DisplayOrder", "ROG|Reactive Organic Gases (ROG)|1", "CO2E|CO2 Equivalent GHGs (CO2e)|2"),
                    Sheet("Season,SeasonName", "A|Annual", "S|Summer", "W|Winter"),
                    Sheet("DropDownTypeName,SourceTableName,FieldNameForValue,FieldNameForText,DDDisplayFormat,DefaultValueGrouping,DataFieldName1,IndexFieldName1", "PhaseType|lkpPhaseType|ConstructionPhaseType|ConstructionPhaseType|T50|Phase|PhaseType|ConstructionPhaseType", "Constant||||T|Constant||"),
                    Sheet("IndexName,IndexedTableName,IndexedField1,IndexedField2,IndexedField3,IndexedField4", "IX_PhaseName|tblConstructionPhase|PhaseName|||"),
                    Sheet("SubModuleID,ModuleName,SubModuleName,DataTableName,HelpFilePageNumber,RequiresPhase,HasChemicalCalculations,NextID",
                          "1|ProjectCharacteristics|Project Characteristics|tblProjectCharacteristics|1|0|0|1", "2|ProjectCharacteristics|Pollutants|tblPollutants|1|0|0|1", "3|Construction|Construction Phase|tblConstructionPhase|5|1|1|1", "4|LandUse|Land Use|tblLandUse|4|0|0|1"),
                    Sheet("SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,DataType,DropDownTypeName,DefaultMethodName,IsVisible,IsCalculatedField",
                          "1|LineID||0|I|||0|0", "1|ProjectName|Project Name|1|T100|||1|0", "1|OperationalYear|Operational Year|2|N||Constant=2025|1|0", "1|EMFAC_ID|EMFAC ID|4|T50|||0|0", "1|ConstructionPhaseStartDate|Start|3|Z||Constant=null|1|0",
                          "2|LineID||0|I|||0|0", "2|PollutantFullName|Pollutant|1|T100|||1|0", "2|PollutantName|Name|2|T20|||0|0",
                          "2|PollutantSelection|Selected|3|B|||1|0", "2|PollutantType|Type|4|T20|||1|0", "2|DisplayOrder|Order|5|I|||0|0",
                          "3|LineID||0|I|||0|0", "3|PhaseName|Phase Name|1|T50||PhaseType|1|0", "3|PhaseType|Phase Type|2|T50|PhaseType||1|0",
                          "3|NumDaysWeek|Days/Week|3|N||Constant=5|1|0", "3|PhaseStartDate|Start|4|X|||1|0", "3|PhaseEndDate|End|5|Z|||1|0", "3|PhaseNumber||6|I|||0|0",
                          "4|LineID||0|I|||0|0", "4|LandUseSubType|Land Use|1|T50|||1|0", "4|LandUseSquareFeet|Floor Surface Area|2|N||Constant=0|1|0", "4|BuildingSpaceSquareFeet|Building|3|N||Constant=0|1|0",
                          "4|GreenSpaceAllowEdit||4|B||Constant=0|0|0", "4|GreenSpaceSquareFeet|Green Space|5|N||Constant=0|1|0", "4|RecSwimmingAreaAllowEdit||6|B||Constant=0|0|0", "4|RecSwimmingAreaSquareFeet|Pool|7|N||Constant=0|1|0"),
                    Sheet("PhaseName,PhaseType,NumDaysWeek", "Site Grading|Grading|5"),
                    Sheet("PhaseName,ParkingLotAcreage", "Paving|1")} ' tblPaving is not loaded, and the import goes on past it.
                Dim names = {"", "SystemTableDefinition", "lkpPhaseType", "lkpPollutants", "lkpSeason", "sysDropDownType", "sysIndexes", "sysSubModule", "sysSubModuleFields", "tblConstructionPhase", "tblPaving"}
                ' The workbook is written with the types of the tables in the connected database.
                queries.RunQuery("create table SystemTableDefinition (TableName nvarchar(100), FieldName nvarchar(100), DataType nvarchar(100), AllowNulls int, ForceUnique int, PrimaryKey int)")
                Try
                    Assert.True(xl.CreateExcelFile(file, names, tables))
                Finally
                    queries.RunQuery("drop table SystemTableDefinition")
                End Try

                ' The installed database beside the exe is replaced by an empty file; the main window starts again on it.
                Dim beside As String = Path.Combine(Application.StartupPath, "CalEEMod.sdf")
                System.IO.File.Copy(beside, beside & ".keep", True)
                Try
                    System.IO.File.WriteAllBytes(beside, {})
                    TestProgram.FileToPick = file
                    TestProgram.Answer = "OK"
                    TestProgram.Messages.Clear()
                    StartAgain()
                    Assert.Contains(TestProgram.Messages, Function(m) m.Contains("Database is missing or corrupt.  Please select a definition file."))
                    Assert.Contains(TestProgram.Messages, Function(m) m.Contains("Import Complete"))
                    ' The lookup sheet's extra column is reported and skipped; its rows load.
                    Assert.Contains(TestProgram.Messages, Function(m) m.Contains("Could not find a place for column Remark in table lkpPhaseType."))
                    Assert.Equal(installed, sysTables.Select(Function(t) Columns(t)).ToArray())
                    Assert.Equal("LineID int,PhaseName nvarchar,PhaseType nvarchar,NumDaysWeek float,PhaseStartDate datetime,PhaseEndDate datetime,PhaseNumber int", Columns("tblConstructionPhase"))
                    Assert.Equal("LineID int,DefaultPhaseName nvarchar,DefaultNumDaysWeek float", Columns("defConstructionPhase"))
                    Assert.Equal("LineID int,PollutantFullName nvarchar,PollutantName nvarchar,PollutantSelection bit,PollutantType nvarchar,DisplayOrder int", Columns("tblPollutants"))
                    Assert.Contains("tblConstructionPhase=IX_PhaseName", Project.Rows("select TABLE_NAME, INDEX_NAME from INFORMATION_SCHEMA.INDEXES").Split(";"c))
                    Assert.Equal("A=Annual;S=Summer;W=Winter", Project.Rows("select Season, SeasonName from lkpSeason order by Season"))
                    Assert.Equal("Demolition=1;Grading=2", Project.Rows("select ConstructionPhaseType, DisplayOrder from lkpPhaseType order by DisplayOrder"))
                    ' The main window opens on the new database, its defaults recalculated: the phases follow the new phase types.
                    Assert.True(TestProgram.MainForm.Visible)
                    Assert.Equal("ModuleProjectCharacteristics", TestProgram.MainForm.Tab.SelectedTab.Name)
                    Assert.Equal("Demolition=5;Grading=5", Project.Rows("select PhaseName, NumDaysWeek from tblConstructionPhase order by PhaseNumber"))
                    ' Grouped fields share the group's lowest order (constants 999); pollutants become calculated fields and rows.
                    Assert.Equal("PhaseName=1;PhaseType=1;NumDaysWeek=999;ROG=;CO2E=", Project.Rows("select DataFieldName, DefaultGroupingOrder from sysSubModuleFields where SubModuleID=3 and GridFieldOrder between 1 and 3 order by IsCalculatedField, GridFieldOrder"))
                    Assert.Equal("ROG=Criteria;CO2E=GHG", Project.Rows("select PollutantName, PollutantType from tblPollutants order by LineID"))
                    Assert.Equal("3", Project.Rows("select Success from sysSuccessfullyCreated"))
                Finally
                    System.IO.File.Copy(beside & ".keep", beside, True)
                    System.IO.File.Delete(beside & ".keep")
                    StartAgain()
                End Try
            End Sub)
    End Sub
End Class
