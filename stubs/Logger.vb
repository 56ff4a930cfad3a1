' Stand-in for Breeze.Common.Logging, the maker's logging library (not on NuGet): Logger.Log writes
' one line per call to CalEEMod.log in the user's application data folder.
Imports System.IO

Namespace Breeze.Common.Logging
    Public Enum LoggerType
        [Error]
        ErrorType
        Exception
    End Enum

    Public Class Logger
        Public Shared Sub Log(type As LoggerType, message As String, ex As Exception)
            Try
                Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "CalEEMod")
                Directory.CreateDirectory(folder)
                File.AppendAllText(Path.Combine(folder, "CalEEMod.log"),
                    String.Format("{0:yyyy-MM-dd HH:mm:ss} {1}: {2} {3}{4}", DateTime.Now, type, message, If(ex Is Nothing, "", ex.Message), Environment.NewLine))
            Catch
            End Try
        End Sub
    End Class
End Namespace
