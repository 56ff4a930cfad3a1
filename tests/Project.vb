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

    ''' <summary>The project's two land uses: 12 single family dwellings and a 3,500 sq ft strip mall.</summary>
    Public Sub EnterLandUses()
        queries.RunQuery("delete from tblLandUse")
        queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (1, 'Residential', 'Single Family Housing', 12, 'Dwelling Unit')")
        queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (2, 'Commercial', 'Strip Mall', 3.5, '1000sqft')")
    End Sub

    ''' <summary>A query's rows as text: fields joined by "=", rows by ";".</summary>
    Public Function Rows(sql As String) As String
        Dim t As New DataTable
        queries.RunQuery(sql, t)
        Return String.Join(";", t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("=", r.ItemArray)))
    End Function
End Module
