Public Class PageTests
    <Fact>
    Public Sub EditedFormFieldAndGridCellAreSavedAndShownAgain()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.EnterProjectCharacteristics()
                            ' Moving on once applies the defaults that follow a newly chosen location.
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Assert.True(f.ChangeToSubModule("ProjectCharacteristics", "", ""))
                            ' A typed value, committed as the user leaves the field.
                            f.txtWindSpeed.Text = "3.5"
                            GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.txtWindSpeed, New Object() {EventArgs.Empty})
                            ' A check box cell of the pollutant grid, unticked through its editor.
                            Dim g = f.DataGridPollutants
                            Dim lineID = g.Rows(0).Cells("LineID").Value
                            g.CurrentCell = g.Rows(0).Cells("PollutantSelection")
                            g.BeginEdit(True)
                            CType(g.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = False
                            g.EndEdit()

                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            Dim t As New DataTable
                            queries.RunQuery("select WindSpeed from tblProjectCharacteristics", t)
                            Assert.Equal(3.5, CDbl(t.Rows(0)(0)))
                            t = Project.Run("select PollutantSelection from tblPollutants where LineID=@p0", lineID)
                            Assert.Equal(False, t.Rows(0)(0))

                            ' Back on the page, an unsaved edit is dropped by Undo, which shows the saved values.
                            Assert.True(f.ChangeToSubModule("ProjectCharacteristics", "", ""))
                            f.txtWindSpeed.Text = "7"
                            f.Button156.PerformClick()
                            Assert.Equal("3.5", f.txtWindSpeed.Text)
                            Dim row = f.DataGridPollutants.Rows.Cast(Of DataGridViewRow).First(Function(r) Equals(r.Cells("LineID").Value, lineID))
                            Assert.Equal(False, row.Cells("PollutantSelection").Value)
                            queries.RunQuery("update tblPollutants set PollutantSelection = 1")
                            datagridhandling.ReloadPage()
                        End Sub)
    End Sub
End Class
