Namespace Report
    ''' <summary>
    ''' One operational activity's mitigated and unmitigated emissions at a location for one year.
    ''' </summary>
    Public Class OperationReport
        Inherits ReportSpecies
        Public Property Activity() As String
        Public Property Location() As String
        Public Property Year() As Integer

        Public Sub New(Activity As String, Location As String, Year As String)
            Me.Activity = Activity
            Me.Location = Location
            Me.Year = CInt(Val(Year))
        End Sub
    End Class
End Namespace
