Namespace Report
    ''' <summary>
    ''' One row of rptReportGenericEmissions: its descriptive columns and its pollutant values.
    ''' </summary>
    Public Class GenericEmission
        Inherits Species
        Public Property SectionHeader() As String
        Public Property RowDescription() As String
        Public Property DescriptionColumnHeader() As String
        Public Property DescriptionColumnSubHeader() As String
        Public Property RowUsage() As String
        Public Property UsageColumnHeader() As String
        Public Property ColumnVisibility() As String
        Public Property FilteringInfo() As String
        Public Property UnitsReg() As String
        Public Property UnitsGHG() As String
        Public Property UnitsUsage() As String
        Public Property PhaseName() As String
        Public Property NumDays() As Integer
        Public Property StartDate() As Date
        Public Property EndDate() As Date

        ''' <summary>
        ''' Rows built with this constructor carry no phase data: PhaseName stays Nothing, NumDays
        ''' stays 0, and StartDate and EndDate keep Date's default of midnight, January 1 of year 1.
        ''' </summary>
        Public Sub New(SectionHeader As String, RowDescription As String, DescriptionColumnHeader As String, DescriptionColumnSubHeader As String,
                       RowUsage As String, UsageColumnHeader As String, ColumnVisibility As String, FilteringInfo As String,
                       UnitsReg As String, UnitsGHG As String, UnitsUsage As String)
            Me.SectionHeader = SectionHeader
            Me.RowDescription = RowDescription
            Me.DescriptionColumnHeader = DescriptionColumnHeader
            Me.DescriptionColumnSubHeader = DescriptionColumnSubHeader
            Me.RowUsage = RowUsage
            Me.UsageColumnHeader = UsageColumnHeader
            Me.ColumnVisibility = ColumnVisibility
            Me.FilteringInfo = FilteringInfo
            Me.UnitsReg = UnitsReg
            Me.UnitsGHG = UnitsGHG
            Me.UnitsUsage = UnitsUsage
        End Sub

        ''' <summary>
        ''' This constructor is for rows that carry a phase. It passes the eleven shared descriptive
        ''' and unit columns to the other constructor, so both paths set those columns the same way,
        ''' and then adds the four phase fields.
        ''' </summary>
        Public Sub New(SectionHeader As String, RowDescription As String, DescriptionColumnHeader As String, DescriptionColumnSubHeader As String,
                       RowUsage As String, UsageColumnHeader As String, ColumnVisibility As String, FilteringInfo As String,
                       UnitsReg As String, UnitsGHG As String, UnitsUsage As String,
                       PhaseName As String, NumDays As Integer, StartDate As DateTime, EndDate As DateTime)
            ' In Visual Basic, Me.New must be the first statement of a constructor, so the phase
            ' fields below are assigned only after the shared columns are set.
            Me.New(SectionHeader, RowDescription, DescriptionColumnHeader, DescriptionColumnSubHeader, RowUsage, UsageColumnHeader,
                   ColumnVisibility, FilteringInfo, UnitsReg, UnitsGHG, UnitsUsage)
            Me.PhaseName = PhaseName
            Me.NumDays = NumDays
            ' StartDate and EndDate are stored as given. Nothing checks that EndDate is on or
            ' after StartDate, or that NumDays matches the span between them.
            Me.StartDate = StartDate
            Me.EndDate = EndDate
        End Sub
    End Class
End Namespace
