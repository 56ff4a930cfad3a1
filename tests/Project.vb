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
End Module
