Namespace Report
    ''' <summary>
    ''' One construction phase's mitigated and unmitigated emissions for one year.
    ''' </summary>
    Public Class ConstReport
        Inherits ReportSpecies
        Public Property Phase() As String
        Public Property Phase_Length_Days() As Integer
        Public Property Year() As Integer

        Public Sub New(Phase As String, Phase_Length_Days As Integer, Year As String)
            Me.Phase = Phase
            Me.Phase_Length_Days = Phase_Length_Days
            Me.Year = CInt(Val(Year))
        End Sub
    End Class
End Namespace
