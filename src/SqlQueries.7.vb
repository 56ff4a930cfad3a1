' Keeps the construction phase and lookup tables in step through dynamically built SQL: it
' renumbers phases, chains phase start and end dates, reseeds the pollutant and default phase
' tables, and builds the shared lists that track cascading dropdown fields and fields excluded
' from highlighting. Phase end dates are not computed in .NET; a shared SQL expression template
' has its placeholders replaced and is run as a one-row select. Each phase then starts the day
' after the previous phase's end, so the rows must be read in display order. Several methods read
' or write shared module state, including the current phase name, the submodule array and the
' cascade tracking arrays.
Imports Breeze.Framework
Imports SQ = ModGlobals.SharedQueryMethods
Imports ObvotoLogic.Logic
Imports System.Data.Sql
Imports System.Data.SqlTypes
Imports CalEEMod.Logic.Motor_Vehicle
Imports System.Data.SqlClient
Imports CalEEMod.Logic.Conditions
Imports System.Data.OleDb
Imports CalEEMod.Logic

Partial Public Class SqlQueries

    ''' <summary>
    ''' One-based list of field names that have no default method, filled once on the first call to
    ''' PutFieldInCascadeList and then kept; element 0 is left unused.
    ''' </summary>
    Private gCascadeFieldList As String()

    ''' <summary>
    ''' Gives every phase a PhaseNumber from 1 upward, in order of start date, then display order,
    ''' then LineID. It also keeps the current phase name valid.
    ''' </summary>
    Friend Sub AssignPhaseNumbers()
        Dim bPhaseNameFound As Boolean
        Dim lPhaseNumber As Long
        Dim sFirstPhaseInList As String

        Dim SubSet1 As System.Data.DataTable
        Dim SQLstring As String

        SubSet1 = New System.Data.DataTable
        'construction data
        SQLstring = "select LineID,PhaseName from tblConstructionPhase" & _
                   " left join lkpPhaseType on lkpPhaseType.ConstructionPhaseType=tblConstructionPhase.PhaseType" & _
                   " order by PhaseStartDate,DisplayOrder,LineID"
        queries.RunQuery(SQLstring, SubSet1)

        'set all phase numbers to the line id number order so they're non-zero 
        lPhaseNumber = 0
        sFirstPhaseInList = ""
        For Each dRow As DataRow In SubSet1.Rows
            lPhaseNumber = lPhaseNumber + 1
            SQLstring = "update tblConstructionPhase set PhaseNumber=" & lPhaseNumber & " where LineID=" & dRow("LineID")
            queries.RunQuery(SQLstring)

            ' The first row's name is remembered as the fallback current phase.
            If sFirstPhaseInList = "" Then
                sFirstPhaseInList = Globals.DbValueToString(dRow("PhaseName"))
            End If

            'see if the phase we were on before is still in the list...
            If gPhaseName = Globals.DbValueToString(dRow("PhaseName")) And gPhaseName <> "" Then
                bPhaseNameFound = True
            End If
        Next dRow

        'If we didn't find the phase we were on before, then we want to reset the current phase
        if not bPhaseNameFound then
            gPhaseName = sFirstPhaseInList
        End If

    End Sub

    ''' <summary>
    ''' Lays out phases back to back from beginDate, in display order, using each phase's default
    ''' days-per-week and default duration. It writes the result to both the working columns and the
    ''' default date columns.
    ''' </summary>
    Friend Sub AssignDefaultPhaseDatesByBeginDate(ByVal beginDate As Date)
        Dim tBeginAllDate As DateTime
        Dim dRow1 As DataRow
        Dim SubSet1 As System.Data.DataTable, SubSet2 As System.Data.DataTable, SQLstring As String
        Dim iDefaultNumDays As String, iDefaultNumDaysWeek As String, z As String
        Dim tBeginDate As String
        Dim tEndDate As String


        SubSet1 = New System.Data.DataTable
        SubSet2 = New System.Data.DataTable
        'construction data
        SQLstring = "select  *" & _
                    " from   tblConstructionPhase" & _
                    " left join defConstructionPhase on " & _
                    " tblConstructionPhase.LineID=defConstructionPhase.LineID" & _
                    "   left join lkpPhaseType on lkpPhaseType.ConstructionPhaseType=tblConstructionPhase.PhaseType" & _
                    " order by lkpPhaseType.DisplayOrder"
        queries.RunQuery(SQLstring, SubSet1)

        ' Holds the unquoted yyyy/MM/dd date at the start of each pass; inside the Else branch it
        ' is turned into a quoted SQL literal.
        tBeginDate = beginDate.ToString("yyyy/MM/dd")

        For Each dRow1 In SubSet1.Rows
            ' Once a phase has produced no end date, this branch is taken for every later phase,
            ' so they all get null dates.
            If tBeginDate = "" Then
                tEndDate = ""
            Else
                ' tBeginDate now holds the quoted literal, and both updates below reuse it as is.
                tBeginDate = IIf(tBeginDate = "", "null", "'" & CDate(tBeginDate).ToString("yyyy/MM/dd") & "'")

                ' A blank, non-numeric or zero default becomes SQL null, because Val returns 0 for
                ' all of those.
                iDefaultNumDaysWeek = IIf(Microsoft.VisualBasic.Val(Globals.DbValueToString(dRow1("DefaultNumDaysWeek"))) = 0, "null", Globals.DbValueToString(dRow1("DefaultNumDaysWeek")))

                iDefaultNumDays = IIf(Microsoft.VisualBasic.Val(Globals.DbValueToString(dRow1("DefaultNumDays"))) = 0, "null", Globals.DbValueToString(dRow1("DefaultNumDays")))

                ' The template is filled by plain text replacement; the values are placed straight
                ' into the SQL text.
                z = WeekdaySensitiveEndDateCalcString
                z = Replace(z, "[PhaseStartDate]", tBeginDate)
                z = Replace(z, "[NumDaysWeek]", iDefaultNumDaysWeek)
                z = Replace(z, "[NumDaysPhase]", iDefaultNumDays)

                ' Selecting from a one-row derived table lets the database evaluate the date
                ' expression and return it as a single PhaseEndDate value.
                SQLstring = "select " & z & " as PhaseEndDate from (select 0 as junk) as q"
                queries.RunQuery(SQLstring, SubSet2)

                ' A null result from the expression leaves tEndDate empty, which ends the date
                ' chain for the remaining phases.
                If Not String.IsNullOrEmpty(Globals.DbValueToString(SubSet2.Rows(0)("PhaseEndDate"))) Then
                    tEndDate = CDate(SubSet2.Rows(0)("PhaseEndDate")).ToString("yyyy/MM/dd")
                 Else
                    tEndDate = ""
                End If

            End If
            '/default
            SQLstring = String.Format("update tblConstructionPhase set PhaseStartDate={0},PhaseEndDate={1},NumDaysWeek={2},NumDays={3}  where lineid={4}", IIf(tBeginDate = "", "null", tBeginDate), IIf(tEndDate = "", "null", "'" & tEndDate & "'"), iDefaultNumDaysWeek, iDefaultNumDays, dRow1("LineID"))
            queries.RunQuery(SQLstring)

            SQLstring = String.Format("update defConstructionPhase set DefaultPhaseStartDate={0},DefaultPhaseEndDate= {1} where lineid={2}", IIf(tBeginDate = "", "null", tBeginDate), IIf(tEndDate = "", "null", "'" & tEndDate & "'"), dRow1("LineID"))
            queries.RunQuery(SQLstring)

            'get next start date
            If tEndDate = "" Then
                tBeginDate = ""
            Else
                tBeginAllDate = DateAdd("d", 1, tEndDate)

                tBeginDate = tBeginAllDate.ToString("yyyy/MM/dd")
            End If
        Next
        '/default

    End Sub

    ''' <summary>
    ''' Recomputes start and end dates for every phase after the first, in display order, keeping
    ''' the stored NumDaysWeek and NumDays. Nothing happens unless there are at least two phases.
    ''' </summary>
    Friend Sub ApplyRollingCallendarForPhase()
        Dim SubSet1 As New System.Data.DataTable, SubSet2 As New System.Data.DataTable, SQLstring As String

        Dim PhaseStartDate As String
        Dim dRow1 As DataRow
        Dim tEndDate As String
        Dim z As String
        Dim x As Integer

        SQLstring =
            "select * from tblConstructionPhase" &
            " left join lkpPhaseType on lkpPhaseType.ConstructionPhaseType=tblConstructionPhase.PhaseType" &
            " order by lkpPhaseType.DisplayOrder"

        queries.RunQuery(SQLstring, SubSet1)

        If SubSet1.Rows.Count > 1 Then
            ' The chain begins from the first row's stored start date. Row 0 itself is never
            ' updated, and the loop starts at index 1.
            PhaseStartDate = CDate(SubSet1.Rows(0)("PhaseStartDate")).ToString("yyyy/MM/dd")
            For x = 1 To SubSet1.Rows.Count - 1
                dRow1 = SubSet1.Rows(x)
                If PhaseStartDate = "" Then
                    tEndDate = ""
                Else
                    'figure out endate on the fly (else where in the code)
                    z = WeekdaySensitiveEndDateCalcString
                    z = Replace(z, "[PhaseStartDate]",
                                IIf(PhaseStartDate = "", "null", "'" & CDate(PhaseStartDate).ToString("yyyy/MM/dd") & "'"))
                    ' Zero or blank day counts are passed to the template as null, the same way as
                    ' in AssignDefaultPhaseDatesByBeginDate.
                    z = Replace(z, "[NumDaysWeek]",
                                IIf(Microsoft.VisualBasic.Val(
                                    Globals.DbValueToString(dRow1("NumDaysWeek"))) = 0, "null",
                                    Globals.DbValueToString(dRow1("NumDaysWeek"))))
                    z = Replace(z, "[NumDaysPhase]",
                                IIf(Microsoft.VisualBasic.Val(Globals.DbValueToString(dRow1("NumDays"))) = 0, "null",
                                    Globals.DbValueToString(dRow1("NumDays"))))

                    SQLstring = "select " & z & " as PhaseEndDate from (select 0 as junk) as q"
                    queries.RunQuery(SQLstring, SubSet2)
                    If Not String.IsNullOrEmpty(Globals.DbValueToString(SubSet2.Rows(0)("PhaseEndDate"))) Then
                        tEndDate = CDate(SubSet2.Rows(0)("PhaseEndDate")).ToString("yyyy/MM/dd")
                    Else
                        tEndDate = ""
                    End If
                End If

                SQLstring = "update tblConstructionPhase set " &
                            "PhaseStartDate=" &
                            IIf(PhaseStartDate = "", "null", "'" & PhaseStartDate & "'") & "," &
                            "PhaseEndDate=" & IIf(tEndDate = "", "null", "'" & tEndDate & "'") & " " &
                            "where lineid=" & dRow1("LineID")
                queries.RunQuery(SQLstring)
                ' An empty end date empties the start for every later row, so those rows are
                ' written with null dates.
                If tEndDate = "" Then
                    PhaseStartDate = ""
                Else
                    PhaseStartDate = DateAdd("d", 1, tEndDate).ToString("yyyy/MM/dd")
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Maps each phase type to its display order, read from the lookup table. Dictionary.Add throws
    ''' if a phase type appears twice.
    ''' </summary>
    Public Function GetPhaseDisplayOrders() As Dictionary(Of String, Integer)

        Dim query = "select * from lkpPhaseType"
        Dim dt = New DataTable
        RunQuery(query, dt)

        Dim result = New Dictionary(Of String, Integer)

        ' row is late bound here, so the key and value are converted from the column values at run
        ' time.
        For Each row In dt.Rows
            result.Add(row("ConstructionPhaseType"), row("DisplayOrder"))
        Next

        Return result
    End Function

    ''' <summary>
    ''' Returns the project's construction start date with any time part removed. A fixed fallback
    ''' date is returned when no non-null value is stored.
    ''' </summary>
    Friend Function GetConstructionStartDate() As Date

        Dim SubSet1 As System.Data.DataTable
        Dim SQLstring As String
        Dim dRow1 As Object

        'Local variable
        Dim sDateTemp As Date
        Dim StartDate As New System.DateTime(2009, 4, 1)

        SubSet1 = New System.Data.DataTable

        SQLstring = "SELECT ConstructionPhaseStartDate FROM tblProjectCharacteristics"
        queries.RunQuery(SQLstring, SubSet1)

        If SubSet1.Rows.Count > 0 Then
            ' Every row is visited, so if several rows hold dates, the last non-null one wins.
            For Each dRow1 In SubSet1.Rows
                If Not IsDBNull(dRow1("ConstructionPhaseStartDate")) Then

                    If Not IsNothing(dRow1("ConstructionPhaseStartDate")) Then
                        sDateTemp = dRow1("ConstructionPhaseStartDate")
                        ' want to strip off the time portion of the date just in case there is a time portion.
                        StartDate = New System.DateTime(sDateTemp.Year, sDateTemp.Month, sDateTemp.Day)
                    End If

                End If
            Next
        End If

        Return StartDate

    End Function

    ''' <summary>
    ''' Moves forward by NumberOfBusinessDays weekdays and never returns a Saturday or Sunday. For
    ''' example, Friday plus 3 steps Saturday, then Tuesday, then Wednesday. Monday plus 5 ends on
    ''' Saturday and is then moved to the following Monday.
    ''' </summary>
    Public Function CalculateBusinessDaysFromInputDate(ByVal StartDate As DateTime,
                                                       ByVal NumberOfBusinessDays As Integer) As DateTime

        ' A weekend start already skips ahead to Tuesday on its first step, so one day is taken
        ' off. For example, Saturday plus 2 becomes a single step, which gives Tuesday.
        If StartDate.DayOfWeek = DayOfWeek.Saturday Or StartDate.DayOfWeek = DayOfWeek.Sunday Then
            NumberOfBusinessDays = NumberOfBusinessDays - 1 'To take back the weekend day as it's included in ("i") For Loop iteration.
        End If
        ' With zero or a negative count the loop does not run; only the weekend roll-forward below
        ' applies, so a Sunday with 1 returns Monday.
        For I = 1 To NumberOfBusinessDays
            Select Case StartDate.DayOfWeek
                Case Is = DayOfWeek.Sunday
                    StartDate = StartDate.AddDays(2)
                Case DayOfWeek.Monday, DayOfWeek.Tuesday, DayOfWeek.Wednesday, DayOfWeek.Thursday, DayOfWeek.Friday
                    StartDate = StartDate.AddDays(1)
                Case DayOfWeek.Saturday
                    StartDate = StartDate.AddDays(3)
            End Select
        Next
        ' Covers a Friday step that lands on Saturday, and a start that never moved.
        If StartDate.DayOfWeek = DayOfWeek.Saturday Then
            StartDate = StartDate.AddDays(2)
        ElseIf StartDate.DayOfWeek = DayOfWeek.Sunday Then
            StartDate = StartDate.AddDays(1)
        End If
        Return StartDate

    End Function


    ''' <summary>
    ''' Rebuilds tblPollutants from the full chemical list, one row per chemical, all selected. GHG
    ''' and Criteria are assigned by name.
    ''' </summary>
    Friend Sub FillPollutantTable()
        Dim chemName As String()
        Dim chemName2 As String()
        ' Both arrays are read from index 1 upward; the second holds full names and the first
        ' holds short names used for the GHG check.
        Call GetFullChemList(chemName, chemName2)

        Dim lSubModuleNum As Long
        ' Finds the submodule entry for tblPollutants so its ID counter can be advanced.
        For lSubModuleNum = 1 To UBound(gSubModule)
            If gSubModule(lSubModuleNum).DataTableName = "tblPollutants" Then
                Exit For
            End If
        Next
        If lSubModuleNum > UBound(gSubModule) Then MsgBox("error 0b3d12b5038e403faa0441ab8d7bb2f9")
        Dim SQLstring As String
        Dim x As Integer
        SQLstring = "delete from tblPollutants"
        queries.RunQuery(SQLstring)
        ' The counter is advanced by one more than the highest LineID inserted below, because
        ' LineIDs run from 1 to UBound(chemName).
        queries.IncrementTableID(gSubModule(lSubModuleNum), UBound(chemName) + 1)

        For x = 1 To UBound(chemName)
            ' Single quotes are doubled so that names stay valid SQL string literals. Only CO2E,
            ' CH4, CO2 and N2O are tagged GHG.
            SQLstring = "insert into tblPollutants (LineID,PollutantFullName,PollutantName,PollutantSelection,PollutantType,DisplayOrder) select " &
                        x & ",'" & Replace(chemName2(x), "'", "''") & "','" & Replace(chemName(x), "'", "''") & "',1," & IIf(chemName(x) = "CO2E" Or chemName(x) = "CH4" Or chemName(x) = "CO2" Or chemName(x) = "N2O", "'GHG'", "'Criteria'") & "," & x
            queries.RunQuery(SQLstring)
        Next

    End Sub

    ''' <summary>
    ''' Replaces all construction phases with one phase for each distinct phase type in the
    ''' equipment list. Each phase is named after its type, set to 5 days a week and given a fixed
    ''' literal start date.
    ''' </summary>
    Friend Sub FillDefaultPhaseSequence()
        Dim sub1 As New DataTable
        Dim SQLstring = "select distinct PhaseType, PhaseType as PhaseName from lkpEquipList"
        queries.RunQuery(SQLstring, sub1)

        Dim lSubModuleNum As Long
        For lSubModuleNum = 1 To UBound(gSubModule)
            If gSubModule(lSubModuleNum).DataTableName = "tblConstructionPhase" Then
                Exit For
            End If
        Next
        If lSubModuleNum > UBound(gSubModule) Then MsgBox("error c5238154e46446f69d9e75c946f46511")

        SQLstring = "delete from tblConstructionPhase"
        queries.RunQuery(SQLstring)
        Dim lPhaseNumber As Long = 0

        ' LineID and PhaseNumber both count up from 1 in the order the distinct query returns.
        For Each thisrow As DataRow In sub1.Rows
            lPhaseNumber = lPhaseNumber + 1
            SQLstring = "insert into tblConstructionPhase (LineID,PhaseNumber,PhaseType,PhaseName,NumDaysWeek,PhaseStartDate) values (" _
                        & lPhaseNumber & "," & lPhaseNumber & ",'" _
                        & Replace(thisrow("PhaseType"), "'", "''") & "','" _
                        & Replace(thisrow("PhaseType"), "'", "''") & "',5,'1/2/2011')"
            queries.RunQuery(SQLstring)
        Next
        ' The ID counter is advanced by one more than the number of phases inserted.
        queries.IncrementTableID(gSubModule(lSubModuleNum), lPhaseNumber + 1)

    End Sub

    ''' <summary>
    ''' Records a field in the cascade tracking array together with the fields it is still waiting
    ''' on. If the field is already tracked, it is instead removed from every other field's waiting
    ''' list.
    ''' </summary>
    Friend Sub PutFieldInCascadeList(ByVal fieldname As String, ByVal SubModule As Globals.udtSubModuleInfo, ByVal cell As System.Windows.Forms.DataGridViewCell, ByVal ctl As Windows.Forms.Control)
        Dim x As Long, xx As Long, xxx As Long

        Dim sub1 As New DataTable, SQLstring As String

        ' The list of fields without a default method is loaded only on the first call; later
        ' calls reuse it.
        If gCascadeFieldList Is Nothing Then

            x = 0
            ' get a list of the datafieldnames for the subtable that are dropdown types. The gCascadeFieldList array will be used to exclude those from the "waitingonfieldlist" we make subsequently.
            SQLstring = "select DataFieldName from sysSubModuleFields where coalesce(DefaultMethodName,'')='' order by SubModuleID,GridFieldOrder"
            queries.RunQuery(SQLstring, sub1)
            ReDim gCascadeFieldList(sub1.Rows.Count)

            For Each thisrow As DataRow In sub1.Rows
                x = x + 1
                gCascadeFieldList(x) = thisrow("datafieldname")
            Next


        End If

        ' see if the field was already added to the list
        For x = 1 To UBound(gCascadeFieldTracking)
            If gCascadeFieldTracking(x).fieldname = fieldname Then
                Exit For
            End If
        Next
        If x <= UBound(gCascadeFieldTracking) Then

            'delete the field from this list because it's done already.
            For xxx = 1 To UBound(gCascadeFieldTracking)
                ' Waiting lists are strings such as ",[A],[B]", so a finished field is removed by
                ' deleting its ",[name]" token.
                gCascadeFieldTracking(xxx).waitingonfieldlist = Replace(gCascadeFieldTracking(xxx).waitingonfieldlist, ",[" & fieldname & "]", "")
            Next


        Else

            SQLstring = ""
            ' Builds the column list datafieldname1 through datafieldname7, which are the related
            ' fields of the field's dropdown type.
            For x = 1 To 7
                SQLstring = SQLstring & ",datafieldname" & x
            Next
            SQLstring = "select DefaultValueGrouping" & SQLstring & " from sysSubModuleFields as smf inner join sysDropDownType on sysDropDownType.DropDownTypeName = smf.DefaultMethodName where DataFieldName='" & Replace(fieldname, "'", "''") & "'"
            queries.RunQuery(SQLstring, sub1)

            ' A field whose default method does not match any dropdown type gets no tracking
            ' entry.
            If sub1.Rows.Count > 0 Then
                x = UBound(gCascadeFieldTracking) + 1

                ReDim Preserve gCascadeFieldTracking(x)

                gCascadeFieldTracking(x).fieldname = fieldname
                gCascadeFieldTracking(x).submodule = SubModule
                gCascadeFieldTracking(x).cell = cell
                gCascadeFieldTracking(x).ctl = ctl
            End If

            For Each thisrow As DataRow In sub1.Rows
                gCascadeFieldTracking(x).defaultvaluegrouping = DbValueToString(thisrow("DefaultValueGrouping"))

                For xx = 1 To 7
                    ' Blank related fields are skipped, and so is the field itself, so a field
                    ' never waits on itself.
                    If DbValueToString((thisrow("datafieldname" & xx))) <> "" And DbValueToString((thisrow("datafieldname" & xx))) <> fieldname Then
                        'child fields
                        If InStr(1, gCascadeListProcessed & ",", "," & thisrow("datafieldname" & xx) & ",") = 0 Then
                            gCascadeFieldTracking(x).waitingonfieldlist = gCascadeFieldTracking(x).waitingonfieldlist & ",[" & thisrow("datafieldname" & xx) & "]"
                        End If
                    End If
                Next xx


                ' Fields that share the same non-empty grouping stop waiting on each other, and
                ' the removal goes both ways.
                For xx = 1 To UBound(gCascadeFieldTracking)
                    If gCascadeFieldTracking(xx).defaultvaluegrouping = gCascadeFieldTracking(x).defaultvaluegrouping And x <> xx And gCascadeFieldTracking(x).defaultvaluegrouping <> "" Then
                        gCascadeFieldTracking(x).waitingonfieldlist = Replace(gCascadeFieldTracking(x).waitingonfieldlist, ",[" & gCascadeFieldTracking(xx).fieldname & "]", "")
                        gCascadeFieldTracking(xx).waitingonfieldlist = Replace(gCascadeFieldTracking(xx).waitingonfieldlist, ",[" & gCascadeFieldTracking(x).fieldname & "]", "")
                    End If
                Next xx


                ' Fields without a default method are removed from the waiting list, so only
                ' fields driven by a dropdown remain.
                For xx = 1 To UBound(gCascadeFieldList)
                    gCascadeFieldTracking(x).waitingonfieldlist = Replace(gCascadeFieldTracking(x).waitingonfieldlist, ",[" & gCascadeFieldList(xx) & "]", "")
                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the one-based gDontHighlightList from fields that have a default method and have
    ''' HighlightMismatches set to 0; element 0 is left unused.
    ''' </summary>
    Friend Sub GetListOfNonHighlightableFields()
        Dim x As Long
        Dim sub1 As New DataTable, SQLstring As String
        SQLstring = "select DataFieldName from sysSubModuleFields where HighlightMismatches=0 and coalesce(DefaultMethodName,'')<>''"
        queries.RunQuery(SQLstring, sub1)
        ReDim gDontHighlightList(sub1.Rows.Count)
        x = 0
        For Each thisrow As DataRow In sub1.Rows
            x = x + 1
            gDontHighlightList(x) = thisrow("datafieldname")
        Next
    End Sub


End Class
