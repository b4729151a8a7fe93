-- Sample master (schedule of rates with analyses) for the example. Load it over the schema:
--   sqlite3 sample/masterSORAOR.tpm < torriVio/schema/Master.sql
--   sqlite3 sample/masterSORAOR.tpm < example/data/master-data.sql
-- Rates, analysis lines and totals rows are as DSRanalysis.DoAnalysis works them out from the
-- basic rates (cost for nDetCostFor units, 1% water charges, 15% CPOH, rate per unit, "Say").

INSERT INTO SubHeads (SubHeadNo, SubHeadName) VALUES
 (2, 'Earth Work'),
 (4, 'Concrete Work'),
 (6, 'Brick Work'),
 (13, 'Finishing');

INSERT INTO LKItemType (ItemTypeId, ItemType) VALUES
 (1, 'DSR items'),
 (2, 'Modified DSR items'),
 (3, 'Non schedule items');

INSERT INTO LKunit (Unit, CostOfPrefix) VALUES
 ('cum', 'Rate per'),
 ('sqm', 'Rate per');

INSERT INTO LKContingencies (ContingenciesID, Contingencies, Reference) VALUES
 ('C3', 3, 'Contingencies on original works');

INSERT INTO LKCostIndex (CIid, Station, CostIndex, wefDate, BasedOn, Reference, Approved) VALUES
 ('CI-2024', 'Rampur', 112, '2024-04-01 00:00:00', 'DSR 2023', 'Cost index circular 4/2024', 1);

INSERT INTO DSR (ItemNum, Description, Unit, UnitMod, nDetCostFor, Rate, IsRateItem, SubHeadNo, Sortby, ItemTyp, Analyse, AnalysisLev, DetCostFor, CostFor, SubAnalysisItem, WCCPOH) VALUES
 ('2.8', 'Earth work in excavation by manual means over areas (exceeding 30 cm in depth, 1.5 m in width as well as 10 sqm on plan) including disposal of excavated earth, lead up to 50 m and lift up to 1.5 m, disposed earth to be levelled and neatly dressed:', NULL, 1, 1, NULL, 0, 2, '02.0008', 1, 0, NULL, NULL, NULL, 0, NULL),
 ('2.8.1', 'All kinds of soil', 'cum', 1, 10, 364.50, 1, 2, '02.0008.01', 1, 1, 1, '10 cum', '10 cum', 0, 1),
 ('2.25', 'Filling available excavated earth (excluding rock) in trenches, plinth, sides of foundations etc. in layers not exceeding 20 cm in depth, consolidating each deposited layer by ramming and watering, lead up to 50 m and lift up to 1.5 m', 'cum', 1, 10, 162.65, 1, 2, '02.0025', 1, 1, 1, '10 cum', '10 cum', 0, 1),
 ('4.1', 'Providing and laying in position cement concrete of specified grade excluding the cost of centering and shuttering - All work up to plinth level:', NULL, 1, 1, NULL, 0, 4, '04.0001', 1, 0, NULL, NULL, NULL, 0, NULL),
 ('4.1.8', '1:4:8 (1 cement : 4 coarse sand (zone-III) : 8 graded stone aggregate 40 mm nominal size)', 'cum', 1, 1, 6820.40, 1, 4, '04.0001.08', 1, 1, 1, '1 cum', NULL, 0, 1),
 ('6.1', 'Brick work with common burnt clay bricks of class designation 7.5 in foundation and plinth in:', NULL, 1, 1, NULL, 0, 6, '06.0001', 1, 0, NULL, NULL, NULL, 0, NULL),
 ('6.1.2', 'Cement mortar 1:6 (1 cement : 6 coarse sand)', 'cum', 1, 1, 7608.40, 1, 6, '06.0001.02', 1, 1, 1, '1 cum', NULL, 0, 1),
 ('13.1', '12 mm cement plaster of mix:', NULL, 1, 1, NULL, 0, 13, '13.0001', 1, 0, NULL, NULL, NULL, 0, NULL),
 ('13.1.1', '1:4 (1 cement : 4 fine sand)', 'sqm', 1, 10, 265.55, 1, 13, '13.0001.01', 1, 1, 1, '10 sqm', '10 sqm', 0, 1),
 ('13.1.2', '1:6 (1 cement : 6 fine sand)', 'sqm', 1, 10, 255.80, 1, 13, '13.0001.02', 1, 1, 1, '10 sqm', '10 sqm', 0, 1);

