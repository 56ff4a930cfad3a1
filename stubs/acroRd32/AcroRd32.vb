' Stand-in for Acrobat Reader (acroRd32.exe), a host program that is not on this machine. It takes
' the command line the program gives Acrobat Reader, /A "page=N=OpenActions" "file.pdf", prints
' what it was asked to open, and opens the file at that page with a PDF viewer when one is
' installed (evince, xpdf, mupdf or okular).
Imports System.IO

Module AcroRd32
    Function Main(args As String()) As Integer
        Dim page As String = "1"
        Dim file As String = ""
        Dim i As Integer = 0
        While i < args.Length
            If args(i) = "/A" AndAlso i + 1 < args.Length Then
                i += 1
                For Each action As String In args(i).Split("&"c)
                    Dim parts() As String = action.Split("="c)
                    If parts(0) = "page" AndAlso parts.Length > 1 Then page = parts(1)
                Next
            Else
                file = args(i)
            End If
            i += 1
        End While
        Console.WriteLine("acroRd32: open ""{0}"" at page {1}", file, page)

        Dim viewers()() As String = {New String() {"evince", "-i " & page & " """ & file & """"},
                                     New String() {"xpdf", """" & file & """ " & page},
                                     New String() {"mupdf", """" & file & """ " & page},
                                     New String() {"okular", "-p " & page & " """ & file & """"}}
        For Each viewer As String() In viewers
            For Each folder As String In Environment.GetEnvironmentVariable("PATH").Split(Path.PathSeparator)
                If System.IO.File.Exists(Path.Combine(folder, viewer(0))) Then
                    Process.Start(New ProcessStartInfo(Path.Combine(folder, viewer(0)), viewer(1)) With {.UseShellExecute = False})
                    Return 0
                End If
            Next
        Next
        Console.WriteLine("acroRd32: no PDF viewer is installed")
        Return 0
    End Function
End Module
