''' <summary>
''' Enters a project the way a user does: Project Characteristics' drop-downs, then pages reached
''' through the program's own navigation.
''' </summary>
Public Module Project
    ''' <summary>Picks a drop-down entry as a user does (the selection is committed).</summary>
    Public Sub Choose(combo As ComboBox, Optional index As Integer = 0)
        combo.SelectedIndex = index
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(combo, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Public Sub EnterProjectCharacteristics()
        Dim f = TestProgram.MainForm
        If f.Tab.SelectedTab.Name <> "ModuleProjectCharacteristics" Then f.ChangeToSubModule("ProjectCharacteristics", "", "")
        For Each c As ComboBox In {f.cbxLocationScope, f.cbxEMFAC_ID, f.cbxClimateZone, f.cbxUrbanizationLevel, f.cbxOperationalYear}
            If DbValueToString(c.SelectedValue) = "" Then Choose(c)
        Next
        f.txtProjectCharacteristicsRemarks.Text = "Test project"
    End Sub

    ''' <summary>Types a value into a grid cell as a user does, then moves on to another cell of the row.</summary>
    Public Sub Type(grid As DataGridView, row As Integer, column As String, text As String, nextColumn As String)
        grid.Focus()
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.CurrentCell = grid.Rows(row).Cells(nextColumn)
        Application.DoEvents()
    End Sub

    ''' <summary>The project's two land uses: 12 single family dwellings and a 3,500 sq ft strip mall.</summary>
    Public Sub EnterLandUses()
        queries.RunQuery("delete from tblLandUse")
        queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (1, 'Residential', 'Single Family Housing', 12, 'Dwelling Unit')")
        queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (2, 'Commercial', 'Strip Mall', 3.5, '1000sqft')")
    End Sub

    ''' <summary>A new project with the two land uses, its defaults calculated, on the Land Use page.</summary>
    Public Sub NewWithLandUses()
        Dim f = TestProgram.MainForm
        f.NewProjectToolStripMenuItem.PerformClick()
        EnterProjectCharacteristics()
        EnterLandUses()
        Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
        datagridhandling.RecalcAllDefaults(True)
        datagridhandling.ReloadPage()
    End Sub

    ''' <summary>A statement's result; its values are the parameters @p0, @p1, ...</summary>
    Public Function Run(sql As String, ParamArray values() As Object) As DataTable
        Dim t As New DataTable
        Using query As New System.Data.SqlServerCe.SqlCeCommand With {.Connection = conn, .CommandText = sql}
            For i = 0 To values.Length - 1
                query.Parameters.Add("@p" & i, values(i))
            Next
            Dim adapter As New System.Data.SqlServerCe.SqlCeDataAdapter With {.SelectCommand = query}
            adapter.Fill(t)
        End Using
        Return t
    End Function

    ''' <summary>A query's rows as text: fields joined by "=", rows by ";".</summary>
    Public Function Rows(sql As String, ParamArray values() As Object) As String
        Return String.Join(";", Run(sql, values).Rows.Cast(Of DataRow).Select(Function(r) String.Join("=", r.ItemArray)))
    End Function
End Module
