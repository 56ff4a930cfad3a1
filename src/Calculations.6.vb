' Builds the text of one SQL Server INSERT...SELECT that fills clcEmissionsDetail from
' clcEmissionsScratchTable, with one row per scratch row for a given season and pollutant. For
' each of weekday, Saturday and Sunday, the query turns trips and VMT into an emission total,
' using fleet-mix shares and vehicle emission factors. It keeps only the largest of the three
' totals and labels it with its day type. The function only returns the string, so the caller must
' run it against a connection. Any rows already in the scratch table are assumed to be ready
' before that happens.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Data.SqlClient
Partial Public Class Calculations

    ''' <summary>
    ''' Returns the SQL text and does not touch the database. The season is placed inside quoted
    ''' literals ('{0}'). The type is used in two ways: as the name of the target column in
    ''' clcEmissionsDetail, and as the prefix of seven tblVehicleEF EmissionType values. For
    ''' example, type "ROG" gives ROG_DIURN, ROG_HTSK, ROG_IDLEX, ROG_RESTL, ROG_STREX, ROG_RUNEX
    ''' and ROG_RUNLS. The type must therefore match an existing column name, because an unknown
    ''' name makes the INSERT fail when it runs. The fleet mix is always read with FleetMixSeason
    ''' 'A', whatever season is passed.
    ''' </summary>
    Private Shared Function EmFactCalcsTOGROG(season As String, type As String) As String
        ' Per day, total = (sum of six Trip columns) × Σ b.X×(c+d+e+f+g+i).X + (sum of six VMT
        ' columns) × Σ b.X×h.X, over 13 vehicle classes. Only RUNEX (h) is applied per VMT; the
        ' other six factors are applied per trip. The CASE picks Weekday only if it is strictly
        ' above both other days, otherwise Saturday if it beats Sunday, otherwise Sunday. Ties
        ' therefore move toward the later day. Example: weekday 10 trips×2 + 100 VMT×0.5 = 70,
        ' Saturday 60, Sunday 80 gives Sunday, and the stored value is 0.0022026×80 = 0.176208.
        ' CAST(1 as float) makes the product float. Any NULL from a LEFT JOIN with no match makes
        ' the comparisons unknown, so the row falls to 'Sunday' with a NULL value. Joins c through
        ' i are not tied to a. Because of that, each tblVehicleEF row matching season and type
        ' multiplies the inserted rows, so exactly one row per combination is required.
        EmFactCalcsTOGROG = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,Season,LandUseSubType,DayType,{1}) " _
                                        & "SELECT a.SubModuleID,a.LineID,'{0}',a.LandUseSubType, " _
                                        & "case when (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS)>" _
                                        & "(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS)" _
                                        & " and (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS)>" _
                                        & "(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS)" _
                                        & " then 'Weekday' else " _
                                        & "case when (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS)>" _
                                        & "(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS) then 'Saturday' else 'Sunday' end end," _
                                        & "CAST(1 as float)*0.0022026*(case when (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS)>" _
                                        & "(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS)" _
                                        & " and (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS)>" _
                                        & "(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS)" _
                                        & " then (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS) else " _
                                        & "case when (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS)>" _
                                        & "(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS) then (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS) else (SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*" _
                                        & "(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+" _
                                        & "b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+" _
                                        & "b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+" _
                                        & "b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+" _
                                        & "b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+" _
                                        & "b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+" _
                                        & "b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+" _
                                        & "b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+" _
                                        & "b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+" _
                                        & "b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+" _
                                        & "b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+" _
                                        & "b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+" _
                                        & "b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+" _
                                        & "(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*" _
                                        & "(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+" _
                                        & "b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+" _
                                        & "b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS) end end) " _
                                        & "FROM clcEmissionsScratchTable as a " _
                                        & "LEFT JOIN tblFleetMix as b ON b.FleetMixSeason ='A' AND b.FleetMixEmissionType = 'FleetMix' AND b.FleetMixLandUseSubType = a.LandUseSubType " _
                                        & "LEFT JOIN tblVehicleEF as c ON c.Season = '{0}' AND c.EmissionType = '{1}_DIURN' " _
                                        & "LEFT JOIN tblVehicleEF as d ON d.Season = '{0}' AND d.EmissionType = '{1}_HTSK' " _
                                        & "LEFT JOIN tblVehicleEF as e ON e.Season = '{0}' AND e.EmissionType = '{1}_IDLEX' " _
                                        & "LEFT JOIN tblVehicleEF as f ON f.Season = '{0}' AND f.EmissionType = '{1}_RESTL' " _
                                        & "LEFT JOIN tblVehicleEF as g ON g.Season = '{0}' AND g.EmissionType = '{1}_STREX' " _
                                        & "LEFT JOIN tblVehicleEF as h ON h.Season = '{0}' AND h.EmissionType = '{1}_RUNEX' " _
                                        & "LEFT JOIN tblVehicleEF as i ON i.Season = '{0}' AND i.EmissionType = '{1}_RUNLS'", season, type)

    End Function

End Class
