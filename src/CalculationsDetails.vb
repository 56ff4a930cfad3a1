Imports System.Data.SqlServerCe
Imports CalEEMod.UserInput
Imports System.Math
Imports CalEEMod.ModGlobals
Imports System.Windows.Forms
Partial Public Class Calculations

   ''' <summary>
   ''' Returns an INSERT ... SELECT that writes one mitigated ('M') row into clcEmissionsDetail for
   ''' each scratch-table row. The value is stored in the column named by Type, and it is the total
   ''' for that row's peak day type.
   ''' </summary>
   Private Shared Function EmfactCalcsMitigated(season As String, Type As String) As String
       Dim sqlstr As String


       ' Each day's total is trips × Σ(fleet share × (idle EF + start EF)) + VMT × Σ(fleet share
       ' × running EF), summed over the thirteen vehicle classes.
       sqlstr = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,MitigationFlag,Season,LandUseSubType,DayType,{2}) " &
                "SELECT a.SubModuleID,a.LineID,'M','{0}',a.LandUseSubType, " &
                                           "case when (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>" &
                                               "(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) then 'Weekday' else " &
                                                   "case when (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>" &
                                                     "(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) then 'Saturday' else 'Sunday' end end, " &
                                           "CAST(1 as float)/453.59237*" &
                                           "(case when (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>" &
                                               "(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) then (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) else " &
                                                   "case when (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>" &
                                                     "(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) then (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) else (SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) end end) " &
                                   "FROM clcEmissionsScratchTable as a " &
                                   "LEFT JOIN tblFleetMix as b ON b.FleetMixSeason ='A' AND b.FleetMixEmissionType = 'FleetMix' AND b.FleetMixLandUseSubType = a.LandUseSubType " &
                                   "LEFT JOIN tblVehicleEF as c ON c.Season = '{0}' AND c.EmissionType = '{1}_IDLEX' " &
                                   "LEFT JOIN tblVehicleEF as d ON d.Season = '{0}' AND d.EmissionType = '{1}_STREX' " &
                                   "LEFT JOIN tblVehicleEF as e ON e.Season = '{0}' AND e.EmissionType = '{1}_RUNEX'",
                               season, Type.Replace("_EX", ""), Type)


       Return sqlstr

   End Function

   ''' <summary>
   ''' Builds an INSERT ... SELECT into clcEmissionsScratchTable of road-dust inputs and factors
   ''' for construction, one row per phase and year.
   ''' </summary>
   Private Shared Function DustRoad_Const(chemliststring As String, subModuleid As Integer, tablename As String) As String
       ' chemliststring must name exactly eight bracketed columns, in the order of the eight
       ' factors: two paved rain-adjusted, two paved with zero rain days, two unpaved
       ' rain-adjusted, two unpaved with zero rain days.
       DustRoad_Const = "INSERT INTO clcEmissionsScratchTable (SubModuleID,LineID,PhaseName,EmissionsYear,NumDays,WorkerPercentPave,VendorPercentPave,HaulingPercentPave,RoadSiltLoading,MaterialSiltContent,MaterialMoistureContent,AverageVehicleWeight,MeanVehicleSpeed,PrecipitationFrequency, " & Replace(chemliststring, "]", "_EF]") & ") " &
          "SELECT " & subModuleid & ",d.LineID,d.PhaseName,z.EmissionsYear,coalesce(z.NumDays,0),coalesce(d.WorkerPercentPave,0),coalesce(d.VendorPercentPave,0),coalesce(d.HaulingPercentPave,0),coalesce(d.RoadSiltLoading,0),coalesce(d.MaterialSiltContent,0)," &
          "d.MaterialMoistureContent,d.AverageVehicleWeight,d.MeanVehicleSpeed,c.PrecipitationFrequency" & _
          ",CAST(1 as float)*case when (((0.00054*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (0.25*c.PrecipitationFrequency/365)))>0 then ((0.00054*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (0.25*c.PrecipitationFrequency/365)) else 0 end " & _
          ",CAST(1 as float)*case when (((0.0022*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(d.AverageVehicleWeight,1.02))-0.00047)*(1 - (0.25*c.PrecipitationFrequency/365)))>0 then ((0.0022*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (0.25*c.PrecipitationFrequency/365)) else 0 end" &
          ",CAST(1 as float)*case when (((0.00054*POWER(d.RoadSiltLoading,0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (1.2*0/91)))>0 then ((0.00054*POWER(d.RoadSiltLoading,0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (0.25*0/365)) else 0 end" &
          ",CAST(1 as float)*case when (((0.0022*POWER(d.RoadSiltLoading,0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (1.2*0/91)))>0 then ((0.0022*POWER(d.RoadSiltLoading,0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (0.25*0/365)) else 0 end" &
          ",CAST(1 as float)*case when ((((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER(d.MaterialMoistureContent,0.2)))-0.00036)*(1 - (c.PrecipitationFrequency/365))))>0 then (((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER(d.MaterialMoistureContent,0.2)))-0.00036)*(1 - (c.PrecipitationFrequency/365))) else 0 end" &
          ",CAST(1 as float)*case when ((((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER(d.MaterialMoistureContent,0.2)))-0.00047)*(1 - (c.PrecipitationFrequency/365))))>0 then (((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER(d.MaterialMoistureContent,0.2)))-0.00047)*(1 - (c.PrecipitationFrequency/365))) else 0 end " &
          ",CAST(1 as float)*case when ((((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER(d.MaterialMoistureContent,0.2)))-0.00036)*(1 - (0/91))))>0 then (((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER(d.MaterialMoistureContent,0.2)))-0.00036)*(1 - (0/91))) else 0 end" &
          ",CAST(1 as float)*case when ((((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER(d.MaterialMoistureContent,0.2)))-0.00047)*(1 - (0/91))))>0 then (((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER(d.MaterialMoistureContent,0.2)))-0.00047)*(1 - (0/91))) else 0 end" &
          " FROM tblProjectCharacteristics as c, " & tablename & " as d " &
          "INNER JOIN clcPhaseYearBreakdown as z ON d.PhaseName = z.PhaseName"
       Return DustRoad_Const
   End Function
       ''' <summary>
       ''' Returns only a fragment: eight factor expressions, each with a leading comma, then the
       ''' FROM clause. The caller supplies the INSERT, the SELECT and the columns before them.
       ''' </summary>
       Private Shared Function DustRoad_Op(tableName As String, precipitationFrequency As Double) As String
           Dim sqlstr As String
           ' All inputs here are coalesced to 0, so a missing silt loading or weight gives a
           ' factor of 0, not NULL.
           sqlstr = ",case when ((0.00054*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*" & precipitationFrequency & "/365))>0 then ((0.00054*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*" & precipitationFrequency & "/365)) else 0 end"
           sqlstr = sqlstr & ",case when ((0.0022*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*" & precipitationFrequency & "/365))>0 then ((0.0022*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*" & precipitationFrequency & "/365)) else 0 end "
           ' This pair and the next use zero rain days, so it is the dry factor with no rain
           ' adjustment.
           sqlstr = sqlstr & ",case when ((0.00054*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (.025*0/365))>0 then ((0.00054*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*0/365)) else 0 end"
           sqlstr = sqlstr & ",case when ((0.0022*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*0/365))>0 then ((0.0022*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*0/365)) else 0 end"
           ' Only a CARB_PM_VMT of exactly 0 uses the formula. A non-zero or NULL value gives the
           ' fixed 0.2 here and 2.0 in the next line.
           sqlstr = sqlstr & ",CASE WHEN (a.CARB_PM_VMT = 0) THEN (case when (((0.18*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)*(1 - (" & precipitationFrequency & "/365)))>0 then (((0.18*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)*(1 - (" & precipitationFrequency & "/365))) else 0 end) ELSE 0.2 END"
           sqlstr = sqlstr & ",CASE WHEN (a.CARB_PM_VMT = 0) THEN (case when (((1.8*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00047)*(1 - (" & precipitationFrequency & "/365)))>0 then (((1.8*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00047)*(1 - (" & precipitationFrequency & "/365))) else 0 end ) ELSE 2.0 END"
           ' This is the unpaved pair again with zero rain days.
           sqlstr = sqlstr & ",CASE WHEN (a.CARB_PM_VMT = 0) THEN (case when (((0.18*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)*(1 - (0/91)))>0 then (((0.18*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)*(1 - (0/91))) else 0 end) ELSE 0.2 END"
           sqlstr = sqlstr & ",CASE WHEN (a.CARB_PM_VMT = 0) THEN (case when (((1.8*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00047)*(1 - (0/91)))>0 then (((1.8*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00047)*(1 - (0/91))) else 0 end ) ELSE 2.0 END"

           ' The text ends after the join so the caller can append a WHERE. Without one, every
           ' row of tableName pairs with every tblVehicleTrips row.
           sqlstr = sqlstr & " FROM " & tableName & " as a, tblVehicleTrips as d  " &
             "LEFT JOIN tblLandUse as y ON d.VehicleTripsLandUseSubType = y.LandUseSubType"
           Return sqlstr
       End Function



   End Class
