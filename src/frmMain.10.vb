Imports System.Data.SqlServerCe

Imports CalEEMod.Utilities
Imports CalEEMod.BaseClasses
Imports CalEEMod.BaseClasses.SharedFunctions
Imports CalEEMod.BaseClasses.SharedDatabaseOpts
Imports CalEEMod.Constants
Imports CalEEMod.BaseClasses.Constants
Imports CalEEMod.BaseClasses.SharedDatabase
Imports CalEEMod.BaseClasses.SharedControlEvents

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' Updates the various land use area calculations and inserts it into the datagrid.
    ''' </summary>
    ''' <param name="ForRowIndex">The datagridrow index for which to perform the calculations.  If set to -1, the calculations will be performed on all rows.</param>
    Private Sub UpdateLandUseAreaCalcs(Optional ForRowIndex As Integer = -1)
        Const SquareFeetPerAcre As Decimal = 43560
        Dim drw As DataGridViewRow
        Dim drwrValid As Boolean

        Dim dgc As DataGridViewColumn
        Dim GrossLandUseSquareFeet As Decimal, GrossLotAcreage As Decimal
        Dim RoadsParkingSquareFeet As Decimal, RoadsParkingLotAcreage As Decimal
        Dim GreenSpaceSquareFeet As Decimal, GreenSpaceLotAcreage As Decimal
        Dim RecSwimmmingAreaSquareFeet As Decimal, RecSwimmmingLotAcreage As Decimal

        For Each drw In DataGridLandUse.Rows
            'Determine whether row is empty.  By considered empty if if the following columns are empty:
            '   Land Use Subtype
            'If the row is not empty, make the calculations

            drwrValid = False
            ' Columns are matched by trimmed name. If there is no LandUseSubType column, no row
            ' counts as filled.
            For Each dgc In DataGridLandUse.Columns
                If dgc.Name.Trim.Equals("LandUseSubType") Then
                    If Not IsNothing(drw.Cells(dgc.Index).Value) Then
                        If Not IsDBNull(drw.Cells(dgc.Index).Value) Then
                            ' Only an empty string counts as blank.
                            If Not CStr(drw.Cells(dgc.Index).Value) = "" Then drwrValid = True
                        End If
                    End If
                End If
            Next

            ' And binds tighter than Or, so a row named by ForRowIndex is recalculated even when
            ' its subtype is blank. The blank check only filters rows when ForRowIndex is -1.
            If drw.Index.Equals(ForRowIndex) Or ForRowIndex = -1 And drwrValid Then
                'Note that the acreage is the user input and the square feet is the calculated value

                'Initialize variables to 0
                GrossLandUseSquareFeet = 0
                ' The variables live outside the row loop, so each one is reset here. Otherwise an
                ' empty cell would carry the previous row's figure.
                GrossLotAcreage = 0
                RoadsParkingSquareFeet = 0
                RoadsParkingLotAcreage = 0
                GreenSpaceSquareFeet = 0
                GreenSpaceLotAcreage = 0
                RecSwimmmingAreaSquareFeet = 0
                RecSwimmmingLotAcreage = 0

                For Each dgc In DataGridLandUse.Columns
                    If dgc.Name.Trim.Equals("GreenSpaceSquareFeet") Then
                        If Not IsNothing(drw.Cells(dgc.Index).Value) Then
                            If Not IsDBNull(drw.Cells(dgc.Index).Value) Then
                                ' The cell must hold a value convertible to Decimal, or CType
                                ' throws. For example, 21780 sq ft gives 0.5 acres.
                                GreenSpaceSquareFeet = CType(drw.Cells(dgc.Index).Value, Decimal)
                                GreenSpaceLotAcreage = CType(drw.Cells(dgc.Index).Value, Decimal) / SquareFeetPerAcre
                            End If
                        End If
                    End If

                    If dgc.Name.Trim.Equals("RecSwimmmingAreaSquareFeet") Then
                        If Not IsNothing(drw.Cells(dgc.Index).Value) Then
                            If Not IsDBNull(drw.Cells(dgc.Index).Value) Then
                                RecSwimmmingAreaSquareFeet = CType(drw.Cells(dgc.Index).Value, Decimal)
                                RecSwimmmingLotAcreage = CType(drw.Cells(dgc.Index).Value, Decimal) / SquareFeetPerAcre
                            End If
                        End If
                    End If

                    If dgc.Name.Trim.Equals("GrossLandUseSquareFeet") Then
                        If Not IsNothing(drw.Cells(dgc.Index).Value) Then
                            If Not IsDBNull(drw.Cells(dgc.Index).Value) Then
                                GrossLandUseSquareFeet = CType(drw.Cells(dgc.Index).Value, Decimal)
                                GrossLotAcreage = CType(drw.Cells(dgc.Index).Value, Decimal) / SquareFeetPerAcre
                            End If
                        End If
                    End If

                    ' When both gross columns hold values, whichever comes later in the column
                    ' order sets both gross variables, and the other input is ignored.
                    If dgc.Name.Trim.Equals("GrossLotAcreage") Then 'Gross Lot Acreage (Area Paved Acerage)
                        If Not IsNothing(drw.Cells(dgc.Index).Value) Then
                            If Not IsDBNull(drw.Cells(dgc.Index).Value) Then
                                GrossLandUseSquareFeet = CType(drw.Cells(dgc.Index).Value, Decimal) * SquareFeetPerAcre
                                GrossLotAcreage = CType(drw.Cells(dgc.Index).Value, Decimal)
                            End If
                        End If
                    End If
                Next

                'Calculate Road and Parking Square Feet (Excluding Green Space)
                RoadsParkingSquareFeet = GrossLandUseSquareFeet - RecSwimmmingAreaSquareFeet - GreenSpaceSquareFeet
                ' For example, 2 acres gross with 10890 sq ft of green space and no recreation
                ' area gives 76230 sq ft and 1.75 acres.
                RoadsParkingLotAcreage = GrossLotAcreage - RecSwimmmingLotAcreage - GreenSpaceLotAcreage

                ' A negative remainder falls back to the full gross value rather than zero, and
                ' the square feet and acreage checks are made separately. For example, 1 acre
                ' (43560 sq ft) less 50000 sq ft of green space writes 43560 and 1.
                If RoadsParkingSquareFeet < 0 Then RoadsParkingSquareFeet = GrossLandUseSquareFeet
                If RoadsParkingLotAcreage < 0 Then RoadsParkingLotAcreage = GrossLotAcreage

                'Set gridrow values for land use square feet and lot acreage
                For Each dgc In DataGridLandUse.Columns
                    If dgc.Name.Trim.Equals("LandUseSquareFeet") Then
                        drw.Cells(dgc.Index).Value = RoadsParkingSquareFeet
                    End If

                    If dgc.Name.Trim.Equals("LotAcreage") Then
                        drw.Cells(dgc.Index).Value = RoadsParkingLotAcreage
                    End If
                Next

            End If

        Next drw
    End Sub
End Class
