-- Emission factor lookups read by Calculations.CalculateTable (Calculations.CalculateTable.vb) for the
-- construction sources. Plainest working form: a few rows each, covering the choices the pages offer.

-- Off-road equipment exhaust, g per brake-horsepower-hour, by horsepower range [HorsePowerMin, HorsePowerMax).
CREATE TABLE [lkpOffRoadEquipmentEF] ([HorsePowerMin] int NULL, [HorsePowerMax] int NULL, [ROG] float NULL, [NOx] float NULL, [CO] float NULL, [SO2] float NULL, [PM10] float NULL, [PM25] float NULL, [CO2] float NULL, [CH4] float NULL, [N2O] float NULL);
INSERT INTO [lkpOffRoadEquipmentEF] VALUES (0, 25, 1.2, 5.0, 4.5, 0.005, 0.40, 0.37, 568, 0.02, 0.015);
INSERT INTO [lkpOffRoadEquipmentEF] VALUES (25, 50, 1.0, 4.5, 3.5, 0.005, 0.35, 0.32, 568, 0.02, 0.015);
INSERT INTO [lkpOffRoadEquipmentEF] VALUES (50, 120, 0.6, 4.0, 3.0, 0.005, 0.30, 0.28, 530, 0.02, 0.015);
INSERT INTO [lkpOffRoadEquipmentEF] VALUES (120, 175, 0.45, 3.5, 1.5, 0.005, 0.20, 0.18, 530, 0.02, 0.015);
INSERT INTO [lkpOffRoadEquipmentEF] VALUES (175, 750, 0.35, 3.0, 1.2, 0.005, 0.15, 0.14, 530, 0.02, 0.015);
INSERT INTO [lkpOffRoadEquipmentEF] VALUES (750, 100000, 0.3, 4.5, 1.5, 0.005, 0.15, 0.14, 530, 0.02, 0.015);

