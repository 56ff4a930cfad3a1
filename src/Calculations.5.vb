' Builds SQL text that turns the trip and vehicle-mile rows in clcEmissionsScratchTable into
' annual (Season 'A') emission rows in clcEmissionsDetail, with one INSERT ... SELECT per
' pollutant column. Each function annualizes the weekday, Saturday and Sunday totals, weights them
' by the fleet mix for the row's land-use subtype, and multiplies by emission factors from
' tblVehicleEF. The functions only return text, so the caller must fill the scratch table first
' and then execute the statement. The Mitigated variants differ only in writing 'M' to
' MitigationFlag. The TOGROG variants add further per-trip factor types and use a different scale
' constant.
Partial Public Class Calculations

    ''' <summary>
    ''' Returns an INSERT that writes one annual value per scratch row into the column named by
    ''' type, so type must be an existing column of clcEmissionsDetail. The value has two parts,
    ''' both scaled by 0.000001101. The first is annual trips times the fleet-weighted sum of idle
    ''' and start factors. The second is annual VMT times the fleet-weighted running factor.
    ''' </summary>
    Private Shared Function EmfactAnnualCalcs(ByVal type As String) As String
        ' {0} is type as given, and {1} is type with every "_EX" removed, so "CO_EX" fills column
        ' CO_EX from factor types CO_IDLEX, CO_STREX and CO_RUNEX. To annualize, the weekday sum
        ' is multiplied by 5, the Saturday and Sunday sums are added, and the total is multiplied
        ' by 52. For example, weekday 100, Saturday 80 and Sunday 60 give (500+80+60)*52 = 33280.
        ' The factor joins are not tied to the scratch row, so each must match exactly one Season
        ' 'A' row. With no match the value is NULL, and with several matches each scratch row is
        ' inserted more than once.
        EmfactAnnualCalcs = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,Season,LandUseSubType,{0}) " & _
                                          "SELECT a.SubModuleID,a.LineID,'A',a.LandUseSubType " & _
                                          ",CAST(1 as float)*0.000001101*((5*(WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)+(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)+(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip))*52)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+ " & _
                                          "CAST(1 as float)*0.000001101*((5*(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT))*52)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) " & _
                                           "FROM clcEmissionsScratchTable as a " & _
                                           "LEFT JOIN tblFleetMix as b ON b.FleetMixSeason ='A' AND b.FleetMixEmissionType = 'FleetMix' AND b.FleetMixLandUseSubType = a.LandUseSubType " & _
                                           "LEFT JOIN tblVehicleEF as c ON c.Season = 'A' AND c.EmissionType = '{1}_IDLEX' " & _
                                           "LEFT JOIN tblVehicleEF as d ON d.Season = 'A' AND d.EmissionType = '{1}_STREX' " & _
                                           "LEFT JOIN tblVehicleEF as e ON e.Season = 'A' AND e.EmissionType = '{1}_RUNEX'", type, type.Replace("_EX", ""))
    End Function

    ''' <summary>
    ''' Builds the same statement as EmfactAnnualCalcs but adds the MitigationFlag column set to
    ''' 'M'. The unmitigated statement never sets that column, so the two sets of rows can be told
    ''' apart in clcEmissionsDetail.
    ''' </summary>
    Private Shared Function EmfactAnnualCalcsMitigated(ByVal type As String) As String
        ' The column list order must match the SELECT list, so the literal 'M' comes before Season
        ' 'A'. The formula, the factor types ({1} with "_EX" stripped) and the join rules are
        ' identical to the unmitigated version, and any change to one must be made in both.
        EmfactAnnualCalcsMitigated = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,MitigationFlag,Season,LandUseSubType,{0}) " & _
                                          "SELECT a.SubModuleID,a.LineID,'M','A',a.LandUseSubType " & _
                                          ",CAST(1 as float)*0.000001101*((5*(WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)+(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)+(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip))*52)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+ " & _
                                          "CAST(1 as float)*0.000001101*((5*(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT))*52)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) " & _
                                          "FROM clcEmissionsScratchTable as a " & _
                                          "LEFT JOIN tblFleetMix as b ON b.FleetMixSeason ='A' AND b.FleetMixEmissionType = 'FleetMix' AND b.FleetMixLandUseSubType = a.LandUseSubType " & _
                                          "LEFT JOIN tblVehicleEF as c ON c.Season = 'A' AND c.EmissionType = '{1}_IDLEX' " & _
                                          "LEFT JOIN tblVehicleEF as d ON d.Season = 'A' AND d.EmissionType = '{1}_STREX' " & _
                                          "LEFT JOIN tblVehicleEF as e ON e.Season = 'A' AND e.EmissionType = '{1}_RUNEX'", type, type.Replace("_EX", ""))
    End Function

    ''' <summary>
    ''' Handles TOG/ROG-style columns, where type is used unchanged as both the target column and
    ''' the factor-type prefix. For example, "ROG" reads ROG_IDLEX, ROG_STREX, ROG_DIURN, ROG_HTSK,
    ''' ROG_RESTL, ROG_RUNLS and ROG_RUNEX. Both parts are divided by 907184.74 rather than
    ''' multiplied by 0.000001101.
    ''' </summary>
    Private Shared Function EmfactAnnualCalcsTOGROG(ByVal type As String) As String
        ' The trip part adds six per-trip factors for each vehicle class (aliases c, d, e, f, g
        ' and i) and weights the total by fleet share b, while only RUNEX (alias h) is applied to
        ' VMT. CAST(1 as float) makes the division floating point. As an example, 33280 annual
        ' trips, an LDA share of 0.5 and per-trip factors summing to 2 give an LDA trip part of
        ' 33280*0.5*2/907184.74, about 0.0367. The joins are declared in a different order from
        ' the alias letters, so check the EmissionType on each join rather than relying on letter
        ' order.
        EmfactAnnualCalcsTOGROG = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,Season,LandUseSubType,{0}) " & _
                                          "SELECT a.SubModuleID,a.LineID,'A',a.LandUseSubType " & _
                                          ",CAST(1 as float)/907184.74*((5*(WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)+(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)+(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip))*52)*(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+ " & _
                                          "CAST(1 as float)/907184.74*((5*(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT))*52)*(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS) " & _
                                           "FROM clcEmissionsScratchTable as a " & _
                                           "LEFT JOIN tblFleetMix as b ON b.FleetMixSeason ='A' AND b.FleetMixEmissionType = 'FleetMix' AND b.FleetMixLandUseSubType = a.LandUseSubType " & _
                                           "LEFT JOIN tblVehicleEF as e ON e.Season = 'A' AND e.EmissionType = '{0}_IDLEX' " & _
                                           "LEFT JOIN tblVehicleEF as g ON g.Season = 'A' AND g.EmissionType = '{0}_STREX' " & _
                                           "LEFT JOIN tblVehicleEF as h ON h.Season = 'A' AND h.EmissionType = '{0}_RUNEX' " & _
                                           "LEFT JOIN tblVehicleEF as c ON c.Season = 'A' AND c.EmissionType = '{0}_DIURN' " & _
                                           "LEFT JOIN tblVehicleEF as d ON d.Season = 'A' AND d.EmissionType = '{0}_HTSK' " & _
                                           "LEFT JOIN tblVehicleEF as f ON f.Season = 'A' AND f.EmissionType = '{0}_RESTL' " & _
                                           "LEFT JOIN tblVehicleEF as i ON i.Season = 'A' AND i.EmissionType = '{0}_RUNLS'", type)
    End Function

    ''' <summary>
    ''' Mitigated version of EmfactAnnualCalcsTOGROG, with the same factors, scale and joins, that
    ''' adds MitigationFlag 'M' to each inserted row.
    ''' </summary>
    Private Shared Function EmfactAnnualCalcsTOGROGMitigated(ByVal type As String) As String
        ' Only the column list and the leading 'M','A' literals differ from
        ' EmfactAnnualCalcsTOGROG. The single placeholder {0} fills both the target column and
        ' every factor-type prefix, so type is used exactly as given, with no "_EX" stripping.
        EmfactAnnualCalcsTOGROGMitigated = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,MitigationFlag,Season,LandUseSubType,{0}) " & _
                                          "SELECT a.SubModuleID,a.LineID,'M','A',a.LandUseSubType " & _
                                          ",CAST(1 as float)/907184.74*((5*(WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)+(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)+(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip))*52)*(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)+b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)+b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)+b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))+ " & _
                                          "CAST(1 as float)/907184.74*((5*(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT))*52)*(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+b.MCY*h.MCY+b.MDV*h.MDV+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS) " & _
                                           "FROM clcEmissionsScratchTable as a " & _
                                           "LEFT JOIN tblFleetMix as b ON b.FleetMixSeason ='A' AND b.FleetMixEmissionType = 'FleetMix' AND b.FleetMixLandUseSubType = a.LandUseSubType " & _
                                           "LEFT JOIN tblVehicleEF as e ON e.Season = 'A' AND e.EmissionType = '{0}_IDLEX' " & _
                                           "LEFT JOIN tblVehicleEF as g ON g.Season = 'A' AND g.EmissionType = '{0}_STREX' " & _
                                           "LEFT JOIN tblVehicleEF as h ON h.Season = 'A' AND h.EmissionType = '{0}_RUNEX' " & _
                                           "LEFT JOIN tblVehicleEF as c ON c.Season = 'A' AND c.EmissionType = '{0}_DIURN' " & _
                                           "LEFT JOIN tblVehicleEF as d ON d.Season = 'A' AND d.EmissionType = '{0}_HTSK' " & _
                                           "LEFT JOIN tblVehicleEF as f ON f.Season = 'A' AND f.EmissionType = '{0}_RESTL' " & _
                                           "LEFT JOIN tblVehicleEF as i ON i.Season = 'A' AND i.EmissionType = '{0}_RUNLS'", type)
    End Function

End Class
