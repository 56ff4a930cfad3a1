-- The steps CreateDBFromDesignDocument takes after loading the tables: indexes from sysIndexes (an index X on table T is named T__X),
-- DefaultGroupingOrder, the calculated pollutant fields of every submodule with chemical calculations, the pollutant list
-- (FillPollutantTable) and sysSuccessfullyCreated. Success=3 means: created and default values calculated.
BEGIN;
INSERT INTO sysIndexes (IndexName,IndexedTableName,IndexedField1,IndexedField2,IndexedField3,IndexedField4) VALUES
 ('IX_SubModuleFields_DataFieldName','sysSubModuleFields','DataFieldName',NULL,NULL,NULL),
 ('IX_EmissionsDetail_SubModuleLine','clcEmissionsDetail','SubModuleID','LineID',NULL,NULL),
 ('IX_Remarks_SubModule','tblRemarks','SubModuleID',NULL,NULL,NULL);
CREATE INDEX [sysSubModuleFields__IX_SubModuleFields_DataFieldName] ON sysSubModuleFields (DataFieldName);
CREATE INDEX [clcEmissionsDetail__IX_EmissionsDetail_SubModuleLine] ON clcEmissionsDetail (SubModuleID, LineID);
CREATE INDEX [tblRemarks__IX_Remarks_SubModule] ON tblRemarks (SubModuleID);

-- Fields in one DefaultValueGrouping share the smallest GridFieldOrder of the grouping (Constant= fields count as 999 and are grouped per
-- submodule); a field in more than one grouping takes the value of the last grouping the import walks through.
UPDATE sysSubModuleFields SET DefaultGroupingOrder=GridFieldOrder;
CREATE TEMP TABLE grp AS
 SELECT smf.SubModuleID, smf.GridFieldOrder,
  CASE WHEN substr(smf.DefaultMethodName,1,9)='Constant=' THEN cast(smf.SubModuleID as text)||sddt.DefaultValueGrouping ELSE sddt.DefaultValueGrouping END AS dvg,
  CASE WHEN substr(smf.DefaultMethodName,1,9)='Constant=' THEN 999 ELSE smf.GridFieldOrder END AS fieldorder
 FROM sysSubModuleFields AS smf INNER JOIN sysDropDownType AS sddt ON sddt.DropDownTypeName=smf.DropDownTypeName
  OR sddt.DropDownTypeName=CASE WHEN substr(smf.DefaultMethodName,1,9)='Constant=' THEN 'Constant' ELSE smf.DefaultMethodName END
 WHERE coalesce(sddt.DefaultValueGrouping,'')<>'';
UPDATE sysSubModuleFields SET DefaultGroupingOrder=(SELECT min(g2.fieldorder) FROM grp AS g2 WHERE g2.dvg=(SELECT max(g.dvg) FROM grp AS g
  WHERE g.SubModuleID=sysSubModuleFields.SubModuleID AND g.GridFieldOrder=sysSubModuleFields.GridFieldOrder))
 WHERE EXISTS (SELECT 1 FROM grp AS g WHERE g.SubModuleID=sysSubModuleFields.SubModuleID AND g.GridFieldOrder=sysSubModuleFields.GridFieldOrder);
DROP TABLE grp;

-- One calculated result field per pollutant for every submodule that calculates emissions
INSERT INTO sysSubModuleFields (SubModuleID,DataFieldName,GridColumnHeader,GridFieldOrder,GridFieldWidth,DataType,DisplayFormatType,DropDownTypeName,
  UserCanOverride,DefaultMethodName,ForceDefaultValue,HighlightMismatches,UnitNameDefault,IsVisible,IsCalculatedField)
 SELECT s.SubModuleID,p.ShortName,p.PollutantDisplayName,p.DisplayOrder,50,'N','S4',NULL,0,NULL,0,0,NULL,1,1
 FROM sysSubModule AS s, lkpPollutants AS p WHERE s.HasChemicalCalculations=1 ORDER BY s.SubModuleID,p.DisplayOrder;

-- The pollutant list (LineID and DisplayOrder are the list position; the submodule's NextID is 17)
INSERT INTO tblPollutants (LineID,PollutantFullName,PollutantName,PollutantSelection,PollutantType,DisplayOrder)
 SELECT DisplayOrder,PollutantDisplayName,ShortName,1,CASE WHEN ShortName IN ('CO2E','CH4','CO2','N2O') THEN 'GHG' ELSE 'Criteria' END,DisplayOrder
 FROM lkpPollutants ORDER BY DisplayOrder;

CREATE TABLE [sysSuccessfullyCreated] ([Success] int NOT NULL);
INSERT INTO sysSuccessfullyCreated (Success) VALUES (3);
COMMIT;
