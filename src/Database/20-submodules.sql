-- sysSubModule and sysSubModuleFields: the pages, their tables and their fields
BEGIN;
INSERT INTO sysSubModule (SubModuleID,ModuleName,SubModuleName,DataTableName,HelpFilePageNumber,RequiresSeason,RequiresPhase,FiltersByPhase,RequiresLandUse,HasRemarks,HasChemicalCalculations,UserCanAddToTable,SortFields,NextID) VALUES
 (1,'ProjectCharacteristics','Project Characteristics','tblProjectCharacteristics',2,0,0,0,0,1,0,0,'',1),
 (2,'ProjectCharacteristics','Pollutants','tblPollutants',3,0,0,0,0,0,0,0,'DisplayOrder',17),
 (3,'LandUse','Land Use','tblLandUse',4,0,0,0,0,1,0,1,'LineID',1),
 (4,'Construction','Construction Phase','tblConstructionPhase',5,0,1,0,0,1,0,1,'PhaseNumber,LineID',1),
 (5,'Construction','Off-Road Equipment','tblOffRoadEquipment',6,0,1,1,0,1,1,1,'PhaseDisplayOrder,LineID',1),
 (6,'Construction','Trips and VMT','tblTripsAndVMT',7,0,1,0,0,1,1,1,'PhaseDisplayOrder,LineID',1),
 (7,'Construction','On-Road Fugitive Dust','tblOnRoadDust',8,0,1,0,0,1,1,1,'PhaseDisplayOrder,LineID',1),
 (8,'Construction','Demolition','tblDemolition',9,0,1,0,0,1,1,1,'PhaseDisplayOrder,LineID',1),
 (9,'Construction','Grading','tblGrading',10,0,1,0,0,1,1,1,'PhaseDisplayOrder,LineID',1),
 (10,'Construction','Architectural Coating','tblArchitecturalCoating',11,0,1,0,0,1,1,1,'PhaseDisplayOrder,LineID',1),
 (11,'Construction','Paving','tblPaving',12,0,1,0,0,0,1,1,'LineID',1),
 (12,'Mobile','Vehicle Trips','tblVehicleTrips',13,0,0,0,1,1,1,0,'LineID',1),
 (13,'Mobile','Vehicle Emission Factors','tblVehicleEF',14,1,0,0,0,1,0,0,'DisplayOrder,LineID',1),
 (14,'Mobile','Road Dust','tblRoadDust',15,0,0,0,0,1,1,0,'',1),
 (15,'Area','Woodstoves','tblWoodstoves',16,0,0,0,1,0,1,0,'LineID',1),
 (16,'Area','Fireplaces','tblFireplaces',17,0,0,0,1,0,1,0,'LineID',1),
 (17,'Area','Consumer Products','tblConsumerProducts',18,0,0,0,0,1,1,0,'',1),
 (18,'Area','Area Coating','tblAreaCoating',19,0,0,0,0,1,1,0,'',1),
 (19,'Area','Landscape Equipment','tblLandscapeEquipment',20,0,0,0,0,1,1,0,'',1),
 (20,'EnergyUse','Energy Use','tblEnergyUse',21,0,0,0,1,1,1,0,'LineID',1),
 (21,'Water','Water and Wastewater','tblWater',22,0,0,0,1,1,1,0,'LineID',1),
 (22,'SolidWaste','Solid Waste','tblSolidWaste',23,0,0,0,1,1,1,0,'LineID',1),
 (23,'Vegetation','Land Use Change','tblLandUseChange',24,0,0,0,0,1,1,1,'LineID',1),
 (24,'Vegetation','Sequestration','tblSequestration',25,0,0,0,0,1,1,1,'LineID',1),
 (25,'Mitigation','Construction Equipment Mitigation','tblConstEquipMitigation',26,0,0,0,0,1,0,1,'LineID',1),
 (26,'Mitigation','Construction Fugitive Dust Mitigation','tblConstDustMitigation',27,0,0,0,0,0,0,0,'',1),
 (27,'Mitigation','Area Mitigation','tblAreaMitigation',28,0,0,0,0,1,0,0,'',1),
 (28,'Mitigation','Energy Mitigation','tblEnergyMitigation',29,0,0,0,0,1,0,0,'',1),
 (29,'Mitigation','Appliance Mitigation','tblApplianceMitigation',30,0,0,0,0,0,0,1,'LineID',1),
 (30,'Mitigation','Water Mitigation','tblWaterMitigation',31,0,0,0,0,1,0,0,'',1),
 (31,'Mitigation','Waste Mitigation','tblWasteMitigation',32,0,0,0,0,1,0,0,'',1),
 (32,'Traffic','Land Use and Site Enhancement Mitigation','tblLandUseMitigation',33,0,0,0,0,1,0,0,'',1),
 (33,'Traffic','Commute Trip Reduction Mitigation','tblCommuteMitigation',34,0,0,0,0,1,0,0,'',1),
 (34,'OperationalOffRoadEquipment','Operational Off-Road Equipment','tblOperationalOffRoadEquipment',35,0,0,0,0,1,1,1,'LineID',1),
 (35,'Mobile','Fleet Mix','tblFleetMix',36,0,0,0,1,1,0,0,'LineID',1),
 (36,'OperationalStationarySources','Emergency Generators and Fire Pumps','tblStationaryGeneratorsPumpsUse',37,0,0,0,0,1,1,1,'LineID',1),
 (37,'OperationalStationarySources','Boilers','tblStationaryBoilersUse',38,0,0,0,0,1,1,1,'LineID',1),
 (38,'OperationalStationarySources','User Defined Stationary Sources','tblStationaryUserDefined',39,0,0,0,0,1,1,1,'LineID',1),
 (39,'OperationalStationarySources','Emergency Generators and Fire Pumps Emission Factors','tblStationaryGeneratorsPumpsEF',40,0,0,0,0,1,0,0,'LineID',1),
 (40,'OperationalStationarySources','Boilers Emission Factors','tblStationaryBoilersEF',41,0,0,0,0,1,0,0,'LineID',1);