INSERT INTO ItemFullDesc (ItemNum, ItemNum1, ItemNum2, SortBy) VALUES
 ('2.8.1', '2.8', '2.8.1', '02.0008.01'),
 ('2.25', '2.25', NULL, '02.0025'),
 ('4.1.8', '4.1', '4.1.8', '04.0001.08'),
 ('6.1.2', '6.1', '6.1.2', '06.0001.02'),
 ('13.1.1', '13.1', '13.1.1', '13.0001.01'),
 ('13.1.2', '13.1', '13.1.2', '13.0001.02');

-- Basic resources (CompType 1); bricks are priced per 1000 nos.
INSERT INTO DSR_BM (CompId, CompDesc, nUnit, UnitDesc, Rate, Analyse, cSortBy, CompType, ItemTyp) VALUES
 ('0101', 'Mate', 1, 'day', 745.00, 1, '0000101', 1, 1),
 ('0113', 'Beldar', 1, 'day', 710.00, 1, '0000113', 1, 1),
 ('0114', 'Coolie', 1, 'day', 710.00, 1, '0000114', 1, 1),
 ('0120', 'Bhisti', 1, 'day', 745.00, 1, '0000120', 1, 1),
 ('0126', 'Mason (average)', 1, 'day', 865.00, 1, '0000126', 1, 1),
 ('0204', 'Portland cement', 1, 'tonne', 7000.00, 1, '0000204', 1, 1),
 ('0213', 'Coarse sand (zone III)', 1, 'cum', 1650.00, 1, '0000213', 1, 1),
 ('0214', 'Fine sand (zone IV)', 1, 'cum', 1400.00, 1, '0000214', 1, 1),
 ('0337', 'Stone aggregate (single size) 40 mm nominal size', 1, 'cum', 1850.00, 1, '0000337', 1, 1),
 ('0409', 'Common burnt clay bricks, class designation 7.5', 1000, 'nos', 7500.00, 1, '0000409', 1, 1);

