' Holds one record of emission amounts, one Decimal property per pollutant or particulate
' category, and merges another record into it in place. AddEmissions sums the two records field by
' field, while CompareAndSetToLargerEmission keeps the larger value of each field.
Imports CalEEMod.Form1

Namespace Report
    Public Class Species
        ''' <summary>
        ''' Every property starts at 0, so a new instance can serve as the starting total for
        ''' AddEmissions, or as the starting value for maximum tracking, where negative inputs would
        ''' then never replace the 0.
        ''' </summary>
        Public Property PM10_FUG() As Decimal
        Public Property PM10_EX() As Decimal
        Public Property PM10() As Decimal
        Public Property PM25_FUG() As Decimal
        Public Property PM25_EX() As Decimal
        Public Property PM2_5() As Decimal
        Public Property SO2() As Decimal
        Public Property NOX() As Decimal
        Public Property PB() As Decimal
        Public Property ROG() As Decimal
        Public Property TOG() As Decimal
        Public Property CO2_BIO() As Decimal
        Public Property CO2_NBIO() As Decimal
        Public Property CO() As Decimal
        Public Property CO2() As Decimal
        Public Property CH4() As Decimal
        Public Property N2O() As Decimal
        Public Property CO2E() As Decimal



        ''' <summary>
        ''' Each of the 18 fields is summed separately, and anotherRecord is left unchanged; for
        ''' example, PM10 3.5 plus 1.25 gives 4.75. PM10 is never recomputed from PM10_FUG and
        ''' PM10_EX.
        ''' </summary>
        Public Sub AddEmissions(anotherRecord As Species)
            PM10_FUG += anotherRecord.PM10_FUG
            PM10_EX += anotherRecord.PM10_EX
            PM10 += anotherRecord.PM10
            PM25_FUG += anotherRecord.PM25_FUG
            PM25_EX += anotherRecord.PM25_EX
            PM2_5 += anotherRecord.PM2_5
            SO2 += anotherRecord.SO2
            NOX += anotherRecord.NOX
            PB += anotherRecord.PB
            ROG += anotherRecord.ROG
            TOG += anotherRecord.TOG
            CO2_BIO += anotherRecord.CO2_BIO
            CO2_NBIO += anotherRecord.CO2_NBIO
            CO += anotherRecord.CO
            CO2 += anotherRecord.CO2
            CH4 += anotherRecord.CH4
            N2O += anotherRecord.N2O
            CO2E += anotherRecord.CO2E
        End Sub
        ''' <summary>
        ''' Fields are compared separately, so the result can mix values from different records:
        ''' with NOX 2 and CO 5 here, and NOX 4 and CO 1 in speciesIn, the result is NOX 4 and CO 5.
        ''' </summary>
        Public Sub CompareAndSetToLargerEmission(speciesIn As Species)
            PM10_FUG = Math.Max(PM10_FUG, speciesIn.PM10_FUG)
            PM10_EX = Math.Max(PM10_EX, speciesIn.PM10_EX)
            PM10 = Math.Max(PM10, speciesIn.PM10)
            PM25_FUG = Math.Max(PM25_FUG, speciesIn.PM25_FUG)
            PM25_EX = Math.Max(PM25_EX, speciesIn.PM25_EX)
            PM2_5 = Math.Max(PM2_5, speciesIn.PM2_5)
            SO2 = Math.Max(SO2, speciesIn.SO2)
            NOX = Math.Max(NOX, speciesIn.NOX)
            PB = Math.Max(PB, speciesIn.PB)
            ROG = Math.Max(ROG, speciesIn.ROG)
            TOG = Math.Max(TOG, speciesIn.TOG)
            CO2_BIO = Math.Max(CO2_BIO, speciesIn.CO2_BIO)
            CO2_NBIO = Math.Max(CO2_NBIO, speciesIn.CO2_NBIO)
            CO = Math.Max(CO, speciesIn.CO)
            CO2 = Math.Max(CO2, speciesIn.CO2)
            CH4 = Math.Max(CH4, speciesIn.CH4)
            N2O = Math.Max(N2O, speciesIn.N2O)
            CO2E = Math.Max(CO2E, speciesIn.CO2E)
        End Sub
    End Class
End Namespace
