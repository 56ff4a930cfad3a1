Namespace Report
    ''' <summary>
    ''' A quarter's date range with its peak-daily (MAX_) and total (TOTAL_) ROG and NOX.
    ''' </summary>
    Public Class QuarterInfo
        Public Property StartDate() As Date
        Public Property EndDate() As Date
        Public Property MAX_ROG() As Decimal
        Public Property MAX_NOX() As Decimal
        Public Property MAX_ROG_And_NOX() As Decimal
        Public Property TOTAL_ROG() As Decimal
        Public Property TOTAL_NOX() As Decimal
        Public Property TOTAL_ROG_And_NOX() As Decimal

        Public Sub New(StartDate As Date, EndDate As Date)
            Me.StartDate = StartDate
            Me.EndDate = EndDate
        End Sub
    End Class
End Namespace
