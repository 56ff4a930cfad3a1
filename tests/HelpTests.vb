Imports System.IO

Public Class HelpTests
    ''' <summary>
    ''' Puts on PATH a program named acroRd32.exe that writes the arguments it is given to a file,
    ''' clicks Help On the Current Page (or the given lookup button) and returns those arguments.
    ''' </summary>
    Private Shared Function HelpArguments(Optional lookup As Button = Nothing) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "calEEModHelp" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim record As String = Path.Combine(folder, "args.txt")
        File.WriteAllText(Path.Combine(folder, "acroRd32.exe"), "#!/bin/sh" & vbLf & "echo ""$@"" > " & record & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(folder, "acroRd32.exe")).WaitForExit()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & oldPath)
        Try
            If lookup IsNot Nothing Then lookup.PerformClick() Else TestProgram.MainForm.HelpOnTheCurrentPageToolStripMenuItem.PerformClick()
            For i As Integer = 1 To 50
                If File.Exists(record) AndAlso File.ReadAllText(record) <> "" Then Return File.ReadAllText(record)
                Threading.Thread.Sleep(100)
            Next
            Return ""
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Function

    <Fact>
    Public Sub HelpOpensTheHelpDocumentAtTheCurrentPage()
        TestProgram.Run(Sub()
                            Project.EnterProjectCharacteristics()
                            Assert.True(TestProgram.MainForm.ChangeToSubModule("LandUse", "", ""))
                            Dim page As Long = StartupTests.SubModuleOfTable("tblLandUse").HelpFilePageNumber
                            Dim args As String = HelpArguments()
                            Assert.Contains("page=" & page & "=OpenActions", args)
                            Assert.Contains("HelpFileCalEEMod.pdf", args)
                            ' Every page a sub-module asks for is in the help document.
                            Dim count = CInt(Text.RegularExpressions.Regex.Match(File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(frmMain).Assembly.Location), "HelpFileCalEEMod.pdf")), "/Count (\d+)").Groups(1).Value)
                            Assert.InRange(gSubModule.Max(Function(s) s.HelpFilePageNumber), 1, count)

                            Assert.True(TestProgram.MainForm.ChangeToSubModule("Reporting", "", ""), String.Join("|", TestProgram.Messages))
                            Assert.Contains("page=31=OpenActions", HelpArguments())
                            Assert.True(TestProgram.MainForm.ChangeToSubModule("ProjectCharacteristics", "", ""))
                            Dim climate As String = HelpArguments(lookup:=TestProgram.MainForm.ButtonClimateZoneLookup)
                            Assert.Contains("page=1=OpenActions", climate)
                            Assert.Contains("ClimateZone.pdf", climate)
                        End Sub)
    End Sub

    <Fact>
    Public Sub WithoutAcrobatReaderTheCodeSaysSo()
        TestProgram.Run(Sub()
                            Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
                            Environment.SetEnvironmentVariable("PATH", "/nonexistent")
                            TestProgram.Messages.Clear()
                            Try
                                TestProgram.MainForm.OpenPDFDocAtPage("ClimateZone", 1)
                            Finally
                                Environment.SetEnvironmentVariable("PATH", oldPath)
                            End Try
                            Assert.Contains(TestProgram.Messages, Function(m) m.Contains("Acrobat Reader open error"))
                        End Sub)
    End Sub
End Class