-- Analyses: component lines (SlNum below 10000), then the totals rows (SlNum 10010 up, "Say" 10100).
INSERT INTO DSR_RA (ItemID, ItemNum, SlNum, CompId, cDescription, nUnit, UnitDes, cQuantity, cRate, cAmount, cSortBy, SubAnalysisItem) VALUES
 ('2.8.1-10', '2.8.1', 10, '0113', 'Beldar', 1, 'day', 4, 710.00, 2840.00, '02.0008.01', 0),
 ('2.8.1-20', '2.8.1', 20, '0101', 'Mate', 1, 'day', 0.4, 745.00, 298.00, '02.0008.01', 0),
 ('2.8.1-10010', '2.8.1', 10010, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 3138.00, '02.0008.01', 0),
 ('2.8.1-10020', '2.8.1', 10020, NULL, 'Add Water Charges @ 1% ', NULL, NULL, NULL, NULL, 31.38, '02.0008.01', 0),
 ('2.8.1-10030', '2.8.1', 10030, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 3169.38, '02.0008.01', 0),
 ('2.8.1-10040', '2.8.1', 10040, NULL, 'Add CPOH @ 15% ', NULL, NULL, NULL, NULL, 475.41, '02.0008.01', 0),
 ('2.8.1-10050', '2.8.1', 10050, NULL, 'Cost of 10 cum', NULL, NULL, NULL, NULL, 3644.79, '02.0008.01', 0),
 ('2.8.1-10060', '2.8.1', 10060, NULL, 'Rate per cum', NULL, NULL, NULL, NULL, 364.479, '02.0008.01', 0),
 ('2.8.1-10100', '2.8.1', 10100, NULL, 'Say', NULL, NULL, NULL, NULL, 364.50, '02.0008.01', 0),
 ('2.25-10', '2.25', 10, '0113', 'Beldar', 1, 'day', 1.5, 710.00, 1065.00, '02.0025', 0),
 ('2.25-20', '2.25', 20, '0120', 'Bhisti', 1, 'day', 0.3, 745.00, 223.50, '02.0025', 0),
 ('2.25-30', '2.25', 30, '0101', 'Mate', 1, 'day', 0.15, 745.00, 111.75, '02.0025', 0),
 ('2.25-10010', '2.25', 10010, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 1400.25, '02.0025', 0),
 ('2.25-10020', '2.25', 10020, NULL, 'Add Water Charges @ 1% ', NULL, NULL, NULL, NULL, 14.00, '02.0025', 0),
 ('2.25-10030', '2.25', 10030, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 1414.25, '02.0025', 0),
 ('2.25-10040', '2.25', 10040, NULL, 'Add CPOH @ 15% ', NULL, NULL, NULL, NULL, 212.14, '02.0025', 0),
 ('2.25-10050', '2.25', 10050, NULL, 'Cost of 10 cum', NULL, NULL, NULL, NULL, 1626.39, '02.0025', 0),
 ('2.25-10060', '2.25', 10060, NULL, 'Rate per cum', NULL, NULL, NULL, NULL, 162.639, '02.0025', 0),
 ('2.25-10100', '2.25', 10100, NULL, 'Say', NULL, NULL, NULL, NULL, 162.65, '02.0025', 0),
 ('4.1.8-10', '4.1.8', 10, '0337', 'Stone aggregate (single size) 40 mm nominal size', 1, 'cum', 0.94, 1850.00, 1739.00, '04.0001.08', 0),
 ('4.1.8-20', '4.1.8', 20, '0213', 'Coarse sand (zone III)', 1, 'cum', 0.47, 1650.00, 775.50, '04.0001.08', 0),
 ('4.1.8-30', '4.1.8', 30, '0204', 'Portland cement', 1, 'tonne', 0.16, 7000.00, 1120.00, '04.0001.08', 0),
 ('4.1.8-40', '4.1.8', 40, '0126', 'Mason (average)', 1, 'day', 0.17, 865.00, 147.05, '04.0001.08', 0),
 ('4.1.8-50', '4.1.8', 50, '0113', 'Beldar', 1, 'day', 2, 710.00, 1420.00, '04.0001.08', 0),
 ('4.1.8-60', '4.1.8', 60, '0120', 'Bhisti', 1, 'day', 0.7, 745.00, 521.50, '04.0001.08', 0),
 ('4.1.8-70', '4.1.8', 70, '0101', 'Mate', 1, 'day', 0.2, 745.00, 149.00, '04.0001.08', 0),
 ('4.1.8-10010', '4.1.8', 10010, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 5872.05, '04.0001.08', 0),
 ('4.1.8-10020', '4.1.8', 10020, NULL, 'Add Water Charges @ 1% ', NULL, NULL, NULL, NULL, 58.72, '04.0001.08', 0),
 ('4.1.8-10030', '4.1.8', 10030, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 5930.77, '04.0001.08', 0),
 ('4.1.8-10040', '4.1.8', 10040, NULL, 'Add CPOH @ 15% ', NULL, NULL, NULL, NULL, 889.62, '04.0001.08', 0),
 ('4.1.8-10050', '4.1.8', 10050, NULL, 'Rate per cum', NULL, NULL, NULL, NULL, 6820.39, '04.0001.08', 0),
 ('4.1.8-10100', '4.1.8', 10100, NULL, 'Say', NULL, NULL, NULL, NULL, 6820.40, '04.0001.08', 0),
 ('6.1.2-10', '6.1.2', 10, '0409', 'Common burnt clay bricks, class designation 7.5', 1000, 'nos', 500, 7500.00, 3750.00, '06.0001.02', 0),
 ('6.1.2-20', '6.1.2', 20, '0204', 'Portland cement', 1, 'tonne', 0.052, 7000.00, 364.00, '06.0001.02', 0),
 ('6.1.2-30', '6.1.2', 30, '0213', 'Coarse sand (zone III)', 1, 'cum', 0.28, 1650.00, 462.00, '06.0001.02', 0),
 ('6.1.2-40', '6.1.2', 40, '0126', 'Mason (average)', 1, 'day', 0.75, 865.00, 648.75, '06.0001.02', 0),
 ('6.1.2-50', '6.1.2', 50, '0113', 'Beldar', 1, 'day', 1, 710.00, 710.00, '06.0001.02', 0),
 ('6.1.2-60', '6.1.2', 60, '0114', 'Coolie', 1, 'day', 0.5, 710.00, 355.00, '06.0001.02', 0),
 ('6.1.2-70', '6.1.2', 70, '0120', 'Bhisti', 1, 'day', 0.2, 745.00, 149.00, '06.0001.02', 0),
 ('6.1.2-80', '6.1.2', 80, '0101', 'Mate', 1, 'day', 0.15, 745.00, 111.75, '06.0001.02', 0),
 ('6.1.2-10010', '6.1.2', 10010, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 6550.50, '06.0001.02', 0),
 ('6.1.2-10020', '6.1.2', 10020, NULL, 'Add Water Charges @ 1% ', NULL, NULL, NULL, NULL, 65.50, '06.0001.02', 0),
 ('6.1.2-10030', '6.1.2', 10030, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 6616.00, '06.0001.02', 0),
 ('6.1.2-10040', '6.1.2', 10040, NULL, 'Add CPOH @ 15% ', NULL, NULL, NULL, NULL, 992.40, '06.0001.02', 0),
 ('6.1.2-10050', '6.1.2', 10050, NULL, 'Rate per cum', NULL, NULL, NULL, NULL, 7608.40, '06.0001.02', 0),
 ('6.1.2-10100', '6.1.2', 10100, NULL, 'Say', NULL, NULL, NULL, NULL, 7608.40, '06.0001.02', 0),
 ('13.1.1-10', '13.1.1', 10, '0204', 'Portland cement', 1, 'tonne', 0.045, 7000.00, 315.00, '13.0001.01', 0),
 ('13.1.1-20', '13.1.1', 20, '0214', 'Fine sand (zone IV)', 1, 'cum', 0.15, 1400.00, 210.00, '13.0001.01', 0),
 ('13.1.1-30', '13.1.1', 30, '0126', 'Mason (average)', 1, 'day', 1, 865.00, 865.00, '13.0001.01', 0),
 ('13.1.1-40', '13.1.1', 40, '0113', 'Beldar', 1, 'day', 1, 710.00, 710.00, '13.0001.01', 0),
 ('13.1.1-50', '13.1.1', 50, '0120', 'Bhisti', 1, 'day', 0.15, 745.00, 111.75, '13.0001.01', 0),
 ('13.1.1-60', '13.1.1', 60, '0101', 'Mate', 1, 'day', 0.1, 745.00, 74.50, '13.0001.01', 0),
 ('13.1.1-10010', '13.1.1', 10010, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 2286.25, '13.0001.01', 0),
 ('13.1.1-10020', '13.1.1', 10020, NULL, 'Add Water Charges @ 1% ', NULL, NULL, NULL, NULL, 22.86, '13.0001.01', 0),
 ('13.1.1-10030', '13.1.1', 10030, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 2309.11, '13.0001.01', 0),
 ('13.1.1-10040', '13.1.1', 10040, NULL, 'Add CPOH @ 15% ', NULL, NULL, NULL, NULL, 346.37, '13.0001.01', 0),
 ('13.1.1-10050', '13.1.1', 10050, NULL, 'Cost of 10 sqm', NULL, NULL, NULL, NULL, 2655.48, '13.0001.01', 0),
 ('13.1.1-10060', '13.1.1', 10060, NULL, 'Rate per sqm', NULL, NULL, NULL, NULL, 265.548, '13.0001.01', 0),
 ('13.1.1-10100', '13.1.1', 10100, NULL, 'Say', NULL, NULL, NULL, NULL, 265.55, '13.0001.01', 0),
 ('13.1.2-10', '13.1.2', 10, '0204', 'Portland cement', 1, 'tonne', 0.031, 7000.00, 217.00, '13.0001.02', 0),
 ('13.1.2-20', '13.1.2', 20, '0214', 'Fine sand (zone IV)', 1, 'cum', 0.16, 1400.00, 224.00, '13.0001.02', 0),
 ('13.1.2-30', '13.1.2', 30, '0126', 'Mason (average)', 1, 'day', 1, 865.00, 865.00, '13.0001.02', 0),
 ('13.1.2-40', '13.1.2', 40, '0113', 'Beldar', 1, 'day', 1, 710.00, 710.00, '13.0001.02', 0),
 ('13.1.2-50', '13.1.2', 50, '0120', 'Bhisti', 1, 'day', 0.15, 745.00, 111.75, '13.0001.02', 0),
 ('13.1.2-60', '13.1.2', 60, '0101', 'Mate', 1, 'day', 0.1, 745.00, 74.50, '13.0001.02', 0),
 ('13.1.2-10010', '13.1.2', 10010, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 2202.25, '13.0001.02', 0),
 ('13.1.2-10020', '13.1.2', 10020, NULL, 'Add Water Charges @ 1% ', NULL, NULL, NULL, NULL, 22.02, '13.0001.02', 0),
 ('13.1.2-10030', '13.1.2', 10030, NULL, 'TOTAL', NULL, NULL, NULL, NULL, 2224.27, '13.0001.02', 0),
 ('13.1.2-10040', '13.1.2', 10040, NULL, 'Add CPOH @ 15% ', NULL, NULL, NULL, NULL, 333.64, '13.0001.02', 0),
 ('13.1.2-10050', '13.1.2', 10050, NULL, 'Cost of 10 sqm', NULL, NULL, NULL, NULL, 2557.91, '13.0001.02', 0),
 ('13.1.2-10060', '13.1.2', 10060, NULL, 'Rate per sqm', NULL, NULL, NULL, NULL, 255.791, '13.0001.02', 0),
 ('13.1.2-10100', '13.1.2', 10100, NULL, 'Say', NULL, NULL, NULL, NULL, 255.80, '13.0001.02', 0);
