' Builds, without running it, the SQL text of an INSERT ... SELECT that fills
' clcEmissionsScratchTable with rows tagged SubModuleID 7. There is one row per on-road dust line
' and phase year, and each row gets eight emission-factor expressions. Caller-supplied speed and
' moisture fragments are spliced directly into the SQL. The eight expressions pair up with the
' caller's column list by position.
Option Strict Off
Imports System.Math
Imports System.Data.SqlServerCe
Partial Public Class Calculations


    ''' <summary>
    ''' Both VehSpeed and MoistureCont are SQL fragments, such as a number or a column name. They
    ''' are concatenated into the query unquoted.
    ''' </summary>
    Private Shared Function DustRoad_ConstMit(ByVal chemliststring As String, ByVal VehSpeed As String, ByVal MoistureCont As String) As String
        ' Caps the speed at d.MeanVehicleSpeed. With VehSpeed "15" and a mean of 10, the value
        ' used is 10; with a mean of 25, it stays 15.
        Dim VehSpeedActual As String = "(CASE WHEN " & VehSpeed & " > d.MeanVehicleSpeed THEN d.MeanVehicleSpeed ELSE " & VehSpeed & " END)"
        ' Floors the moisture at d.MaterialMoistureContent, so the moisture term can only rise
        ' above the table value.
        Dim MoistureContBackUse As String = "(CASE WHEN " & MoistureCont & " < d.MaterialMoistureContent THEN d.MaterialMoistureContent ELSE " & MoistureCont & " END)"
        ' Reassigned so every later concatenation uses the capped and floored forms, raised to
        ' the 0.5 (speed) and 0.2 (moisture) exponents of the unpaved formulas.
        VehSpeed = "POWER(" & VehSpeedActual & ",0.5)"
        MoistureCont = "POWER(" & MoistureContBackUse & ",0.2)"
        ' Each "]" in the chem list gets "_EF", so "[PM10]" becomes "[PM10_EF]". The list must
        ' name exactly as many columns as the eight factor expressions below, in their order. Null
        ' inputs are copied as 0.
        Dim queryvar As String = "INSERT INTO clcEmissionsScratchTable " & _
    "" & _
    "(SubModuleID,LineID,PhaseName,EmissionsYear,NumDays,WorkerPercentPave,VendorPercentPave,HaulingPercentPave,RoadSiltLoading,MaterialSiltContent,MaterialMoistureContent,AverageVehicleWeight,MeanVehicleSpeed,PrecipitationFrequency, " & Replace(chemliststring, "]", "_EF]") & ")" & _
    " SELECT 7,d.LineID,d.PhaseName,z.EmissionsYear,coalesce(z.NumDays,0),coalesce(d.WorkerPercentPave,0),coalesce(d.VendorPercentPave,0),coalesce(d.HaulingPercentPave,0),coalesce(d.RoadSiltLoading,0),coalesce(d.MaterialSiltContent,0),coalesce(d.MaterialMoistureContent,0),coalesce(d.AverageVehicleWeight,0),coalesce(d.MeanVehicleSpeed,0),coalesce(c.PrecipitationFrequency,0)"
        ' Gives 0.00054·sL^0.91·W^1.02·(1 − 0.25·P/365) when positive, else 0, scaled by the
        ' cleaning reduction. For sL=1, W=1, P=0, a check of 1 and a reduction of 50, the result
        ' is 0.00027.
        queryvar = queryvar & ",case when (((0.00054*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(coalesce(d.AverageVehicleWeight,0),1.02)))*(1 - (0.25*c.PrecipitationFrequency/365))) > 0 then (1 - a.CleanPavedRoadCheck*coalesce(CleanPavedRoadPercentReduction,0)/100)*((0.00054*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(coalesce(d.AverageVehicleWeight,0),1.02)))*(1 - (0.25*c.PrecipitationFrequency/365)) else 0 end"
        ' Uses the same form with 0.0022, but here the reduction multiplier sits outside the CASE.
        queryvar = queryvar & ",(1 - a.CleanPavedRoadCheck*coalesce(CleanPavedRoadPercentReduction,0)/100)*(case when (((0.0022*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(coalesce(d.AverageVehicleWeight,0),1.02)))*(1 - (0.25*c.PrecipitationFrequency/365))) > 0 then ((0.0022*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(coalesce(d.AverageVehicleWeight,0),1.02)))*(1 - (0.25*c.PrecipitationFrequency/365)) else 0 end) "
        ' The precipitation term is fixed at 0, so this is the paved factor without the rain
        ' correction.
        queryvar = queryvar & ",(1 - a.CleanPavedRoadCheck*coalesce(CleanPavedRoadPercentReduction,0)/100)*case when (((0.00054*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(coalesce(d.AverageVehicleWeight,0),1.02)))*(1 - (0.25*0/365)))>0 then ((0.00054*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(coalesce(d.AverageVehicleWeight,0),1.02)))*(1 - (0.25*0/365)) else 0 end"
        queryvar = queryvar & ",(1 - a.CleanPavedRoadCheck*coalesce(CleanPavedRoadPercentReduction,0)/100)*case when (((0.0022*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(coalesce(d.AverageVehicleWeight,0),1.02)))*(1 - (0.25*0/365)))>0 then ((0.0022*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(coalesce(d.AverageVehicleWeight,0),1.02)))*(1 - (0.25*0/365)) else 0 end"
        ' For silt 10, speed 25 (√=5) and moisture 1, the bracket is ≈0.1192 − 0.00036 ≈ 0.119.
        ' That value is then scaled by (1 − P/365) and the PM2.5 stabilizer reduction, and clipped
        ' to 0 if it is not positive.
        queryvar = queryvar & ",CAST(1 as float)*(1 - (1*coalesce(a.SoilStabilizerPM25PercentReduction,0)/100))*case when ((((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*" & VehSpeed & "/(1.1487*" & MoistureCont & ")-0.00036)*(1 - (c.PrecipitationFrequency/365)))))>0 then (((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*" & VehSpeed & "/(1.1487*" & MoistureCont & ")-0.00036)*(1 - (c.PrecipitationFrequency/365)))) else 0 end"
        queryvar = queryvar & ",CAST(1 as float)*(1 - (1*coalesce(a.SoilStabilizerPM10PercentReduction,0)/100))*case when ((((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*" & VehSpeed & "/(1.1487*" & MoistureCont & ")-0.00047)*(1 - (c.PrecipitationFrequency/365)))))>0 then (((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*" & VehSpeed & "/(1.1487*" & MoistureCont & ")-0.00047)*(1 - (c.PrecipitationFrequency/365)))) else 0 end"
        ' Uses 0/91, which is 0, so these two unpaved factors skip the precipitation correction.
        queryvar = queryvar & ",CAST(1 as float)*(1 - (1*coalesce(a.SoilStabilizerPM25PercentReduction,0)/100))*case when ((((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*" & VehSpeed & "/(1.1487*" & MoistureCont & ")-0.00036)*(1 - (0/91)))))>0 then (((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*" & VehSpeed & "/(1.1487*" & MoistureCont & ")-0.00036)*(1 - (0/91)))) else 0 end"
        queryvar = queryvar & ",CAST(1 as float)*(1 - (1*coalesce(a.SoilStabilizerPM10PercentReduction,0)/100))*case when ((((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*" & VehSpeed & "/(1.1487*" & MoistureCont & ")-0.00047)*(1 - (0/91)))))>0 then (((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*" & VehSpeed & "/(1.1487*" & MoistureCont & ")-0.00047)*(1 - (0/91)))) else 0 end"
        ' The comma joins cross every dust row with every row of a and c. The inner join repeats
        ' each row once per year of its phase.
        queryvar = queryvar & " FROM tblConstDustMitigation as a, tblProjectCharacteristics as c, tblOnRoadDust as d" & _
        " INNER JOIN clcPhaseYearBreakdown as z ON d.PhaseName = z.PhaseName"
        ' Only the text is returned, and the caller must execute it.
        DustRoad_ConstMit = queryvar
    End Function


End Class
