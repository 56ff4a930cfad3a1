''' <summary>
''' Starts the program through TestProgram and checks, on its window thread, that startup showed no
''' messages, left the connection open and set up the land-use submodule with a second grid.
''' </summary>
Public Class StartupTests
    Friend Shared Function SubModuleOfTable(table As String) As udtSubModuleInfo
        ' First throws when no submodule has this table name, so a missing table fails the test
        ' rather than yielding Nothing.
        Return gSubModule.First(Function(s) s.DataTableName = table)
    End Function

    <Fact>
    Public Sub StartsOnTheInstalledDatabase()
        TestProgram.Run(Sub()
                            Assert.Empty(TestProgram.StartupMessages)
                            Assert.True(TestProgram.MainForm.Visible)
                            Assert.Equal(ConnectionState.Open, conn.State)
                            Assert.Equal("Land Use", SubModuleOfTable("tblLandUse").SubModuleName)
                            Assert.NotNull(SubModuleOfTable("tblLandUse").DataGrid(1))
                        End Sub)
    End Sub
End Class