-- ProjectCharacteristics
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (1,'ProjectName','Project Name',1,120,'T100','T100',NULL,NULL,0,0,1,NULL,1,0),
 (1,'LocationScope','Location Scope',2,120,'T50','T50','LocationScope',NULL,0,0,1,NULL,1,0),
 (1,'EMFAC_ID','EMFAC ID',3,120,'T50','T50','EMFAC_ID',NULL,0,0,1,NULL,1,0),
 (1,'Location','Location',4,120,'T50','T50',NULL,'LocationName',0,0,1,NULL,1,0),
 (1,'WindSpeed','Wind Speed',5,90,'N','D10',NULL,'LocationWindSpeed',0,0,1,NULL,1,0),
 (1,'PrecipitationFrequency','Precipitation Frequency',6,90,'N','D10',NULL,'LocationPrecipitationFrequency',0,0,1,NULL,1,0),
 (1,'ClimateZone','Climate Zone',7,60,'I','I','ClimateZone',NULL,0,0,1,NULL,1,0),
 (1,'UrbanizationLevel','Urbanization Level',8,120,'T50','T50','UrbanizationLevel','LocationUrbanizationLevel',0,0,1,NULL,1,0),
 (1,'OperationalYear','Operational Year',9,90,'N','D0','OperationalYear','OperationalYearDefault',0,0,1,NULL,1,0),
 (1,'ConstructionPhaseStartDate','Construction Phase Start Date',10,90,'Z','X',NULL,NULL,0,0,1,NULL,1,0),
 (1,'UtilityCompany','Utility Company',11,120,'T100','T100','UtilityCompany',NULL,0,0,1,NULL,1,0),
 (1,'CO2IntensityFactor','CO2 Intensity Factor',12,90,'N','D10',NULL,'UtilityCO2IntensityFactor',0,0,1,NULL,1,0),
 (1,'CH4IntensityFactor','CH4 Intensity Factor',13,90,'N','D10',NULL,'UtilityCH4IntensityFactor',0,0,1,NULL,1,0),
 (1,'N2OIntensityFactor','N2 O Intensity Factor',14,90,'N','D10',NULL,'UtilityN2OIntensityFactor',0,0,1,NULL,1,0),
 (1,'TotalPopulation','Total Population',15,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (1,'TotalLotAcreage','Total Lot Acreage',16,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (1,'TotalEmployment','Total Employment',17,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (1,'WorkerTripFactor','Worker Trip Factor',18,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (1,'UsingHistoricalEnergyUseData','Using Historical Energy Use Data',19,60,'B','B',NULL,NULL,0,0,1,NULL,1,0);
-- Pollutants
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (2,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (2,'PollutantName','Short Name',2,0,'T20','T20',NULL,NULL,0,0,0,NULL,0,0),
 (2,'PollutantFullName','Pollutant',3,200,'T100','T100',NULL,NULL,0,0,1,NULL,1,0),
 (2,'PollutantType','Type',4,120,'T20','T20',NULL,NULL,0,0,1,NULL,1,0),
 (2,'PollutantSelection','Selected',5,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (2,'DisplayOrder','Display Order',6,0,'I','I',NULL,NULL,0,0,0,NULL,0,0);
-- LandUse
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (3,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (3,'LandUseType','Land Use Type',2,120,'T50','T50','LandUseType',NULL,0,0,1,NULL,1,0),
 (3,'LandUseSubType','Land Use Subtype',3,200,'T100','T100','LandUseSubType',NULL,0,0,1,NULL,1,0),
 (3,'LandUseUnitAmount','Unit Amount',4,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (3,'LandUseSizeMetric','Size Metric',5,120,'T50','T50',NULL,'LandUseSizeMetric',0,0,1,NULL,1,0),
 (3,'LotAcreage','Lot Acreage',6,90,'N','D10',NULL,'LandUseLotAcreage',0,0,1,NULL,1,0),
 (3,'LandUseSquareFeet','Floor Surface Area',7,90,'N','D10',NULL,'LandUseSquareFeet',0,0,1,NULL,1,0),
 (3,'Population','Population',8,60,'I','I',NULL,'LandUsePopulation',0,0,1,NULL,1,0),
 (3,'Employment','Employment',9,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (3,'BuildingSpaceSquareFeet','Building Space',10,0,'N','D10',NULL,'LandUseSquareFeet',0,0,0,NULL,0,0),
 (3,'GreenSpaceSquareFeet','Green Space',11,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (3,'RecSwimmingAreaSquareFeet','Recreational Swimming Area',12,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (3,'GreenSpaceAllowEdit','Green Space Allowed',13,0,'B','B',NULL,'LandUseGreenSpaceAllowEdit',0,0,0,NULL,0,0),
 (3,'RecSwimmingAreaAllowEdit','Swimming Area Allowed',14,0,'B','B',NULL,'LandUseRecSwimmingAreaAllowEdit',0,0,0,NULL,0,0);
-- ConstructionPhase
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (4,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (4,'PhaseNumber','Phase Number',2,60,'I','I',NULL,NULL,0,0,1,NULL,1,0),
 (4,'PhaseName','Phase Name',3,160,'T100','T100',NULL,NULL,0,0,1,NULL,1,0),
 (4,'PhaseType','Phase Type',4,140,'T50','T50','PhaseType',NULL,0,0,1,NULL,1,0),
 (4,'PhaseStartDate','Start Date',5,90,'X','X',NULL,'Constant=null',0,0,1,NULL,1,0),
 (4,'PhaseEndDate','End Date',6,90,'X','X',NULL,'PhaseEndDate',0,0,1,NULL,1,0),
 (4,'NumDaysWeek','Num Days Week',7,60,'I','I','NumDaysWeek','PhaseNumDaysWeek',0,0,1,NULL,1,0),
 (4,'NumDays','Num Days',8,90,'N','D10',NULL,'PhaseNumDays',0,0,1,NULL,1,0),
 (4,'DCY','DCY',9,0,'N','D10',NULL,NULL,0,0,0,NULL,0,0),
 (4,'PhaseDescription','Phase Description',10,200,'T200','T200',NULL,NULL,0,0,1,NULL,1,0);
-- OffRoadEquipment
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (5,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (5,'PhaseName','Phase Name',2,0,'T100','T100',NULL,NULL,0,0,0,NULL,0,0),
 (5,'OffRoadEquipmentType','Off-Road Equipment Type',3,200,'T100','T100','OffRoadEquipmentType','DefaultOffRoadEquipmentType',1,0,1,NULL,1,0),
 (5,'OffRoadEquipmentUnitAmount','Amount',4,60,'I','I',NULL,'OffRoadEquipmentUnitAmount',0,0,1,NULL,1,0),
 (5,'UsageHours','Usage Hours',5,90,'N','D10',NULL,'OffRoadEquipmentUsageHours',0,0,1,NULL,1,0),
 (5,'HorsePower','Horse Power',6,60,'I','I',NULL,'OffRoadEquipmentHorsePower',0,0,1,NULL,1,0),
 (5,'LoadFactor','Load Factor',7,90,'N','D10',NULL,'OffRoadEquipmentLoadFactor',0,0,1,NULL,1,0);
-- TripsAndVMT
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (6,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (6,'PhaseName','Phase Name',2,160,'T100','T100','ConstructionPhaseName',NULL,0,0,1,NULL,1,0),
 (6,'OffRoadEquipmentCount','Off-Road Equipment Count',3,60,'I','I',NULL,'OffRoadEquipmentCountByPhase',0,0,1,NULL,1,0),
 (6,'WorkerTripNumber','Worker Trip Number',4,90,'N','D10',NULL,'WorkerTripNumber',0,0,1,NULL,1,0),
 (6,'VendorTripNumber','Vendor Trip Number',5,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (6,'HaulingTripNumber','Hauling Trip Number',6,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (6,'WorkerTripLength','Worker Trip Length',7,90,'N','D10',NULL,'Constant=10.8',0,0,1,NULL,1,0),
 (6,'VendorTripLength','Vendor Trip Length',8,90,'N','D10',NULL,'Constant=7.3',0,0,1,NULL,1,0),
 (6,'HaulingTripLength','Hauling Trip Length',9,90,'N','D10',NULL,'Constant=20',0,0,1,NULL,1,0),
 (6,'WorkerVehicleClass','Worker Vehicle Class',10,120,'T50','T50','VehicleClass',NULL,0,0,1,NULL,1,0),
 (6,'VendorVehicleClass','Vendor Vehicle Class',11,120,'T50','T50','VehicleClass',NULL,0,0,1,NULL,1,0),
 (6,'HaulingVehicleClass','Hauling Vehicle Class',12,120,'T50','T50','VehicleClass',NULL,0,0,1,NULL,1,0);
-- OnRoadDust
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (7,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (7,'PhaseName','Phase Name',2,160,'T100','T100','ConstructionPhaseName',NULL,0,0,1,NULL,1,0),
 (7,'WorkerPercentPave','Worker Percent Pave',3,90,'N','D10',NULL,'OnRoadDustWorkerPercentPave',0,0,1,NULL,1,0),
 (7,'VendorPercentPave','Vendor Percent Pave',4,90,'N','D10',NULL,'Constant=100',0,0,1,NULL,1,0),
 (7,'HaulingPercentPave','Hauling Percent Pave',5,90,'N','D10',NULL,'Constant=100',0,0,1,NULL,1,0),
 (7,'RoadSiltLoading','Road Silt Loading',6,90,'N','D10',NULL,'Constant=0.1',0,0,1,NULL,1,0),
 (7,'MaterialSiltContent','Material Silt Content',7,90,'N','D10',NULL,'Constant=8.5',0,0,1,NULL,1,0),
 (7,'MaterialMoistureContent','Material Moisture Content',8,90,'N','D10',NULL,'Constant=0.5',0,0,1,NULL,1,0),
 (7,'AverageVehicleWeight','Average Vehicle Weight',9,90,'N','D10',NULL,'Constant=2.4',0,0,1,NULL,1,0),
 (7,'MeanVehicleSpeed','Mean Vehicle Speed',10,90,'N','D10',NULL,'Constant=40',0,0,1,NULL,1,0);
-- Demolition
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (8,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (8,'PhaseName','Phase Name',2,160,'T100','T100','DemolitionPhaseName',NULL,0,0,1,NULL,1,0),
 (8,'DemolitionSizeMetric','Size Metric',3,180,'T100','T100','DemolitionSizeMetric',NULL,0,0,1,NULL,1,0),
 (8,'DemolitionUnitAmount','Amount',4,90,'N','D10',NULL,'DemolitionUnitAmount',0,0,1,NULL,1,0),
 (8,'DemolitionTons','Tons',5,0,'N','D10',NULL,NULL,0,0,0,NULL,0,0);
-- Grading
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (9,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (9,'PhaseName','Phase Name',2,160,'T100','T100','GradingPhaseName',NULL,0,0,1,NULL,1,0),
 (9,'GradingSizeMetric','Size Metric',3,120,'T50','T50','GradingSizeMetric',NULL,0,0,1,NULL,1,0),
 (9,'MaterialImported','Material Imported',4,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (9,'MaterialExported','Material Exported',5,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (9,'ImportExportPhased','Import Export Phased',6,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (9,'AcresOfGrading','Acres of Grading',7,90,'N','D10',NULL,'AcresOfGrading',0,0,1,NULL,1,0);
-- ArchitecturalCoating
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (10,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (10,'PhaseName','Phase Name',2,160,'T100','T100','CoatingPhaseName',NULL,0,0,1,NULL,1,0),
 (10,'ArchitecturalCoatingStartDate','Start Date',3,0,'X','X',NULL,NULL,0,0,0,NULL,0,0),
 (10,'ArchitecturalCoatingEndDate','End Date',4,0,'X','X',NULL,NULL,0,0,0,NULL,0,0),
 (10,'ConstArea_Residential_Interior','Area Residential Interior',5,90,'N','D10',NULL,'CoatingResidentialInterior',0,0,1,NULL,1,0),
 (10,'ConstArea_Residential_Exterior','Area Residential Exterior',6,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (10,'ConstArea_Nonresidential_Interior','Area Nonresidential Interior',7,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (10,'ConstArea_Nonresidential_Exterior','Area Nonresidential Exterior',8,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (10,'ConstArea_Parking','Area Parking',9,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0);
-- Paving
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (11,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (11,'PhaseName','Phase Name',2,0,'T100','T100',NULL,NULL,0,0,0,NULL,0,0),
 (11,'PavingAcres','Paving Acres',3,90,'N','D10',NULL,'PavingAcres',0,0,1,NULL,1,0);
-- VehicleTrips
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (12,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (12,'VehicleTripsLandUseSubType','Land Use Subtype',2,200,'T100','T100',NULL,'VehicleTripsLandUseSubType',0,0,1,NULL,1,0),
 (12,'WD_TR','Weekday Trip Rate',3,90,'N','D10',NULL,'TripRateWD_TR',0,0,1,NULL,1,0),
 (12,'ST_TR','Saturday Trip Rate',4,90,'N','D10',NULL,'TripRateST_TR',0,0,1,NULL,1,0),
 (12,'SU_TR','Sunday Trip Rate',5,90,'N','D10',NULL,'TripRateSU_TR',0,0,1,NULL,1,0),
 (12,'HW_TL','HW Trip Length',6,90,'N','D10',NULL,'Constant=10.8',0,0,1,NULL,1,0),
 (12,'HS_TL','HS Trip Length',7,90,'N','D10',NULL,'Constant=7.3',0,0,1,NULL,1,0),
 (12,'HO_TL','HO Trip Length',8,90,'N','D10',NULL,'Constant=7.5',0,0,1,NULL,1,0),
 (12,'CC_TL','CC Trip Length',9,90,'N','D10',NULL,'Constant=9.5',0,0,1,NULL,1,0),
 (12,'CW_TL','CW Trip Length',10,90,'N','D10',NULL,'Constant=14.7',0,0,1,NULL,1,0),
 (12,'CNW_TL','CNW Trip Length',11,90,'N','D10',NULL,'Constant=6.6',0,0,1,NULL,1,0),
 (12,'HW_TTP','HW Trip Type Percent',12,90,'N','D10',NULL,'TripRateHW_TTP',0,0,1,NULL,1,0),
 (12,'HS_TTP','HS Trip Type Percent',13,90,'N','D10',NULL,'TripRateHS_TTP',0,0,1,NULL,1,0),
 (12,'HO_TTP','HO Trip Type Percent',14,90,'N','D10',NULL,'TripRateHO_TTP',0,0,1,NULL,1,0),
 (12,'CC_TTP','CC Trip Type Percent',15,90,'N','D10',NULL,'TripRateCC_TTP',0,0,1,NULL,1,0),
 (12,'CW_TTP','CW Trip Type Percent',16,90,'N','D10',NULL,'TripRateCW_TTP',0,0,1,NULL,1,0),
 (12,'CNW_TTP','CNW Trip Type Percent',17,90,'N','D10',NULL,'TripRateCNW_TTP',0,0,1,NULL,1,0),
 (12,'PR_TP','Primary Trip Percent',18,90,'N','D10',NULL,'TripRatePR_TP',0,0,1,NULL,1,0),
 (12,'DV_TP','Diverted Trip Percent',19,90,'N','D10',NULL,'TripRateDV_TP',0,0,1,NULL,1,0),
 (12,'PB_TP','Pass-by Trip Percent',20,90,'N','D10',NULL,'TripRatePB_TP',0,0,1,NULL,1,0);
-- VehicleEF
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (13,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (13,'Season','Season',2,0,'T1','T1',NULL,NULL,0,0,0,NULL,0,0),
 (13,'EmissionType','Emission Type',3,140,'T100','T100',NULL,NULL,0,0,1,NULL,1,0),
 (13,'DisplayOrder','Display Order',4,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (13,'LDA','LDA',5,70,'N','S4',NULL,'VehicleEFLDA',0,0,1,NULL,1,0),
 (13,'LDT1','LDT1',6,70,'N','S4',NULL,'VehicleEFLDT1',0,0,1,NULL,1,0),
 (13,'LDT2','LDT2',7,70,'N','S4',NULL,'VehicleEFLDT2',0,0,1,NULL,1,0),
 (13,'MDV','MDV',8,70,'N','S4',NULL,'VehicleEFMDV',0,0,1,NULL,1,0),
 (13,'LHD1','LHD1',9,70,'N','S4',NULL,'VehicleEFLHD1',0,0,1,NULL,1,0),
 (13,'LHD2','LHD2',10,70,'N','S4',NULL,'VehicleEFLHD2',0,0,1,NULL,1,0),
 (13,'MHD','MHD',11,70,'N','S4',NULL,'VehicleEFMHD',0,0,1,NULL,1,0),
 (13,'HHD','HHD',12,70,'N','S4',NULL,'VehicleEFHHD',0,0,1,NULL,1,0),
 (13,'OBUS','OBUS',13,70,'N','S4',NULL,'VehicleEFOBUS',0,0,1,NULL,1,0),
 (13,'UBUS','UBUS',14,70,'N','S4',NULL,'VehicleEFUBUS',0,0,1,NULL,1,0),
 (13,'MCY','MCY',15,70,'N','S4',NULL,'VehicleEFMCY',0,0,1,NULL,1,0),
 (13,'SBUS','SBUS',16,70,'N','S4',NULL,'VehicleEFSBUS',0,0,1,NULL,1,0),
 (13,'MH','MH',17,70,'N','S4',NULL,'VehicleEFMH',0,0,1,NULL,1,0);
-- RoadDust
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (14,'CARB_PM_VMT','CARB PM VMT',1,60,'B','B',NULL,'LocationCARB_PM_VMT',0,0,1,NULL,1,0),
 (14,'MaterialMoistureContent','Material Moisture Content',2,90,'N','D10',NULL,'Constant=0.5',0,0,1,NULL,1,0),
 (14,'MaterialSiltContent','Material Silt Content',3,90,'N','D10',NULL,'Constant=4.3',0,0,1,NULL,1,0),
 (14,'MeanVehicleSpeed','Mean Vehicle Speed',4,90,'N','D10',NULL,'Constant=40',0,0,1,NULL,1,0),
 (14,'MobileAverageVehicleWeight','Mobile Average Vehicle Weight',5,90,'N','D10',NULL,'Constant=2.4',0,0,1,NULL,1,0),
 (14,'RoadPercentPave','Road Percent Pave',6,90,'N','D10',NULL,'Constant=100',0,0,1,NULL,1,0),
 (14,'RoadSiltLoading','Road Silt Loading',7,90,'N','D10',NULL,'Constant=0.1',0,0,1,NULL,1,0);
-- Woodstoves
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (15,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (15,'WoodstovesLandUseSubType','Land Use Subtype',2,200,'T100','T100',NULL,'WoodstovesLandUseSubType',0,0,1,NULL,1,0),
 (15,'NumberWoodstoves','Number of Woodstoves',3,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (15,'NumberNoncatalytic','Number Noncatalytic',4,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (15,'NumberCatalytic','Number Catalytic',5,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (15,'NumberPellet','Number Pellet',6,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (15,'WoodstoveDayYear','Days per Year',7,90,'N','D10',NULL,'Constant=82',0,0,1,NULL,1,0),
 (15,'WoodstoveWoodMass','Wood Mass per Year',8,90,'N','D10',NULL,'Constant=999.6',0,0,1,NULL,1,0);
-- Fireplaces
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (16,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (16,'FireplacesLandUseSubType','Land Use Subtype',2,200,'T100','T100',NULL,'FireplacesLandUseSubType',0,0,1,NULL,1,0),
 (16,'NumberWood','Number Wood',3,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (16,'NumberGas','Number Gas',4,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (16,'NumberPropane','Number Propane',5,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (16,'NumberNoFireplace','Number No Fireplace',6,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (16,'FireplaceDayYear','Days per Year',7,90,'N','D10',NULL,'Constant=82',0,0,1,NULL,1,0),
 (16,'FireplaceHourDay','Hours per Day',8,90,'N','D10',NULL,'Constant=3',0,0,1,NULL,1,0),
 (16,'FireplaceWoodMass','Wood Mass per Year',9,90,'N','D10',NULL,'Constant=1019.2',0,0,1,NULL,1,0);
-- ConsumerProducts
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (17,'ROG_EF','ROG EF',1,90,'N','D10',NULL,'Constant=2.14E-05',0,0,1,NULL,1,0),
 (17,'ROG_EF_Degreaser','ROG EF Degreaser',2,90,'N','D10',NULL,'Constant=3.527E-06',0,0,1,NULL,1,0),
 (17,'ROG_EF_PesticidesFertilizers','ROG EF Pesticides Fertilizers',3,90,'N','D10',NULL,'Constant=5.152E-08',0,0,1,NULL,1,0);
-- AreaCoating
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (18,'AreaCoatingYear','Area Coating Year',1,60,'I','I',NULL,'AreaCoatingYearOfProject',0,0,1,NULL,1,0),
 (18,'Area_EF_Nonresidential_Exterior','Area EF Nonresidential Exterior',2,90,'N','D10',NULL,'Constant=150',0,0,1,NULL,1,0),
 (18,'Area_EF_Nonresidential_Interior','Area EF Nonresidential Interior',3,90,'N','D10',NULL,'Constant=100',0,0,1,NULL,1,0),
 (18,'Area_EF_Parking','Area EF Parking',4,90,'N','D10',NULL,'Constant=150',0,0,1,NULL,1,0),
 (18,'Area_EF_Residential_Exterior','Area EF Residential Exterior',5,90,'N','D10',NULL,'Constant=100',0,0,1,NULL,1,0),
 (18,'Area_EF_Residential_Interior','Area EF Residential Interior',6,90,'N','D10',NULL,'Constant=50',0,0,1,NULL,1,0),
 (18,'Area_Nonresidential_Exterior','Area Nonresidential Exterior',7,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (18,'Area_Nonresidential_Interior','Area Nonresidential Interior',8,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (18,'Area_Parking','Area Parking',9,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (18,'Area_Residential_Exterior','Area Residential Exterior',10,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (18,'Area_Residential_Interior','Area Residential Interior',11,90,'N','D10',NULL,'Constant=null',0,0,1,NULL,1,0),
 (18,'ReapplicationRatePercent','Reapplication Rate Percent',12,90,'N','D10',NULL,'Constant=10',0,0,1,NULL,1,0);
-- LandscapeEquipment
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (19,'NumberSnowDays','Number Snow Days',1,60,'I','I',NULL,'Constant=0',0,0,1,NULL,1,0),
 (19,'NumberSummerDays','Number Summer Days',2,60,'I','I',NULL,'Constant=250',0,0,1,NULL,1,0);
-- EnergyUse
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (20,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (20,'EnergyUseLandUseSubType','Land Use Subtype',2,200,'T100','T100',NULL,'EnergyUseLandUseSubType',0,0,1,NULL,1,0),
 (20,'T24E','Title 24 Electricity',3,90,'N','D10',NULL,'EnergyUseT24E',0,0,1,NULL,1,0),
 (20,'NT24E','Non-Title 24 Electricity',4,90,'N','D10',NULL,'EnergyUseNT24E',0,0,1,NULL,1,0),
 (20,'LightingElect','Lighting Electricity',5,90,'N','D10',NULL,'EnergyUseLightingElect',0,0,1,NULL,1,0),
 (20,'T24NG','Title 24 Natural Gas',6,90,'N','D10',NULL,'EnergyUseT24NG',0,0,1,NULL,1,0),
 (20,'NT24NG','Non-Title 24 Natural Gas',7,90,'N','D10',NULL,'EnergyUseNT24NG',0,0,1,NULL,1,0);
-- Water
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (21,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (21,'WaterLandUseSubType','Land Use Subtype',2,200,'T100','T100',NULL,'WaterLandUseSubType',0,0,1,NULL,1,0),
 (21,'IndoorWaterUseRate','Indoor Water Use Rate',3,90,'N','D10',NULL,'WaterIndoorWaterUseRate',0,0,1,NULL,1,0),
 (21,'OutdoorWaterUseRate','Outdoor Water Use Rate',4,90,'N','D10',NULL,'WaterOutdoorWaterUseRate',0,0,1,NULL,1,0),
 (21,'ElectricityIntensityFactorToSupply','Electricity to Supply',5,90,'N','D10',NULL,'Constant=9727',0,0,1,NULL,1,0),
 (21,'ElectricityIntensityFactorToTreat','Electricity to Treat',6,90,'N','D10',NULL,'Constant=111',0,0,1,NULL,1,0),
 (21,'ElectricityIntensityFactorToDistribute','Electricity to Distribute',7,90,'N','D10',NULL,'Constant=1272',0,0,1,NULL,1,0),
 (21,'ElectricityIntensityFactorForWastewaterTreatment','Electricity for Wastewater Treatment',8,90,'N','D10',NULL,'Constant=1911',0,0,1,NULL,1,0),
 (21,'SepticTankPercent','Septic Tank Percent',9,90,'N','D10',NULL,'Constant=10.33',0,0,1,NULL,1,0),
 (21,'AerobicPercent','Aerobic Percent',10,90,'N','D10',NULL,'Constant=87.46',0,0,1,NULL,1,0),
 (21,'AnaerobicandFacultativeLagoonsPercent','Lagoons Percent',11,90,'N','D10',NULL,'Constant=2.21',0,0,1,NULL,1,0),
 (21,'AnaDigestCombDigestGasPercent','Anaerobic Digestion Combustion Percent',12,90,'N','D10',NULL,'Constant=100',0,0,1,NULL,1,0),
 (21,'AnaDigestCogenCombDigestGasPercent','Anaerobic Digestion Cogeneration Percent',13,90,'N','D10',NULL,'Constant=0',0,0,1,NULL,1,0);
-- SolidWaste
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (22,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (22,'SolidWasteLandUseSubType','Land Use Subtype',2,200,'T100','T100',NULL,'SolidWasteLandUseSubType',0,0,1,NULL,1,0),
 (22,'SolidWasteGenerationRate','Solid Waste Generation Rate',3,90,'N','D10',NULL,'SolidWasteGenerationRate',0,0,1,NULL,1,0),
 (22,'LandFillNoGasCapture','Landfill No Gas Capture',4,90,'N','D10',NULL,'Constant=6',0,0,1,NULL,1,0),
 (22,'LandFillCaptureGasFlare','Landfill Gas Flare',5,90,'N','D10',NULL,'Constant=94',0,0,1,NULL,1,0),
 (22,'LandFillCaptureGasEnergyRecovery','Landfill Gas Energy Recovery',6,90,'N','D10',NULL,'Constant=0',0,0,1,NULL,1,0);
-- LandUseChange
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (23,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (23,'VegetationLandUseType','Vegetation Land Use Type',2,160,'T100','T100','VegetationLandUseType',NULL,0,0,1,NULL,1,0),
 (23,'VegetationLandUseSubType','Vegetation Land Use Subtype',3,160,'T100','T100','VegetationLandUseSubType',NULL,0,0,1,NULL,1,0),
 (23,'AcresBegin','Initial Acres',4,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (23,'AcresEnd','Final Acres',5,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (23,'CO2peracre','CO2 per Acre',6,90,'N','D10',NULL,'VegetationCO2peracre',0,0,1,NULL,1,0);
-- Sequestration
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (24,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (24,'BroadSpeciesClass','Broad Species Class',2,160,'T100','T100','BroadSpeciesClass',NULL,0,0,1,NULL,1,0),
 (24,'NumberOfNewTrees','Number of New Trees',3,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (24,'CO2perTree','Annual CO2 accumulation per tree',4,90,'N','D10',NULL,'SequestrationCO2perTree',0,0,1,NULL,1,0);
-- ConstEquipMitigation
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (25,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (25,'ConstMitigationEquipmentType','Equipment Type',2,200,'T100','T100','ProjectOffRoadEquipmentType',NULL,0,0,1,NULL,1,0),
 (25,'FuelType','Fuel Type',3,120,'T30','T30','FuelType',NULL,0,0,1,NULL,1,0),
 (25,'TotalNumberOfEquipmentMitigated','Total Number of Equipment',4,60,'I','I',NULL,NULL,0,0,1,NULL,1,0),
 (25,'NumberOfEquipmentMitigated','Number of Equipment Mitigated',5,60,'I','I',NULL,NULL,0,0,1,NULL,1,0),
 (25,'Tier','Tier',6,120,'T30','T30','Tier',NULL,0,0,1,NULL,1,0),
 (25,'DPF','DPF',7,120,'T30','T30','DPF',NULL,0,0,1,NULL,1,0),
 (25,'OxidationCatalyst','Oxidation Catalyst',8,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0);
-- ConstDustMitigation
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (26,'WaterExposedAreaFrequency','Water Exposed Area Frequency',1,90,'N','D10','WaterExposedAreaFrequency',NULL,0,0,1,NULL,1,0),
 (26,'CleanPavedRoadCheck','Clean Paved Road Check',2,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (26,'CleanPavedRoadPercentReduction','Clean Paved Road Percent Reduction',3,90,'N','D10',NULL,'Constant=9',0,0,1,NULL,1,0),
 (26,'ReplaceGroundCoverCheck','Replace Ground Cover Check',4,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (26,'ReplaceGroundCoverPM10PercentReduction','Replace Ground Cover PM10 Percent Reduction',5,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (26,'ReplaceGroundCoverPM25PercentReduction','Replace Ground Cover PM25 Percent Reduction',6,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (26,'SoilStabilizerCheck','Soil Stabilizer Check',7,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (26,'SoilStabilizerPM10PercentReduction','Soil Stabilizer PM10 Percent Reduction',8,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (26,'SoilStabilizerPM25PercentReduction','Soil Stabilizer PM25 Percent Reduction',9,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (26,'WaterExposedAreaCheck','Water Exposed Area Check',10,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (26,'WaterExposedAreaPM10PercentReduction','Water Exposed Area PM10 Percent Reduction',11,90,'N','D10',NULL,'Constant=55',0,0,1,NULL,1,0),
 (26,'WaterExposedAreaPM25PercentReduction','Water Exposed Area PM25 Percent Reduction',12,90,'N','D10',NULL,'Constant=55',0,0,1,NULL,1,0),
 (26,'WaterUnpavedRoadMoistureContent','Water Unpaved Road Moisture Content',13,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (26,'WaterUnpavedRoadMoistureContentCheck','Water Unpaved Road Moisture Content Check',14,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (26,'WaterUnpavedRoadVehicleSpeed','Water Unpaved Road Vehicle Speed',15,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (26,'WaterUnpavedRoadVehicleSpeedCheck','Water Unpaved Road Vehicle Speed Check',16,60,'B','B',NULL,NULL,0,0,1,NULL,1,0);
-- AreaMitigation
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (27,'HearthOnlyNaturalGasHearthCheck','Hearth Only Natural Gas Hearth Check',1,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'LandscapeChainsawCheck','Landscape Chainsaw Check',2,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'LandscapeChainsawPercentElectric','Landscape Chainsaw Percent Electric',3,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (27,'LandscapeLawnmowerCheck','Landscape Lawnmower Check',4,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'LandscapeLawnmowerPercentElectric','Landscape Lawnmower Percent Electric',5,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (27,'LandscapeLeafblowerCheck','Landscape Leafblower Check',6,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'LandscapeLeafblowerPercentElectric','Landscape Leafblower Percent Electric',7,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (27,'NoHearthCheck','No Hearth Check',8,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'UseLowVOCCleaningSuppliesCheck','Use Low VOC Cleaning Supplies Check',9,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'UseLowVOCPaintNonresidentialExteriorCheck','Use Low VOC Paint Nonresidential Exterior Check',10,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'UseLowVOCPaintNonresidentialExteriorValue','Use Low VOC Paint Nonresidential Exterior Value',11,90,'N','D10',NULL,'Constant=150',0,0,1,NULL,1,0),
 (27,'UseLowVOCPaintNonresidentialInteriorCheck','Use Low VOC Paint Nonresidential Interior Check',12,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'UseLowVOCPaintNonresidentialInteriorValue','Use Low VOC Paint Nonresidential Interior Value',13,90,'N','D10',NULL,'Constant=100',0,0,1,NULL,1,0),
 (27,'UseLowVOCPaintParkingCheck','Use Low VOC Paint Parking Check',14,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'UseLowVOCPaintParkingValue','Use Low VOC Paint Parking Value',15,90,'N','D10',NULL,'Constant=150',0,0,1,NULL,1,0),
 (27,'UseLowVOCPaintResidentialExteriorCheck','Use Low VOC Paint Residential Exterior Check',16,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'UseLowVOCPaintResidentialExteriorValue','Use Low VOC Paint Residential Exterior Value',17,90,'N','D10',NULL,'Constant=100',0,0,1,NULL,1,0),
 (27,'UseLowVOCPaintResidentialInteriorCheck','Use Low VOC Paint Residential Interior Check',18,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (27,'UseLowVOCPaintResidentialInteriorValue','Use Low VOC Paint Residential Interior Value',19,90,'N','D10',NULL,'Constant=50',0,0,1,NULL,1,0);
-- EnergyMitigation
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (28,'ExceedTitle24Check','Exceed Title24 Check',1,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (28,'ExceedTitle24CheckPercentImprovement','Exceed Title24 Check Percent Improvement',2,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (28,'InstallHighEfficiencyLightingCheck','Install High Efficiency Lighting Check',3,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (28,'InstallHighEfficiencyLightingPercentEnergyReduction','Install High Efficiency Lighting Percent Energy Reduction',4,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (28,'KwhGenerated','Kwh Generated',5,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (28,'KwhGeneratedCheck','Kwh Generated Check',6,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (28,'OnSiteRenewableEnergyCheck','On Site Renewable Energy Check',7,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (28,'PercentOfElectricityUseGenerated','Percent Of Electricity Use Generated',8,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (28,'PercentOfElectricityUseGeneratedCheck','Percent Of Electricity Use Generated Check',9,60,'B','B',NULL,NULL,0,0,1,NULL,1,0);
-- ApplianceMitigation
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (29,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (29,'ApplianceType','Appliance Type',2,120,'T30','T30','ApplianceType',NULL,0,0,1,NULL,1,0),
 (29,'ApplianceLandUseSubType','Land Use Subtype',3,120,'T30','T30','ProjectLandUseSubType',NULL,0,0,1,NULL,1,0),
 (29,'PercentImprovement','Percent Improvement',4,90,'N','D10',NULL,'AppliancePercentImprovement',0,0,1,NULL,1,0);
-- WaterMitigation
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (30,'ApplyWaterConservationStrategyCheck','Apply Water Conservation Strategy Check',1,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (30,'ApplyWaterConservationStrategyPercentReductionIndoor','Apply Water Conservation Strategy Percent Reduction Indoor',2,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (30,'ApplyWaterConservationStrategyPercentReductionOutdoor','Apply Water Conservation Strategy Percent Reduction Outdoor',3,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (30,'ETWU','ETWU',4,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (30,'Evapotranspiration','Evapotranspiration',5,90,'N','D10',NULL,'Constant=50',0,0,1,NULL,1,0),
 (30,'InstallLowFlowBathroomFaucetCheck','Install Low Flow Bathroom Faucet Check',6,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (30,'InstallLowFlowKitchenFaucetCheck','Install Low Flow Kitchen Faucet Check',7,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (30,'InstallLowFlowShowerCheck','Install Low Flow Shower Check',8,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (30,'InstallLowFlowToiletCheck','Install Low Flow Toilet Check',9,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (30,'MAWA','MAWA',10,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (30,'PercentIndoorGreyWaterUse','Percent Indoor Grey Water Use',11,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (30,'PercentIndoorReclaimedWaterUse','Percent Indoor Reclaimed Water Use',12,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (30,'PercentOutdoorGreyWaterUse','Percent Outdoor Grey Water Use',13,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (30,'PercentOutdoorReclaimedWaterUse','Percent Outdoor Reclaimed Water Use',14,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (30,'PercentReductionInFlowBathroomFaucet','Percent Reduction In Flow Bathroom Faucet',15,90,'N','D10',NULL,'Constant=32',0,0,1,NULL,1,0),
 (30,'PercentReductionInFlowKitchenFaucet','Percent Reduction In Flow Kitchen Faucet',16,90,'N','D10',NULL,'Constant=18',0,0,1,NULL,1,0),
 (30,'PercentReductionInFlowShower','Percent Reduction In Flow Shower',17,90,'N','D10',NULL,'Constant=20',0,0,1,NULL,1,0),
 (30,'PercentReductionInFlowToilet','Percent Reduction In Flow Toilet',18,90,'N','D10',NULL,'Constant=20',0,0,1,NULL,1,0),
 (30,'TurfReductionCheck','Turf Reduction Check',19,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (30,'TurfReductionPercentReduction','Turf Reduction Percent Reduction',20,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (30,'TurfReductionTurfArea','Turf Reduction Turf Area',21,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (30,'UseGreyWaterCheck','Use Grey Water Check',22,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (30,'UseReclaimedWaterCheck','Use Reclaimed Water Check',23,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (30,'UseWaterEfficientIrrigationSystemCheck','Use Water Efficient Irrigation System Check',24,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (30,'UseWaterEfficientIrrigationSystemPercentReduction','Use Water Efficient Irrigation System Percent Reduction',25,90,'N','D10',NULL,'Constant=6.1',0,0,1,NULL,1,0),
 (30,'WaterEfficientLandscapeCheck','Water Efficient Landscape Check',26,60,'B','B',NULL,NULL,0,0,1,NULL,1,0);
-- WasteMitigation
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (31,'InstituteRecyclingAndCompostingServicesCheck','Institute Recycling And Composting Services Check',1,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (31,'InstituteRecyclingAndCompostingServicesWastePercentReduction','Institute Recycling And Composting Services Waste Percent Reduction',2,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0);
-- LandUseMitigation
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (32,'ImprovePedestrianNetworkSelection','Improve Pedestrian Network Selection',1,120,'T50','T50','ImprovePedestrianNetworkSelection',NULL,0,0,1,NULL,1,0),
 (32,'IncreaseTransitFrequencyImplementationLevel','Increase Transit Frequency Implementation Level',2,120,'T50','T50','ImplementationLevel',NULL,0,0,1,NULL,1,0),
 (32,'ProjectSetting','Project Setting',3,120,'T30','T30','ProjectSetting','Constant=''Suburban Center''',0,0,1,NULL,1,0),
 (32,'ProvideTrafficCalmingMeasuresPercentIntersection','Provide Traffic Calming Measures Percent Intersection',4,120,'T50','T50','PercentChoice','Constant=''0''',0,0,1,NULL,1,0),
 (32,'ProvideTrafficCalmingMeasuresPercentStreet','Provide Traffic Calming Measures Percent Street',5,120,'T50','T50','PercentChoice','Constant=''0''',0,0,1,NULL,1,0),
 (32,'ElasticityRespectToIncreasedTrasitFreq','Elasticity Respect To Increased Trasit Freq',6,90,'N','D10',NULL,'Constant=0.5',0,0,1,NULL,1,0),
 (32,'ElasticityRespectToServiceCoverage','Elasticity Respect To Service Coverage',7,90,'N','D10',NULL,'Constant=0.3',0,0,1,NULL,1,0),
 (32,'ExpandTransitNetworkCheck','Expand Transit Network Check',8,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ExpandTransitNetworkTransitCoveragePercentIncrease','Expand Transit Network Transit Coverage Percent Increase',9,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ImplementNEVNetworkCheck','Implement NEV Network Check',10,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ImplementNEVNetworkNumber','Implement NEV Network Number',11,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ImproveDestinationAccessibilityCheck','Improve Destination Accessibility Check',12,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ImproveDestinationAccessibilityDistance','Improve Destination Accessibility Distance',13,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ImprovePedestrianNetworkCheck','Improve Pedestrian Network Check',14,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ImproveWalkabilityDesignCheck','Improve Walkability Design Check',15,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ImproveWalkabilityDesignIntersections','Improve Walkability Design Intersections',16,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IncreaseDensityCheck','Increase Density Check',17,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IncreaseDensityDUPerAcre','Increase Density DU Per Acre',18,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IncreaseDensityJobPerAcre','Increase Density Job Per Acre',19,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IncreaseDiversityCheck','Increase Diversity Check',20,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IncreaseDiversityNumber','Increase Diversity Number',21,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IncreaseTransitAccessibilityCheck','Increase Transit Accessibility Check',22,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IncreaseTransitAccessibilityDistance','Increase Transit Accessibility Distance',23,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IncreaseTransitFrequencyCheck','Increase Transit Frequency Check',24,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IncreaseTransitFrequencyHeadwaysPercentReduction','Increase Transit Frequency Headways Percent Reduction',25,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IntegrateBelowMarketRateHousingCheck','Integrate Below Market Rate Housing Check',26,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'IntegrateBelowMarketRateHousingDU','Integrate Below Market Rate Housing DU',27,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'LevelImplementationAdjustment','Level Implementation Adjustment',28,90,'N','D10',NULL,'Constant=0.85',0,0,1,NULL,1,0),
 (32,'LimitParkingSupplyCheck','Limit Parking Supply Check',29,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'LimitParkingSupplySpacePercentReduction','Limit Parking Supply Space Percent Reduction',30,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'Mode','Mode',31,90,'N','D10',NULL,'Constant=25',0,0,1,NULL,1,0),
 (32,'OnStreetMarketPricingCheck','On Street Market Pricing Check',32,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'OnStreetMarketPricingPricePercentIncrease','On Street Market Pricing Price Percent Increase',33,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'PedestrianNetworkPercentReduction','Pedestrian Network Percent Reduction',34,90,'N','D10',NULL,'Constant=2',0,0,1,NULL,1,0),
 (32,'ProvideBRTSystemCheck','Provide BRT System Check',35,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ProvideBRTSystemPercentBRT','Provide BRT System Percent BRT',36,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ProvideTrafficCalmingMeasuresCheck','Provide Traffic Calming Measures Check',37,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'ProvideTrafficCalmingMeasuresPercentReduction','Provide Traffic Calming Measures Percent Reduction',38,90,'N','D10',NULL,'Constant=0.25',0,0,1,NULL,1,0),
 (32,'UnbundleParkingCostCheck','Unbundle Parking Cost Check',39,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (32,'UnbundleParkingCostCost','Unbundle Parking Cost Cost',40,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0);
-- CommuteMitigation
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (33,'EncourageTelecommutingPercentEmployee1_5days','Encourage Telecommuting Percent Employee1 5days',1,120,'T50','T50','PercentChoice',NULL,0,0,1,NULL,1,0),
 (33,'EncourageTelecommutingPercentEmployee4_40','Encourage Telecommuting Percent Employee4 40',2,120,'T50','T50','PercentChoice',NULL,0,0,1,NULL,1,0),
 (33,'EncourageTelecommutingPercentEmployee9_80','Encourage Telecommuting Percent Employee9 80',3,120,'T50','T50','PercentChoice',NULL,0,0,1,NULL,1,0),
 (33,'ImplementTripReductionProgramType','Implement Trip Reduction Program Type',4,120,'T50','T50','TripReductionProgramType',NULL,0,0,1,NULL,1,0),
 (33,'TransitSubsidyDailySubsidyAmount','Transit Subsidy Daily Subsidy Amount',5,120,'T50','T50','TransitSubsidyAmount',NULL,0,0,1,NULL,1,0),
 (33,'WorkplaceParkingChargeCost','Workplace Parking Charge Cost',6,120,'T50','T50','ParkingChargeCost',NULL,0,0,1,NULL,1,0),
 (33,'CommuteProjectSetting','Commute Project Setting',7,120,'T30','T30',NULL,'Constant=''Suburban Center''',0,0,1,NULL,1,0),
 (33,'EmployeeVanpoolCheck','Employee Vanpool Check',8,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (33,'EmployeeVanpoolPercentEmployee','Employee Vanpool Percent Employee',9,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (33,'EmployeeVanpoolPercentModeShare','Employee Vanpool Percent Mode Share',10,90,'N','D10',NULL,'Constant=2',0,0,1,NULL,1,0),
 (33,'EncourageTelecommutingCheck','Encourage Telecommuting Check',11,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (33,'EncourageTelecommutingPercentEmployee1_5daysPR','Encourage Telecommuting Percent Employee1 5days PR',12,90,'N','D10',NULL,'Constant=0.07',0,0,1,NULL,1,0),
 (33,'EncourageTelecommutingPercentEmployee4_40PR','Encourage Telecommuting Percent Employee4 40 PR',13,90,'N','D10',NULL,'Constant=0.15',0,0,1,NULL,1,0),
 (33,'EncourageTelecommutingPercentEmployee9_80PR','Encourage Telecommuting Percent Employee9 80 PR',14,90,'N','D10',NULL,'Constant=0.07',0,0,1,NULL,1,0),
 (33,'ImplementEmployeeParkingCashOutCheck','Implement Employee Parking Cash Out Check',15,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (33,'ImplementEmployeeParkingCashOutPercentEmployee','Implement Employee Parking Cash Out Percent Employee',16,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (33,'ImplementEmployeeParkingCashOutPercentReduction','Implement Employee Parking Cash Out Percent Reduction',17,90,'N','D10',NULL,'Constant=7.7',0,0,1,NULL,1,0),
 (33,'ImplementSchoolBusProgramCheck','Implement School Bus Program Check',18,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (33,'ImplementSchoolBusProgramPercentFamilyUsing','Implement School Bus Program Percent Family Using',19,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (33,'ImplementTripReductionProgramCheck','Implement Trip Reduction Program Check',20,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (33,'ImplementTripReductionProgramPercentEmployee','Implement Trip Reduction Program Percent Employee',21,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (33,'ImplementTripReductionProgramPercentReduction','Implement Trip Reduction Program Percent Reduction',22,90,'N','D10',NULL,'Constant=5.2',0,0,1,NULL,1,0),
 (33,'MarketCommuteTripReductionOptionCheck','Market Commute Trip Reduction Option Check',23,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (33,'MarketCommuteTripReductionOptionPercentEmployee','Market Commute Trip Reduction Option Percent Employee',24,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (33,'ProvideRideSharingProgramCheck','Provide Ride Sharing Program Check',25,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (33,'ProvideRideSharingProgramPercentEmployee','Provide Ride Sharing Program Percent Employee',26,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (33,'ProvideRideSharingProgramPercentReduction','Provide Ride Sharing Program Percent Reduction',27,90,'N','D10',NULL,'Constant=5',0,0,1,NULL,1,0),
 (33,'TransitSubsidyCheck','Transit Subsidy Check',28,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (33,'TransitSubsidyDailySubsidyPercentReduction','Transit Subsidy Daily Subsidy Percent Reduction',29,90,'N','D10',NULL,'Constant=7.5',0,0,1,NULL,1,0),
 (33,'TransitSubsidyPercentEmployee','Transit Subsidy Percent Employee',30,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (33,'WorkplaceParkingChargeCheck','Workplace Parking Charge Check',31,60,'B','B',NULL,NULL,0,0,1,NULL,1,0),
 (33,'WorkplaceParkingChargePercentEmployee','Workplace Parking Charge Percent Employee',32,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (33,'WorkplaceParkingChargePercentReduction','Workplace Parking Charge Percent Reduction',33,90,'N','D10',NULL,'Constant=8.2',0,0,1,NULL,1,0);
-- OperationalOffRoadEquipment
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (34,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (34,'OperOffRoadEquipmentType','Equipment Type',2,200,'T100','T100','OperOffRoadEquipmentType',NULL,1,0,1,NULL,1,0),
 (34,'OperOffRoadEquipmentNumber','Number of Equipment',3,60,'I','I',NULL,NULL,0,0,1,NULL,1,0),
 (34,'OperHoursPerDay','Hours per Day',4,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (34,'OperDaysPerYear','Days per Year',5,60,'I','I',NULL,NULL,0,0,1,NULL,1,0),
 (34,'OperHorsePower','Horse Power',6,60,'I','I',NULL,'OperHorsePower',0,0,1,NULL,1,0),
 (34,'OperLoadFactor','Load Factor',7,90,'N','D10',NULL,'OperLoadFactor',0,0,1,NULL,1,0),
 (34,'OperFuelType','Fuel Type',8,120,'T30','T30','FuelType',NULL,0,0,1,NULL,1,0);
-- FleetMix
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (35,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (35,'FleetMixLandUseSubType','Land Use Subtype',2,200,'T100','T100',NULL,'FleetMixLandUseSubType',0,0,1,NULL,1,0),
 (35,'FleetMixYear','Year',3,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (35,'FleetMixSeason','Season',4,0,'T1','T1',NULL,'FleetMixSeason',0,0,0,NULL,0,0),
 (35,'FleetMixEmissionType','Emission Type',5,0,'T100','T100',NULL,'FleetMixEmissionType',0,0,0,NULL,0,0),
 (35,'LDA','LDA',6,70,'N','D6',NULL,'FleetMixLDA',0,0,1,NULL,1,0),
 (35,'LDT1','LDT1',7,70,'N','D6',NULL,'FleetMixLDT1',0,0,1,NULL,1,0),
 (35,'LDT2','LDT2',8,70,'N','D6',NULL,'FleetMixLDT2',0,0,1,NULL,1,0),
 (35,'MDV','MDV',9,70,'N','D6',NULL,'FleetMixMDV',0,0,1,NULL,1,0),
 (35,'LHD1','LHD1',10,70,'N','D6',NULL,'FleetMixLHD1',0,0,1,NULL,1,0),
 (35,'LHD2','LHD2',11,70,'N','D6',NULL,'FleetMixLHD2',0,0,1,NULL,1,0),
 (35,'MHD','MHD',12,70,'N','D6',NULL,'FleetMixMHD',0,0,1,NULL,1,0),
 (35,'HHD','HHD',13,70,'N','D6',NULL,'FleetMixHHD',0,0,1,NULL,1,0),
 (35,'OBUS','OBUS',14,70,'N','D6',NULL,'FleetMixOBUS',0,0,1,NULL,1,0),
 (35,'UBUS','UBUS',15,70,'N','D6',NULL,'FleetMixUBUS',0,0,1,NULL,1,0),
 (35,'MCY','MCY',16,70,'N','D6',NULL,'FleetMixMCY',0,0,1,NULL,1,0),
 (35,'SBUS','SBUS',17,70,'N','D6',NULL,'FleetMixSBUS',0,0,1,NULL,1,0),
 (35,'MH','MH',18,70,'N','D6',NULL,'FleetMixMH',0,0,1,NULL,1,0);
-- StationaryGeneratorsPumpsUse
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (36,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (36,'GeneratorsPumpsEquipmentType','Equipment Type',2,120,'T100','T100','GeneratorsPumpsEquipmentType',NULL,0,0,1,NULL,1,0),
 (36,'GeneratorsPumpsFuelType','Fuel Type',3,120,'T100','T100','GeneratorsPumpsFuelType',NULL,0,0,1,NULL,1,0),
 (36,'GeneratorsPumpsEquipmentDescription','Equipment Description',4,220,'T200','T200','GeneratorsPumpsEquipmentDescription',NULL,0,0,1,NULL,1,0),
 (36,'NumberOfEquipment','Number of Equipment',5,60,'I','I',NULL,NULL,0,0,1,NULL,1,0),
 (36,'HoursPerDay','Hours per Day',6,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (36,'HoursPerYear','Hours per Year',7,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (36,'HorsePowerValue','Horse Power',8,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (36,'Load_Factor','Load Factor',9,90,'N','D10',NULL,'Constant=0.73',0,0,1,NULL,1,0);
-- StationaryBoilersUse
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (37,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (37,'BoilerEquipmentType','Equipment Type',2,120,'T100','T100','BoilerEquipmentType',NULL,0,0,1,NULL,1,0),
 (37,'BoilerFuelType','Fuel Type',3,120,'T100','T100','BoilerFuelType',NULL,0,0,1,NULL,1,0),
 (37,'BoilerEquipmentDescription','Equipment Description',4,220,'T200','T200','BoilerEquipmentDescription',NULL,0,0,1,NULL,1,0),
 (37,'NumberOfEquipment','Number of Equipment',5,60,'I','I',NULL,NULL,0,0,1,NULL,1,0),
 (37,'BoilerRatingValue','Boiler Rating',6,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (37,'DailyHeatInput','Daily Heat Input',7,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (37,'DaysPerYear','Days per Year',8,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (37,'AnnualHeatInput','Annual Heat Input',9,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0);
-- StationaryUserDefined
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (38,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (38,'UserDefinedEquipmentType','Equipment Type',2,120,'T100','T100',NULL,NULL,0,0,1,NULL,1,0),
 (38,'UserDefinedFuelTypes','Fuel Type',3,120,'T100','T100',NULL,NULL,0,0,1,NULL,1,0),
 (38,'TOG_lb_day','TOG lb/day',4,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'TOG_tpy','TOG tons/yr',5,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'ROG_lb_day','ROG lb/day',6,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'ROG_tpy','ROG tons/yr',7,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'CO_lb_day','CO lb/day',8,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'CO_tpy','CO tons/yr',9,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'NOX_lb_day','NOX lb/day',10,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'NOX_tpy','NOX tons/yr',11,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'SO2_lb_day','SO2 lb/day',12,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'SO2_tpy','SO2 tons/yr',13,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'PM10_lb_day','PM10 lb/day',14,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'PM10_tpy','PM10 tons/yr',15,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'PM2_5_lb_day','PM2 5 lb/day',16,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'PM2_5_tpy','PM2 5 tons/yr',17,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'CO2_lb_day','CO2 lb/day',18,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'CO2_tpy','CO2 tons/yr',19,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'CH4_lb_day','CH4 lb/day',20,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0),
 (38,'CH4_tpy','CH4 tons/yr',21,90,'N','D10',NULL,NULL,0,0,1,NULL,1,0);
-- StationaryGeneratorsPumpsEF
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (39,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (39,'GeneratorsPumpsEquipmentDescriptionEF','Equipment Description',2,220,'T200','T200',NULL,'GeneratorsPumpsEFDescription',0,0,1,NULL,1,0),
 (39,'TOG_EF','TOG EF',3,90,'N','S4',NULL,'GeneratorsPumpsEFTOG_EF',0,0,1,NULL,1,0),
 (39,'TOG_EF_UOM','TOG Units',4,120,'T100','T100',NULL,'GeneratorsPumpsEFTOG_EF_UOM',0,0,1,NULL,1,0),
 (39,'TOG_EF_Conversion','TOG Conversion',5,0,'N','D10',NULL,'GeneratorsPumpsEFTOG_EF_Conversion',0,0,0,NULL,0,0),
 (39,'ROG_EF','ROG EF',6,90,'N','S4',NULL,'GeneratorsPumpsEFROG_EF',0,0,1,NULL,1,0),
 (39,'ROG_EF_UOM','ROG Units',7,120,'T100','T100',NULL,'GeneratorsPumpsEFROG_EF_UOM',0,0,1,NULL,1,0),
 (39,'ROG_EF_Conversion','ROG Conversion',8,0,'N','D10',NULL,'GeneratorsPumpsEFROG_EF_Conversion',0,0,0,NULL,0,0),
 (39,'CO_EF','CO EF',9,90,'N','S4',NULL,'GeneratorsPumpsEFCO_EF',0,0,1,NULL,1,0),
 (39,'CO_EF_UOM','CO Units',10,120,'T100','T100',NULL,'GeneratorsPumpsEFCO_EF_UOM',0,0,1,NULL,1,0),
 (39,'CO_EF_Conversion','CO Conversion',11,0,'N','D10',NULL,'GeneratorsPumpsEFCO_EF_Conversion',0,0,0,NULL,0,0),
 (39,'NOX_EF','NOX EF',12,90,'N','S4',NULL,'GeneratorsPumpsEFNOX_EF',0,0,1,NULL,1,0),
 (39,'NOX_EF_UOM','NOX Units',13,120,'T100','T100',NULL,'GeneratorsPumpsEFNOX_EF_UOM',0,0,1,NULL,1,0),
 (39,'NOX_EF_Conversion','NOX Conversion',14,0,'N','D10',NULL,'GeneratorsPumpsEFNOX_EF_Conversion',0,0,0,NULL,0,0),
 (39,'SO2_EF','SO2 EF',15,90,'N','S4',NULL,'GeneratorsPumpsEFSO2_EF',0,0,1,NULL,1,0),
 (39,'SO2_EF_UOM','SO2 Units',16,120,'T100','T100',NULL,'GeneratorsPumpsEFSO2_EF_UOM',0,0,1,NULL,1,0),
 (39,'SO2_EF_Conversion','SO2 Conversion',17,0,'N','D10',NULL,'GeneratorsPumpsEFSO2_EF_Conversion',0,0,0,NULL,0,0),
 (39,'PM10_EF','PM10 EF',18,90,'N','S4',NULL,'GeneratorsPumpsEFPM10_EF',0,0,1,NULL,1,0),
 (39,'PM10_EF_UOM','PM10 Units',19,120,'T100','T100',NULL,'GeneratorsPumpsEFPM10_EF_UOM',0,0,1,NULL,1,0),
 (39,'PM10_EF_Conversion','PM10 Conversion',20,0,'N','D10',NULL,'GeneratorsPumpsEFPM10_EF_Conversion',0,0,0,NULL,0,0),
 (39,'PM2_5_EF','PM2_5 EF',21,90,'N','S4',NULL,'GeneratorsPumpsEFPM2_5_EF',0,0,1,NULL,1,0),
 (39,'PM2_5_EF_UOM','PM2_5 Units',22,120,'T100','T100',NULL,'GeneratorsPumpsEFPM2_5_EF_UOM',0,0,1,NULL,1,0),
 (39,'PM2_5_EF_Conversion','PM2_5 Conversion',23,0,'N','D10',NULL,'GeneratorsPumpsEFPM2_5_EF_Conversion',0,0,0,NULL,0,0),
 (39,'CO2_EF','CO2 EF',24,90,'N','S4',NULL,'GeneratorsPumpsEFCO2_EF',0,0,1,NULL,1,0),
 (39,'CO2_EF_UOM','CO2 Units',25,120,'T100','T100',NULL,'GeneratorsPumpsEFCO2_EF_UOM',0,0,1,NULL,1,0),
 (39,'CO2_EF_Conversion','CO2 Conversion',26,0,'N','D10',NULL,'GeneratorsPumpsEFCO2_EF_Conversion',0,0,0,NULL,0,0),
 (39,'CH4_EF','CH4 EF',27,90,'N','S4',NULL,'GeneratorsPumpsEFCH4_EF',0,0,1,NULL,1,0),
 (39,'CH4_EF_UOM','CH4 Units',28,120,'T100','T100',NULL,'GeneratorsPumpsEFCH4_EF_UOM',0,0,1,NULL,1,0),
 (39,'CH4_EF_Conversion','CH4 Conversion',29,0,'N','D10',NULL,'GeneratorsPumpsEFCH4_EF_Conversion',0,0,0,NULL,0,0);
-- StationaryBoilersEF
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,DefaultMethodName,UserCanOverride,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField) VALUES
 (40,'LineID','Line ID',1,0,'I','I',NULL,NULL,0,0,0,NULL,0,0),
 (40,'BoilerEquipmentDescriptionEF','Equipment Description',2,220,'T200','T200',NULL,'BoilersEFDescription',0,0,1,NULL,1,0),
 (40,'TOG_EF','TOG EF',3,90,'N','S4',NULL,'BoilersEFTOG_EF',0,0,1,NULL,1,0),
 (40,'TOG_EF_UOM','TOG Units',4,120,'T100','T100',NULL,'BoilersEFTOG_EF_UOM',0,0,1,NULL,1,0),
 (40,'TOG_EF_Conversion','TOG Conversion',5,0,'N','D10',NULL,'BoilersEFTOG_EF_Conversion',0,0,0,NULL,0,0),
 (40,'ROG_EF','ROG EF',6,90,'N','S4',NULL,'BoilersEFROG_EF',0,0,1,NULL,1,0),
 (40,'ROG_EF_UOM','ROG Units',7,120,'T100','T100',NULL,'BoilersEFROG_EF_UOM',0,0,1,NULL,1,0),
 (40,'ROG_EF_Conversion','ROG Conversion',8,0,'N','D10',NULL,'BoilersEFROG_EF_Conversion',0,0,0,NULL,0,0),
 (40,'CO_EF','CO EF',9,90,'N','S4',NULL,'BoilersEFCO_EF',0,0,1,NULL,1,0),
 (40,'CO_EF_UOM','CO Units',10,120,'T100','T100',NULL,'BoilersEFCO_EF_UOM',0,0,1,NULL,1,0),
 (40,'CO_EF_Conversion','CO Conversion',11,0,'N','D10',NULL,'BoilersEFCO_EF_Conversion',0,0,0,NULL,0,0),
 (40,'NOX_EF','NOX EF',12,90,'N','S4',NULL,'BoilersEFNOX_EF',0,0,1,NULL,1,0),
 (40,'NOX_EF_UOM','NOX Units',13,120,'T100','T100',NULL,'BoilersEFNOX_EF_UOM',0,0,1,NULL,1,0),
 (40,'NOX_EF_Conversion','NOX Conversion',14,0,'N','D10',NULL,'BoilersEFNOX_EF_Conversion',0,0,0,NULL,0,0),
 (40,'SO2_EF','SO2 EF',15,90,'N','S4',NULL,'BoilersEFSO2_EF',0,0,1,NULL,1,0),
 (40,'SO2_EF_UOM','SO2 Units',16,120,'T100','T100',NULL,'BoilersEFSO2_EF_UOM',0,0,1,NULL,1,0),
 (40,'SO2_EF_Conversion','SO2 Conversion',17,0,'N','D10',NULL,'BoilersEFSO2_EF_Conversion',0,0,0,NULL,0,0),
 (40,'PM10_EF','PM10 EF',18,90,'N','S4',NULL,'BoilersEFPM10_EF',0,0,1,NULL,1,0),
 (40,'PM10_EF_UOM','PM10 Units',19,120,'T100','T100',NULL,'BoilersEFPM10_EF_UOM',0,0,1,NULL,1,0),
 (40,'PM10_EF_Conversion','PM10 Conversion',20,0,'N','D10',NULL,'BoilersEFPM10_EF_Conversion',0,0,0,NULL,0,0),
 (40,'PM2_5_EF','PM2_5 EF',21,90,'N','S4',NULL,'BoilersEFPM2_5_EF',0,0,1,NULL,1,0),
 (40,'PM2_5_EF_UOM','PM2_5 Units',22,120,'T100','T100',NULL,'BoilersEFPM2_5_EF_UOM',0,0,1,NULL,1,0),
 (40,'PM2_5_EF_Conversion','PM2_5 Conversion',23,0,'N','D10',NULL,'BoilersEFPM2_5_EF_Conversion',0,0,0,NULL,0,0),
 (40,'CO2_EF','CO2 EF',24,90,'N','S4',NULL,'BoilersEFCO2_EF',0,0,1,NULL,1,0),
 (40,'CO2_EF_UOM','CO2 Units',25,120,'T100','T100',NULL,'BoilersEFCO2_EF_UOM',0,0,1,NULL,1,0),
 (40,'CO2_EF_Conversion','CO2 Conversion',26,0,'N','D10',NULL,'BoilersEFCO2_EF_Conversion',0,0,0,NULL,0,0),
 (40,'CH4_EF','CH4 EF',27,90,'N','S4',NULL,'BoilersEFCH4_EF',0,0,1,NULL,1,0),
 (40,'CH4_EF_UOM','CH4 Units',28,120,'T100','T100',NULL,'BoilersEFCH4_EF_UOM',0,0,1,NULL,1,0),
 (40,'CH4_EF_Conversion','CH4 Conversion',29,0,'N','D10',NULL,'BoilersEFCH4_EF_Conversion',0,0,0,NULL,0,0);
COMMIT;
