' Recalculates emissions and rebuilds their summary tables for one submodule, phase and season, or
' for the whole project when SubModuleID is 0. ReTotalEmissions deletes the matching rows from
' clcEmissionsByPhase and clcEmissionsTotals. It then sums clcEmissionsDetail by phase, sums those
' by season and year, and adds grand totals under SubModuleID 0 along with season totals under
' EmissionsYear 0. RecalculateEmissions works out the phase years and then calls CalculateTable
' for every submodule that has chemical calculations, or for the one given. Both drive frmMain's
' progress bar and wait cursor, and each totaling step reads the rows the step before it wrote.
Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe
Imports System.Math
Partial Public Class Calculations

    'Retotal the emissions of the specified submodule.  Also update any affected total tables.
    Friend Sub ReTotalEmissions(ByVal SubModule As udtSubModuleInfo, ByVal PhaseName As String, ByVal Season As String)

        Dim ChemList() As String
        Dim x() As String
        Dim CList As String
        Dim Filter1 As String

        Dim PhaseFilter1 As String
        Dim PhaseFilter2 As String
        Dim SeasonFilter1 As String
        Dim SeasonFilter2 As String
        Dim SQL As String

        'Display wait box
        frmMain.ProgressBar1.Visible = True
        With frmMain
            ' Four steps are added to the existing maximum rather than set, so this routine's
            ' stages extend whatever range a caller already set on the bar.
            .ProgressBar1.Maximum = .ProgressBar1.Maximum + 4
            .ProgressBar1.Value = .ProgressBar1.Value + 1
            .lblWaitMessage.Text = "Totaling Emissions"
            .lblWaitMessage.Refresh()
            .Refresh()
        End With
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' An empty filter means no condition. Otherwise the returned text is appended straight
        ' after "=", so it must already be a valid SQL value.
        PhaseFilter1 = queries.GetPhaseFilter(SubModule, PhaseName, False)
        SeasonFilter1 = queries.GetSeasonFilter(SubModule, Season, False)

        Filter1 = ""

        ' A SubModuleID of 0 adds no submodule condition, so every submodule is retotaled.
        If SubModule.SubModuleID <> 0 Then
            Filter1 = Filter1 & "and submoduleid=" & SubModule.SubModuleID & " "
        End If
        If SeasonFilter1 <> "" Then
            Filter1 = Filter1 & "and season=" & SeasonFilter1 & " "
        End If
        ' This snapshot is taken before the phase condition is added, because clcEmissionsTotals
        ' has no PhaseName. Its rows must be rebuilt from every phase of the submodule and season.
        PhaseFilter2 = Filter1
        If PhaseFilter1 <> "" Then
            Filter1 = Filter1 & "and phasename=" & PhaseFilter1 & " "
        End If
        If Filter1 <> "" Then
            ' Mid from position 5 strips the leading "and ", so "and submoduleid=5 " becomes
            ' "where (submoduleid=5) ".
            Filter1 = "where (" & Mid(Filter1, 5) & ") "
        End If
        If PhaseFilter2 <> "" Then
            PhaseFilter2 = "where (" & Mid(PhaseFilter2, 5) & ") "
        End If

        SQL = "delete from clcEmissionsByPhase " & Filter1
        queries.RunQuery(SQL, Nothing)

        ' The OR also removes the old grand-total rows, which are always rebuilt below. With no
        ' filter at all, the whole table is emptied.
        SQL = "delete from clcEmissionsTotals " & IIf(PhaseFilter2 = "", "", PhaseFilter2 & "or SubModuleID=0")
        queries.RunQuery(SQL, Nothing)

        'Get current list of chemicals to be calculated
        Call GetFullChemList(ChemList, x)
        'Create a comma separated list of chemicals to be calculated
        CList = Mid(Join(ChemList, "],["), 3) & "]"

        'Total emissions for each phase
        With frmMain
            .ProgressBar1.Value = .ProgressBar1.Value + 1
            .lblWaitMessage.Text = "Totaling Emissions by Phase"
            .lblWaitMessage.Refresh()
        End With
        ' Filter1 still holds the same submodule, season and phase conditions used by the delete above.

        SQL = "insert into clcEmissionsByPhase (SubModuleID,PhaseName,Season,EmissionsYear," & CList & ") select SubModuleID,PhaseName,Season,EmissionsYear," & Replace(Replace(CList, "[", "sum([", 1, -1, CompareMethod.Binary), "]", "])", 1, -1, CompareMethod.Binary) & " from clcEmissionsDetail " & Filter1 & "group by SubModuleID,PhaseName,Season,EmissionsYear"
        ' ChemList's first element is expected to be empty, since Mid from 3 drops the leading
        ' "],". For example, {"", "CO", "NOx"} yields "[CO],[NOx]", and the nested Replace turns
        ' that into "sum([CO]),sum([NOx])".
        queries.RunQuery(SQL, Nothing)

        'Total emissions by year and season
        With frmMain
            .ProgressBar1.Value = .ProgressBar1.Value + 1
            .lblWaitMessage.Text = "Totaling Emissions by Year and Season"
            .lblWaitMessage.Refresh()
        End With

        SQL = "insert into clcEmissionsTotals (SubModuleID,Season,EmissionsYear," & CList & ") select SubModuleID,Season,EmissionsYear," & Replace(Replace(CList, "[", "sum([", 1, -1, CompareMethod.Binary), "]", "])", 1, -1, CompareMethod.Binary) & " from clcEmissionsByPhase " & PhaseFilter2 & "group by SubModuleID,Season,EmissionsYear"
        ' This reads clcEmissionsByPhase through the phase-free filter, so phases that were not
        ' rebuilt above still count toward the submodule's totals.
        queries.RunQuery(SQL, Nothing)

        'Total emissions for the project
        With frmMain
            .ProgressBar1.Value = .ProgressBar1.Value + 1
            .lblWaitMessage.Text = "Grand Totaling Emissions"
            .lblWaitMessage.Refresh()
        End With

        SQL = "insert into clcEmissionsTotals (SubModuleID,Season,EmissionsYear," & CList & ") select 0,c.Season,c.EmissionsYear," & Replace(Replace(CList, "[", "sum([", 1, -1, CompareMethod.Binary), "]", "])", 1, -1, CompareMethod.Binary) & " from clcEmissionsTotals as c group by c.Season,c.EmissionsYear"
        ' This reads every remaining per-submodule row, including those of submodules outside the
        ' filter. The old SubModuleID 0 rows were deleted earlier, so they are not counted twice.
        queries.RunQuery(SQL, Nothing)

        SQL = "insert into clcEmissionsTotals (SubModuleID,Season,EmissionsYear," & CList & ") select 0,c.Season,0," & Replace(Replace(CList, "[", "sum([", 1, -1, CompareMethod.Binary), "]", "])", 1, -1, CompareMethod.Binary) & " from clcEmissionsTotals as c where c.submoduleid=0 group by c.Season"
        ' This must run after the grand-total insert because it reads only SubModuleID 0 rows. It
        ' collapses their years into one row per season, marked with EmissionsYear 0.
        queries.RunQuery(SQL, Nothing)

        'Clear wait box
        With frmMain
            .ProgressBar1.Visible = False
            .lblWaitMessage.Text = ""
            .lblWaitMessage.Refresh()
        End With
        Cursor.Current = System.Windows.Forms.Cursors.Arrow

    End Sub

    'Recalculate the specified submodule output table.
    Friend Sub RecalculateEmissions(ByVal SubModule As udtSubModuleInfo, ByVal PhaseName As String, ByVal Season As String)

        'Recalculate the output table.

        Dim x As String
        Dim SubModuleLineList As String
        Dim LineList As String

        Dim rm0 As DataTable = New DataTable
        Dim r0 As DataRow
        Dim PhaseFilter As String
        Dim SubModuleFilter As String

        'Display wait box
        With frmMain
            frmMain.ProgressBar1.Visible = True
            .ProgressBar1.Maximum = 1
            .ProgressBar1.Value = 0
            .Refresh()
        End With
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Passing True here yields a filter that the lookup below compares with "0" to mean no
        ' phase restriction.
        PhaseFilter = queries.GetPhaseFilter(SubModule, PhaseName, True)

        If SubModule.SubModuleID = 0 Then
            SubModuleFilter = ""
        Else
            SubModuleFilter = "where submoduleid=" & SubModule.SubModuleID & " "
        End If

        'Figure out Phase start and end years
        Call calcs.BreakOutPhaseYears()

        Dim i As Integer

        If SubModule.SubModuleID = 0 Then
            ' A whole-project recalculation empties the detail table first, so CalculateTable
            ' rebuilds every submodule from nothing.
            x = "delete from clcEmissionsDetail"
            queries.RunQuery(x, Nothing)

            'Display wait box
            With frmMain
                ' The loop starts at 1, so element 0 of gSubModule is never calculated. There is
                ' one progress step per submodule.
                .ProgressBar1.Maximum = .ProgressBar1.Maximum + UBound(gSubModule)
                For i = 1 To UBound(gSubModule)
                    .ProgressBar1.Value = .ProgressBar1.Value + 1
                    .lblWaitMessage.Text = "Calculating " & gSubModule(i).SubModuleName & " Emissions"
                    .lblWaitMessage.Refresh()

                    ' Submodules without chemical calculations still advance the bar, so it
                    ' reaches its maximum.
                    If gSubModule(i).HasChemicalCalculations = True Then
                        'Calculate the output table.
                        Call CalculateTable(gSubModule(i), PhaseFilter, "")
                    End If
                Next
            End With
        Else
            ' Single quotes in the phase name are doubled to keep the SQL string literal intact.
            x = "select LineID from " & SubModule.DataTableName & " " & IIf(PhaseFilter = "0", "", "where PhaseName='" & Replace(PhaseName, "'", "''") & "'")
            queries.RunQuery(x, rm0)


            SubModuleLineList = ""
            LineList = ""

            For Each r0 In rm0.Rows
                SubModuleLineList = SubModuleLineList & _
                    ",'" & SubModule.SubModuleID & ";" & r0("LineID") & "'"

                LineList = LineList & _
                    "," & r0("LineID") & "'"
            Next

            x = "delete from clcEmissionsDetail where subModuleID+';'+LineID in(" & Mid(SubModuleLineList, 2) & ")"

            'Display wait box
            With frmMain
                ' The maximum was set to 1 above, so this single step fills the bar.
                .ProgressBar1.Value = .ProgressBar1.Value + 1
                .lblWaitMessage.Text = "Calculating " & SubModule.SubModuleName & " Emissions"
                .lblWaitMessage.Refresh()

                'Calculate the output table.
                Call CalculateTable(SubModule, PhaseFilter, "")
            End With
        End If

        'Clear wait box
        With frmMain
            .lblWaitMessage.Text = ""
            .lblWaitMessage.Refresh()
            Cursor.Current = System.Windows.Forms.Cursors.Arrow
        End With

    End Sub

End Class
