Imports System.Data.SqlServerCe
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

    Private Shared Function Query(sql As String) As String
        Dim t As New DataTable
        queries.RunQuery(sql, t)
        Return String.Join(";", t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
    End Function

    Private Shared Function Columns(table As String) As String
        Dim t As New DataTable
        queries.RunQuery("select TABLE_NAME, COLUMN_NAME, DATA_TYPE from INFORMATION_SCHEMA.COLUMNS order by TABLE_NAME, ORDINAL_POSITION", t)
        Return String.Join(",", From r In t.Rows.Cast(Of DataRow)() Where r(0) = table Select r(1) & " " & r(2))
    End Function

    ''' <summary>Points the program's connection at a database file as InitializeDB does, creating the file first if asked.</summary>
    Private Shared Sub Connect(file As String, Optional create As Boolean = False)
        conn.Close()
        conn.ConnectionString = String.Format(CalEEMod.My.MySettings.Default.CalEEModConnectionString, file)
        If create Then Call New SqlCeEngine With {.LocalConnectionString = conn.ConnectionString}.CreateDatabase()
        conn.Open()
    End Sub

    <Fact>
    Public Sub ADesignWorkbookBuildsTheTablesAndLoadsTheSheets()
        TestProgram.Run(
            Sub()
                ' The workbook gets a folder of its own: Mono's file dialog can hang closing on a folder of images.
                Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "calEEModDesign" & Guid.NewGuid().ToString("N"))).FullName
                Dim file As String = Path.Combine(folder, "Design.xls")
                Dim sysTables = {"sysDropDownType", "sysIndexes", "sysSubModule", "sysSubModuleFields", "lkpPhaseType", "lkpPollutants", "lkpSeason"}
                ' The system and lookup tables are defined as the installed database has them.
                Dim defs = Sheet("TableName,FieldName,DataType,AllowNulls,ForceUnique,PrimaryKey")
                Dim cols As New DataTable
                queries.RunQuery("select TABLE_NAME, COLUMN_NAME, DATA_TYPE, CHARACTER_MAXIMUM_LENGTH, IS_NULLABLE from INFORMATION_SCHEMA.COLUMNS order by TABLE_NAME, ORDINAL_POSITION", cols)
                For Each c As DataRow In cols.Rows
                    If sysTables.Contains(c(0)) Then defs.Rows.Add(c(0), c(1), c(2) & If(IsDBNull(c(3)), "", "(" & c(3) & ")"), If(c(4) = "YES", 1, 0), 0, 0)
                Next
                Dim installed = sysTables.Select(Function(t) Columns(t)).ToArray()
                Dim tables = {Nothing, defs,
                    Sheet("ConstructionPhaseType,DisplayOrder,Remark", "Demolition|1|x", "Grading|2|y"),
                    Sheet("ShortName,PollutantDisplayName,DisplayOrder", "ROG|Reactive Organic Gases (ROG)|1", "CO2E|CO2 Equivalent GHGs (CO2e)|2"),
                    Sheet("Season,SeasonName", "A|Annual", "S|Summer", "W|Winter"),
                    Sheet("DropDownTypeName,SourceTableName,FieldNameForValue,FieldNameForText,DefaultValueGrouping", "PhaseType|lkpPhaseType|ConstructionPhaseType|ConstructionPhaseType|Phase"),
                    Sheet("IndexName,IndexedTableName,IndexedField1,IndexedField2,IndexedField3,IndexedField4", "IX_PhaseName|tblConstructionPhase|PhaseName|||"),
                    Sheet("SubModuleID,ModuleName,SubModuleName,DataTableName,HelpFilePageNumber,HasChemicalCalculations,NextID",
                          "1|Project|Project Characteristics|tblProjectCharacteristics|1|0|1", "2|Project|Pollutants|tblPollutants|1|0|1", "3|Construction|Construction Phase|tblConstructionPhase|5|1|1"),
                    Sheet("SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,DataType,DropDownTypeName,DefaultMethodName,IsVisible,IsCalculatedField",
                          "1|LineID||0|I|||0|0", "1|ProjectName|Project Name|1|T100|||1|0",
                          "2|LineID||0|I|||0|0", "2|PollutantFullName|Pollutant|1|T100|||1|0", "2|PollutantName|Name|2|T20|||0|0",
                          "2|PollutantSelection|Selected|3|B|||1|0", "2|PollutantType|Type|4|T20|||1|0", "2|DisplayOrder|Order|5|I|||0|0",
                          "3|LineID||0|I|||0|0", "3|PhaseName|Phase Name|1|T50||PhaseType|1|0", "3|PhaseType|Phase Type|2|T50|PhaseType||1|0",
                          "3|NumDaysWeek|Days/Week|3|N||Constant=5|1|0", "3|PhaseStartDate|Start|4|X|||1|0", "3|PhaseEndDate|End|5|Z|||1|0", "3|PhaseNumber||6|I|||0|0"),
                    Sheet("PhaseName,PhaseType,NumDaysWeek", "Site Grading|Grading|5")}
                Dim names = {"", "SystemTableDefinition", "lkpPhaseType", "lkpPollutants", "lkpSeason", "sysDropDownType", "sysIndexes", "sysSubModule", "sysSubModuleFields", "tblConstructionPhase"}
                ' The workbook is written with the types of the tables in the connected database.
                queries.RunQuery("create table SystemTableDefinition (TableName nvarchar(100), FieldName nvarchar(100), DataType nvarchar(100), AllowNulls int, ForceUnique int, PrimaryKey int)")
                Try
                    Assert.True(xl.CreateExcelFile(file, names, tables))
                Finally
                    queries.RunQuery("drop table SystemTableDefinition")
                End Try

                ' At start-up the main window is not shown yet; shown, it would paint from the unfinished database.
                TestProgram.MainForm.Hide()
                Try
                    Connect(Path.ChangeExtension(file, ".sdf"), True)
                    TestProgram.FileToPick = file
                    TestProgram.Answer = "OK"
                    TestProgram.MainForm.OpenFileDialog.InitialDirectory = folder
                    TestProgram.MainForm.OpenFileDialog.ShowDialog()
                    TestProgram.Messages.Clear()
                    Assert.True(filehandling.CreateDBFromDesignDocument())
                    Assert.Contains(TestProgram.Messages, Function(m) m.Contains("Import Complete"))
                    ' The lookup sheet's extra column is reported and skipped; its rows load.
                    Assert.Contains(TestProgram.Messages, Function(m) m.Contains("Could not find a place for column Remark in table lkpPhaseType."))
                    Assert.Equal(installed, sysTables.Select(Function(t) Columns(t)).ToArray())
                    Assert.Equal("LineID int,PhaseName nvarchar,PhaseType nvarchar,NumDaysWeek float,PhaseStartDate datetime,PhaseEndDate datetime,PhaseNumber int", Columns("tblConstructionPhase"))
                    Assert.Equal("LineID int,DefaultPhaseName nvarchar,DefaultNumDaysWeek float", Columns("defConstructionPhase"))
                    Assert.Equal("LineID int,PollutantFullName nvarchar,PollutantName nvarchar,PollutantSelection bit,PollutantType nvarchar,DisplayOrder int", Columns("tblPollutants"))
                    Assert.Contains("tblConstructionPhase|IX_PhaseName", Query("select TABLE_NAME, INDEX_NAME from INFORMATION_SCHEMA.INDEXES").Split(";"c))
                    Assert.Equal("A|Annual;S|Summer;W|Winter", Query("select Season, SeasonName from lkpSeason order by Season"))
                    Assert.Equal("Demolition|1;Grading|2", Query("select ConstructionPhaseType, DisplayOrder from lkpPhaseType order by DisplayOrder"))
                    Assert.Equal("1|Site Grading|5|2", Query("select LineID, PhaseName, NumDaysWeek, NextID from tblConstructionPhase, sysSubModule where SubModuleID=3"))
                    ' Grouped fields share the group's lowest order; pollutants become calculated fields and rows.
                    Assert.Equal("PhaseName|1;PhaseType|1;NumDaysWeek|3;ROG|;CO2E|", Query("select DataFieldName, DefaultGroupingOrder from sysSubModuleFields where SubModuleID=3 and GridFieldOrder between 1 and 3 order by IsCalculatedField, GridFieldOrder"))
                    Assert.Equal("ROG|Criteria;CO2E|GHG", Query("select PollutantName, PollutantType from tblPollutants order by LineID"))
                    Assert.Equal("1", Query("select Success from sysSuccessfullyCreated"))
                Finally
                    Connect(UserFileDirectory + Database_File_Name)
                    InitializeGlobals()
                    TestProgram.MainForm.Show()
                End Try
            End Sub)
    End Sub
End Class
