Imports System.IO

Public Class ProjectFileTests
    <Fact>
    Public Sub SavedProjectReopensWithItsLandUsesAndPhases()
        ' Nothing runs before the project characteristics and the two land uses are entered, so
        ' the saved file holds exactly what this test puts in.
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.EnterProjectCharacteristics()
                            Project.EnterLandUses()
                            ' The defaults a new project gets follow from its land uses (construction phases among them).
                            datagridhandling.RecalcAllDefaults(True)
                            ' A new start of construction re-dates the phases (once the picker settles).
                            f.dtpConstructionPhaseStartDate.Value = New Date(2026, 11, 2)
                            ' Changing the picker re-dates the phases only after messages are
                            ' processed, so this loop pumps them for up to five seconds until the
                            ' earliest phase start reads as the new date. The text compared is how
                            ' Rows renders a Date, which follows the current culture's default
                            ' date format.
                            Dim settled = Date.Now.AddSeconds(5)
                            Do While Date.Now < settled AndAlso Project.Rows("select min(PhaseStartDate) from tblConstructionPhase") <> "11/2/2026 12:00:00 AM"
                                Application.DoEvents()
                            Loop
                            ' Both snapshots are taken before saving so the reopened project can
                            ' be compared with them. Ordering by LineID and PhaseName makes the
                            ' text comparison independent of the order in which rows come back.
                            Dim landUses As String = Project.Rows("select LandUseSubType, LandUseUnitAmount from tblLandUse order by LineID")
                            Dim phases As String = Project.Rows("select PhaseName, PhaseType, PhaseStartDate from tblConstructionPhase order by PhaseName")
                            ' The leading "=" matches the start date as a field after another
                            ' field, so at least one phase row carries the new start.
                            Assert.Contains("=11/2/2026 12:00:00 AM", phases)
                            ' Save As writes to this picked file. Messages are cleared so that the
                            ' success check below sees only this save's messages.
                            Dim file As String = TestProgram.NewFile("calEEModProject", ".xls")
                            TestProgram.FileToPick = file
                            TestProgram.Messages.Clear()
                            f.SaveAsToolStripMenuItem.PerformClick()
                            ' A name typed just before Save, the field still being typed in.
                            f.txtProjectName.Focus()
                            f.txtProjectName.Text = "Typed project"
                            f.SaveToolStripMenuItem.PerformClick()
                            Assert.Contains(TestProgram.Messages, Function(m) m.Contains("File was saved successfully."))
                            Assert.True(IO.File.Exists(file))

                            ' Emptying both tables first means any rows present after Open can
                            ' only have come from the saved file, not from what was left in the
                            ' database.
                            queries.RunQuery("delete from tblLandUse")
                            queries.RunQuery("delete from tblConstructionPhase")
                            f.OpenProjectToolStripMenuItem.PerformClick()
                            ' Pins the snapshot to the two entered land uses, with the strip
                            ' mall's 3.5 thousand square feet kept exactly as entered.
                            Assert.Equal("Single Family Housing=12;Strip Mall=3.5", landUses)
                            Assert.Equal(landUses, Project.Rows("select LandUseSubType, LandUseUnitAmount from tblLandUse order by LineID"))
                            Assert.Equal(phases, Project.Rows("select PhaseName, PhaseType, PhaseStartDate from tblConstructionPhase order by PhaseName"))
                            Assert.Equal("Typed project=11/2/2026 12:00:00 AM", Project.Rows("select ProjectName, ConstructionPhaseStartDate from tblProjectCharacteristics"))
                            ' Open must read the same file, and afterwards it is the program's
                            ' current project file.
                            Assert.Equal(file, gProjectFileName)
                        End Sub)
    End Sub

    <Fact>
    Public Sub PageImportReadsACsvFileAndRefusesAnUnknownColumn()
        TestProgram.Run(Sub()
                            Dim f = TestProgram.MainForm
                            Project.EnterProjectCharacteristics()
                            Assert.True(f.ChangeToSubModule("LandUse", "", ""), String.Join("|", TestProgram.Messages))
                            ' The CSV header names tblLandUse columns, and its one data row is a
                            ' strip mall of 7.
                            Dim file As String = TestProgram.NewFile("calEEModLandUse", ".csv")
                            IO.File.WriteAllText(file, "LandUseType,LandUseSubType,LandUseUnitAmount,LandUseSizeMetric" & vbLf & "Commercial,Strip Mall,7,1000sqft" & vbLf)
                            TestProgram.FileToPick = file
                            ' As the checks that follow show, the click reads the picked file into
                            ' the Land Use page, both into the database and into its grid.
                            f.Button169.PerformClick()
                            Assert.Equal("Strip Mall=7", Project.Rows("select LandUseSubType, LandUseUnitAmount from tblLandUse"))
                            Assert.Equal("Strip Mall", f.DataGridLandUse.Rows(0).Cells("LandUseSubType").Value)

                            ' Colour is not a column of tblLandUse, so this file must be refused.
                            IO.File.WriteAllText(file, "LandUseType,Colour" & vbLf & "Commercial,Red" & vbLf)
                            TestProgram.Messages.Clear()
                            f.Button169.PerformClick()
                            Assert.Contains(TestProgram.Messages, Function(m) m.Contains("Error: Field Colour not found in the table."))
                            ' After the refused import tblLandUse holds no rows at all, not even
                            ' the strip mall from the first import.
                            Assert.Equal("", Project.Rows("select LandUseSubType from tblLandUse"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub NewProjectClearsTheProject()
        TestProgram.Run(Sub()
                            ' One land use and a saved EMFAC_ID, if any, must not survive New
                            ' Project.
                            queries.RunQuery("delete from tblLandUse")
                            queries.RunQuery("insert into tblLandUse (LineID, LandUseType, LandUseSubType, LandUseUnitAmount, LandUseSizeMetric) values (1, 'Commercial', 'Strip Mall', 3.5, '1000sqft')")
                            TestProgram.MainForm.NewProjectToolStripMenuItem.PerformClick()
                            Assert.Equal("", Project.Rows("select LandUseSubType from tblLandUse"))
                            Assert.Equal("", Project.Rows("select EMFAC_ID from tblProjectCharacteristics where EMFAC_ID is not null"))
                        End Sub)
    End Sub

    ' A fixed signing key: making a new one can take Mono a very long time.
    Private Const SigningKey As String = "<DSAKeyValue><P>8YvJJitoGC7zEsPxCrNhO4WNrHlgg8Bci46xdfMcTZsM4mgSK4hlCMECvYF3kYgUhnGZAzlO06V2OxTM03qjpqS9piASgC+YuZK1/Rc6hEfYZT8zVaKb3fOH9Hgrm7j0vkz4lezq3tvpmXCpdVPrh/uyggCX9vilUea6LdrHRjs=</P><Q>117KGskgrBPLnsIKzhIV/gtDuC0=</Q><G>uIa1fY3qbuke7Uurk33SRB1jmy74g7bX/L/fXCKdI5GCJcWz3Y2/uKHLEU2WCyGIp70O7VUqjEJJqUmatA69QMFlvMl55P7GrZZtcLR7N1iQn8yqoXMElXL5BYKsdmAkyiyCq/SwsihOIqmVjjE3dQrPz6WqsrG30nsrNAE+bfE=</G><Y>X8zqf0WsS2w+VGvQY1qDKoHXznK4RwPMVrIwsCVoi1hPjy9CeqxpVpY3A5oFsa713TJEswB55X9IChWMUnZR7DHPWU41a+01o88Y0zgRYc5jO8ciZLlz42ayR00dPZoY1HLUDLLLiyR5GWhAGUaNCArfONe1/tE+7G244zffOHg=</Y><J>AAAAAR8dJKZPpMK6PIU0zWuhipEMxc2aeuXxveT+gep3lCo6gij4WvgRpdIkQ8epfNT2RgsDremoarQ2y1NY+qugc22xkKIRkr3wR/P3eXiwnE45weotXyExhr2NCe42pT7yyZ7mYjDMTaYSgvP5Yg==</J><Seed>Ju3P042TZpDKLIENaeFROHfdv3w=</Seed><PgenCounter>Bw==</PgenCounter><X>wNWSMh990NlbD65zgA5IgtZayUg=</X></DSAKeyValue>"

    <Fact>
    Public Sub SignedFilePassesItsCheckAndAnEditedOneFails()
        TestProgram.Run(Sub()
                            ' The file holds the UTF-16 bytes of the text, and the hash on the
                            ' next line is taken from the same text.
                            Dim file As String = TestProgram.NewFile("calEEModSigned", ".txt")
                            IO.File.WriteAllBytes(file, Text.Encoding.Unicode.GetBytes("Project"))
                            Dim hash() As Byte = gEncrypt.SHA256HashFile(New Text.StringBuilder("Project"))
                            ' Cuts the 32-byte SHA-256 hash down to its first 20 bytes, the digest
                            ' length that goes with the "SHA1" name passed to the signing call.
                            ReDim Preserve hash(19)
                            Dim key As New Security.Cryptography.DSACryptoServiceProvider()
                            key.FromXmlString(SigningKey)
                            ' Signatures are random: one whose characters include an unpaired surrogate is taken.
                            Dim signature() As Byte
                            Do
                                signature = gEncrypt.DSASignHash(hash, key.ExportParameters(True), "SHA1")
                            Loop While Text.Encoding.Unicode.GetBytes(Text.Encoding.Unicode.GetString(signature)).SequenceEqual(signature)
                            ' The .sec file as the signing writes it: the signature, then the public key.
                            TestProgram.Messages.Clear()
                            IO.File.WriteAllBytes(file & ".sec", signature.Concat(Text.Encoding.Unicode.GetBytes(key.ToXmlString(False))).ToArray())
                            Assert.True(gEncrypt.CheckFile(file))
                            ' Adding one character changes the file's hash, so the stored
                            ' signature no longer matches it.
                            IO.File.WriteAllBytes(file, Text.Encoding.Unicode.GetBytes("Project!"))
                            Assert.False(gEncrypt.CheckFile(file))
                            ' Both the passing check and the failing check completed without
                            ' reporting any message.
                            Assert.Empty(TestProgram.Messages)
                        End Sub)
    End Sub
End Class