-- Construction equipment mitigation: multipliers of the off-road factors for the equipment mitigated,
-- by measure (MitigationType = the tblConstEquipMitigation column) and its value. Values not listed count as 1.
CREATE TABLE [lkpConstEquipMitigationEF] ([MitigationType] nvarchar(20) COLLATE NOCASE NULL, [MitigationValue] nvarchar(50) COLLATE NOCASE NULL, [ROG] float NULL, [NOx] float NULL, [CO] float NULL, [SO2] float NULL, [PM10] float NULL, [PM25] float NULL, [CO2] float NULL, [CH4] float NULL, [N2O] float NULL);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('Tier', 'No Change', 1, 1, 1, 1, 1, 1, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('Tier', 'Tier 1', 0.9, 0.85, 1, 1, 0.9, 0.9, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('Tier', 'Tier 2', 0.7, 0.6, 0.8, 1, 0.6, 0.6, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('Tier', 'Tier 3', 0.6, 0.4, 0.8, 1, 0.5, 0.5, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('Tier', 'Tier 4 Interim', 0.3, 0.3, 0.8, 1, 0.1, 0.1, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('Tier', 'Tier 4 Final', 0.1, 0.06, 0.8, 1, 0.05, 0.05, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('DPF', 'No Change', 1, 1, 1, 1, 1, 1, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('DPF', 'Level 1', 1, 1, 1, 1, 0.75, 0.75, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('DPF', 'Level 2', 1, 1, 1, 1, 0.5, 0.5, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('DPF', 'Level 3', 1, 1, 1, 1, 0.15, 0.15, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('FuelType', 'Diesel', 1, 1, 1, 1, 1, 1, 1, 1, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('FuelType', 'CNG', 1.2, 0.7, 1.5, 0, 0.1, 0.1, 0.8, 5, 1);
INSERT INTO [lkpConstEquipMitigationEF] VALUES ('FuelType', 'Electric', 0, 0, 0, 0, 0, 0, 0, 0, 0);

-- Construction area sources: Demolition PM in lb per ton of debris, Grading PM in lb per acre graded,
-- Material Handling PM in lb per cubic yard moved, Paving ROG in lb per acre paved.
CREATE TABLE [lkpConstSourceEF] ([SourceName] nvarchar(50) COLLATE NOCASE NULL, [Units] nvarchar(50) COLLATE NOCASE NULL, [ROG] float NULL, [PM10] float NULL, [PM25] float NULL);
INSERT INTO [lkpConstSourceEF] VALUES ('Demolition', 'lb/ton', NULL, 0.0028, 0.00042);
INSERT INTO [lkpConstSourceEF] VALUES ('Grading', 'lb/acre', NULL, 15.0, 2.25);
INSERT INTO [lkpConstSourceEF] VALUES ('Material Handling', 'lb/cubic yard', NULL, 0.0035, 0.00053);
INSERT INTO [lkpConstSourceEF] VALUES ('Paving', 'lb/acre', 2.62, NULL, NULL);

-- Construction architectural coating: VOC content (g/L) and coverage (sq ft/gal) by coated area category
-- (the tblArchitecturalCoating column ConstArea_<CoatingCategory>).
CREATE TABLE [lkpConstCoatingEF] ([CoatingCategory] nvarchar(50) COLLATE NOCASE NULL, [VOCContent] float NULL, [CoverageSquareFeetPerGallon] float NULL);
INSERT INTO [lkpConstCoatingEF] VALUES ('Residential_Interior', 50, 180);
INSERT INTO [lkpConstCoatingEF] VALUES ('Residential_Exterior', 100, 180);
INSERT INTO [lkpConstCoatingEF] VALUES ('Nonresidential_Interior', 100, 180);
INSERT INTO [lkpConstCoatingEF] VALUES ('Nonresidential_Exterior', 150, 180);
INSERT INTO [lkpConstCoatingEF] VALUES ('Parking', 100, 180);

-- Area sources. Woodstoves and wood fireplaces: lb per ton of wood burned (CO2 biogenic). Gas and propane
-- fireplaces: lb per hour of use. Lawnmower, Leafblower, Chainsaw: lb per operating day per acre of lot.
-- Low VOC Cleaning Supplies: fraction of the consumer product ROG factor that remains (ROG column).
CREATE TABLE [lkpAreaSourceEF] ([SourceName] nvarchar(50) COLLATE NOCASE NULL, [Units] nvarchar(50) COLLATE NOCASE NULL, [ROG] float NULL, [NOx] float NULL, [CO] float NULL, [SO2] float NULL, [PM10] float NULL, [PM25] float NULL, [CO2] float NULL, [CH4] float NULL, [N2O] float NULL);
INSERT INTO [lkpAreaSourceEF] VALUES ('Noncatalytic', 'lb/ton', 53, 2.8, 230.8, 0.4, 30.6, 30.6, 3400, 30, 0.3);
INSERT INTO [lkpAreaSourceEF] VALUES ('Catalytic', 'lb/ton', 15, 2.0, 104.4, 0.4, 20.4, 20.4, 3400, 15, 0.3);
INSERT INTO [lkpAreaSourceEF] VALUES ('Pellet', 'lb/ton', 1, 7.6, 39.4, 0.4, 4.2, 4.2, 3400, 0.7, 0.3);
INSERT INTO [lkpAreaSourceEF] VALUES ('Wood Fireplace', 'lb/ton', 229, 2.6, 252.6, 0.4, 34.6, 33.3, 3400, 8, 0.3);
INSERT INTO [lkpAreaSourceEF] VALUES ('Gas Fireplace', 'lb/hour', 0.00016, 0.0028, 0.0012, 0.000018, 0.00022, 0.00022, 3.5, 0.000066, 0.000066);
INSERT INTO [lkpAreaSourceEF] VALUES ('Propane Fireplace', 'lb/hour', 0.0003, 0.004, 0.0023, 0.00001, 0.0002, 0.0002, 4.1, 0.00007, 0.0003);
INSERT INTO [lkpAreaSourceEF] VALUES ('Lawnmower', 'lb/day/acre', 0.02, 0.005, 0.4, 0.00001, 0.0003, 0.0003, 2.0, 0.0003, 0.00005);
INSERT INTO [lkpAreaSourceEF] VALUES ('Leafblower', 'lb/day/acre', 0.01, 0.002, 0.15, 0.000005, 0.0002, 0.0002, 0.8, 0.0002, 0.00002);
INSERT INTO [lkpAreaSourceEF] VALUES ('Chainsaw', 'lb/day/acre', 0.005, 0.001, 0.05, 0.000002, 0.0001, 0.0001, 0.3, 0.0001, 0.00001);
INSERT INTO [lkpAreaSourceEF] VALUES ('Low VOC Cleaning Supplies', 'fraction', 0.9, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);
INSERT INTO [lkpAreaSourceEF] VALUES ('Natural Gas', 'lb/MMBtu', 0.0054, 0.098, 0.082, 0.0006, 0.0075, 0.0075, 117.6, 0.0023, 0.0022);

-- Wastewater treatment (Septic Tank, Aerobic, Lagoons): CH4 and N2O in lb per million gallons treated.
-- Landfill: CH4 and biogenic CO2 in short tons per ton of waste; Landfill Gas Capture: share of the CH4 that a
-- gas capture system (flare or energy recovery) collects (CH4 column).
CREATE TABLE [lkpWaterWasteEF] ([SourceName] nvarchar(50) COLLATE NOCASE NULL, [Units] nvarchar(50) COLLATE NOCASE NULL, [CH4] float NULL, [N2O] float NULL, [CO2] float NULL);
INSERT INTO [lkpWaterWasteEF] VALUES ('Septic Tank', 'lb/Mgal', 500, 0.5, NULL);
INSERT INTO [lkpWaterWasteEF] VALUES ('Aerobic', 'lb/Mgal', 0, 0.3, NULL);
INSERT INTO [lkpWaterWasteEF] VALUES ('Lagoons', 'lb/Mgal', 200, 0.3, NULL);
INSERT INTO [lkpWaterWasteEF] VALUES ('Landfill', 'tons/ton', 0.06, NULL, 0.165);
INSERT INTO [lkpWaterWasteEF] VALUES ('Landfill Gas Capture', 'fraction', 0.75, NULL, NULL);

-- The eight road-dust factor columns (lb per vehicle mile) that DustRoad_Const and DustRoad_ConstMit write
-- into clcEmissionsScratchTable; CalculateTable names them (its factor list, each name + "_EF").
ALTER TABLE [clcEmissionsScratchTable] ADD COLUMN [PM25_PavedRain_EF] float NULL;
ALTER TABLE [clcEmissionsScratchTable] ADD COLUMN [PM10_PavedRain_EF] float NULL;
ALTER TABLE [clcEmissionsScratchTable] ADD COLUMN [PM25_Paved_EF] float NULL;
ALTER TABLE [clcEmissionsScratchTable] ADD COLUMN [PM10_Paved_EF] float NULL;
ALTER TABLE [clcEmissionsScratchTable] ADD COLUMN [PM25_UnpavedRain_EF] float NULL;
ALTER TABLE [clcEmissionsScratchTable] ADD COLUMN [PM10_UnpavedRain_EF] float NULL;
ALTER TABLE [clcEmissionsScratchTable] ADD COLUMN [PM25_Unpaved_EF] float NULL;
ALTER TABLE [clcEmissionsScratchTable] ADD COLUMN [PM10_Unpaved_EF] float NULL;

-- Operational vehicle emission factors and fleet mix by EMFAC area, season and year (copied per project to
-- lkpEMFAC / lkpEMFAC_FleetMix by ReloadEMFACEmissionsTables): IDLEX, STREX, DIURN, HTSK and RESTL in g per trip,
-- RUNEX and RUNLS in g per mile, for a light-duty auto (LDA) times each vehicle class's multiplier; winter 10 % higher,
-- 2 % lower each year after 2020. One set for every area.
INSERT INTO [lkpEMFACFull] WITH [f]([EmissionType], [EF]) AS (VALUES
 ('NOx_RUNEX', 0.05), ('NOx_STREX', 0.15), ('NOx_IDLEX', 0.01), ('CO_RUNEX', 0.8), ('CO_STREX', 2.0), ('CO_IDLEX', 0.1),
 ('SO2_RUNEX', 0.003), ('SO2_STREX', 0.001), ('SO2_IDLEX', 0.0001), ('PM10_RUNEX', 0.002), ('PM10_STREX', 0.002), ('PM10_IDLEX', 0.0001),
 ('PM25_RUNEX', 0.0018), ('PM25_STREX', 0.0018), ('PM25_IDLEX', 0.0001), ('CO2_NBIO_RUNEX', 280), ('CO2_NBIO_STREX', 60), ('CO2_NBIO_IDLEX', 10),
 ('CH4_RUNEX', 0.004), ('CH4_STREX', 0.05), ('CH4_IDLEX', 0.001), ('N2O_RUNEX', 0.006), ('N2O_STREX', 0.03), ('N2O_IDLEX', 0.001),
 ('ROG_RUNEX', 0.01), ('ROG_STREX', 0.2), ('ROG_IDLEX', 0.01), ('ROG_DIURN', 0.1), ('ROG_HTSK', 0.08), ('ROG_RESTL', 0.05), ('ROG_RUNLS', 0.05),
 ('TOG_RUNEX', 0.015), ('TOG_STREX', 0.22), ('TOG_IDLEX', 0.015), ('TOG_DIURN', 0.1), ('TOG_HTSK', 0.08), ('TOG_RESTL', 0.05), ('TOG_RUNLS', 0.05)),
 [s]([Season], [M]) AS (VALUES ('A', 1.0), ('S', 1.0), ('W', 1.1))
 SELECT [EMFAC_ID], [EmissionType], [Season], [OperationalYear], [x], 1.2 * [x], 1.3 * [x], 1.6 * [x], 3 * [x], 3.5 * [x], 8 * [x], 15 * [x], 10 * [x], 12 * [x], 2 * [x], 10 * [x], 6 * [x]
 FROM (SELECT [EMFAC_ID], [OperationalYear], [EmissionType], [Season], [EF] * [M] * (1 - 0.02 * ([OperationalYear] - 2020)) AS [x] FROM [lkpEMFAC_ID], [lkpOperationalYear], [f], [s]);
INSERT INTO [lkpEMFACFull] SELECT [EMFAC_ID], 'FleetMix', 'A', [OperationalYear], 0.556, 0.06, 0.19, 0.12, 0.02, 0.005, 0.015, 0.02, 0.002, 0.002, 0.005, 0.001, 0.004
 FROM [lkpEMFAC_ID], [lkpOperationalYear];

-- Construction worker, vendor and hauling vehicle exhaust by EMFAC area, year, season and vehicle class, g per vehicle
-- mile of the pollutant named by EmissionType (CO2 fossil), copied per project to lkpConstEMFAC by
-- ReloadEMFACEmissionsTables: each class's factors x the area's multiplier; winter 10 % higher, 2 % lower each year
-- after 2020.
INSERT INTO [lkpConstEMFACFull] WITH [c]([VehicleClass], [EmissionType], [EF]) AS (VALUES
 ('LD_Mix', 'ROG', 0.05), ('LD_Mix', 'NOx', 0.1), ('LD_Mix', 'CO', 1.2), ('LD_Mix', 'SO2', 0.003), ('LD_Mix', 'PM10', 0.003),
 ('LD_Mix', 'PM25', 0.003), ('LD_Mix', 'CO2', 330), ('LD_Mix', 'CH4', 0.01), ('LD_Mix', 'N2O', 0.008),
 ('HDT_Mix', 'ROG', 0.15), ('HDT_Mix', 'NOx', 3.0), ('HDT_Mix', 'CO', 0.9), ('HDT_Mix', 'SO2', 0.012), ('HDT_Mix', 'PM10', 0.06),
 ('HDT_Mix', 'PM25', 0.055), ('HDT_Mix', 'CO2', 1200), ('HDT_Mix', 'CH4', 0.008), ('HDT_Mix', 'N2O', 0.05),
 ('HHDT', 'ROG', 0.2), ('HHDT', 'NOx', 4.5), ('HHDT', 'CO', 1.0), ('HHDT', 'SO2', 0.016), ('HHDT', 'PM10', 0.08),
 ('HHDT', 'PM25', 0.075), ('HHDT', 'CO2', 1700), ('HHDT', 'CH4', 0.01), ('HHDT', 'N2O', 0.06)),
 [s]([Season], [M]) AS (VALUES ('A', 1.0), ('S', 1.0), ('W', 1.1)),
 [l]([EMFAC_ID], [M]) AS (VALUES ('Bay Area AQMD', 0.95), ('South Coast AQMD', 1.0), ('San Joaquin Valley APCD', 1.1),
  ('Sacramento County', 1.05), ('Los Angeles County', 1.0), ('Kern County', 1.15), ('Statewide', 1.0))
 SELECT [l].[EMFAC_ID], [OperationalYear], [Season], [VehicleClass], [EmissionType], [EF] * [l].[M] * [s].[M] * (1 - 0.02 * ([OperationalYear] - 2020))
 FROM [lkpEMFAC_ID] INNER JOIN [l] ON [l].[EMFAC_ID] = [lkpEMFAC_ID].[EMFAC_ID], [lkpOperationalYear], [c], [s];
