-- Sample estimate for the example: five schedule items under four sub-heads, with quantities and
-- the master's rates. Load it over the schema:
--   sqlite3 sample/Wall/Wall.est < torriVio/schema/Estimate.sql
--   sqlite3 sample/Wall/Wall.est < example/data/estimate-data.sql
-- Amounts and totals are as Estimate.EstTotals works them out (the example works them out again).

INSERT INTO EstData (ID, NameOfWork, Contingencies, CI, CIStation, CIwefDate, CIbasedon, CIreference, CIapproved, TSno, ApplyCIforTS, PrintTSinDE, PrintTSinAbract, NSitemPlace, NSitemDate, EstimateLocked, TendersLocked, AnalysisLocked) VALUES
 ('EST-1', 'Construction of boundary wall at Government Primary School, Rampur', 3, 112, 'Rampur', '2024-04-01 00:00:00', 'DSR 2023', 'Cost index circular 4/2024', 1, 'TS 17/2024-25', 1, 1, 1, 'Rampur', '2024-06-15 00:00:00', 0, 0, 0);

INSERT INTO SubHeads (EstSubHeadNo, SubHeadNo, SubHeadName, SchItemsAmt, NSItemsAmt, Amount) VALUES
 (1, 2, 'Earth Work', 23343, 0, 23343),
 (2, 4, 'Concrete Work', 36830, 0, 36830),
 (3, 6, 'Brick Work', 246512, 0, 246512),
 (4, 13, 'Finishing', 19120, 0, 19120);

INSERT INTO Items (EstItemNum, ItemNum, Description, Unit, UnitMod, nDetCostFor, DetCostFor, Rate, IsRateItem, SubHeadNo, DeleteItem, Quantity, Amount, Sortby, ItemTyp, Analyse, AnalysisLev, CostFor, HasAnalysis) VALUES
 ('1.1', '2.8', 'Earth work in excavation by manual means over areas (exceeding 30 cm in depth, 1.5 m in width as well as 10 sqm on plan) including disposal of excavated earth, lead up to 50 m and lift up to 1.5 m, disposed earth to be levelled and neatly dressed:', NULL, 1, 1, NULL, NULL, 0, 2, 0, NULL, NULL, '02.0008', 1, 0, NULL, NULL, 0),
 ('1.1.1', '2.8.1', 'All kinds of soil', 'cum', 1, 10, '10 cum', 364.50, 1, 2, 0, 54.00, 19683, '02.0008.01', 1, 1, 1, '10 cum', 1),
 ('1.2', '2.25', 'Filling available excavated earth (excluding rock) in trenches, plinth, sides of foundations etc. in layers not exceeding 20 cm in depth, consolidating each deposited layer by ramming and watering, lead up to 50 m and lift up to 1.5 m', 'cum', 1, 10, '10 cum', 162.65, 1, 2, 0, 22.50, 3660, '02.0025', 1, 1, 1, '10 cum', 1),
 ('2.1', '4.1', 'Providing and laying in position cement concrete of specified grade excluding the cost of centering and shuttering - All work up to plinth level:', NULL, 1, 1, NULL, NULL, 0, 4, 0, NULL, NULL, '04.0001', 1, 0, NULL, NULL, 0),
 ('2.1.1', '4.1.8', '1:4:8 (1 cement : 4 coarse sand (zone-III) : 8 graded stone aggregate 40 mm nominal size)', 'cum', 1, 1, '1 cum', 6820.40, 1, 4, 0, 5.40, 36830, '04.0001.08', 1, 1, 1, NULL, 1),
 ('3.1', '6.1', 'Brick work with common burnt clay bricks of class designation 7.5 in foundation and plinth in:', NULL, 1, 1, NULL, NULL, 0, 6, 0, NULL, NULL, '06.0001', 1, 0, NULL, NULL, 0),
 ('3.1.1', '6.1.2', 'Cement mortar 1:6 (1 cement : 6 coarse sand)', 'cum', 1, 1, '1 cum', 7608.40, 1, 6, 0, 32.40, 246512, '06.0001.02', 1, 1, 1, NULL, 1),
 ('4.1', '13.1', '12 mm cement plaster of mix:', NULL, 1, 1, NULL, NULL, 0, 13, 0, NULL, NULL, '13.0001', 1, 0, NULL, NULL, 0),
 ('4.1.1', '13.1.1', '1:4 (1 cement : 4 fine sand)', 'sqm', 1, 10, '10 sqm', 265.55, 1, 13, 0, 72.00, 19120, '13.0001.01', 1, 1, 1, '10 sqm', 1);

INSERT INTO EstTotals (ID, DSRamount, NSamount, TotalAmount, jDSRamount, jNSamount, jTotalAmount, DSRPer, NSPer, TotalPer, CIamt, ECwithCI, ConAmt, ECwithCIandCon, ECPTinWords, ECwithCIandConinWords) VALUES
 ('TOT-1', 325805, 0, 325805, 325805, 0, 325805, 100, 0, 100, 39097, 364902, 10947, 375849, 'Rupees Three lakhs Twenty Five thousands Eight hundred and Five', 'Rupees Three lakhs Seventy Five thousands Eight hundred and Forty Nine');

-- Signature stamps printed at the top (TL, TR) and bottom (BL, BR) of each report.
INSERT INTO StampsForReport (ReportID, ReportName, TL1, TL2, TL3, TR1, TR2, TR3, BL1, BL2, BL3, BR1, BR2, BR3) VALUES
 ('abstract', 'Abstract of Cost', NULL, NULL, NULL, NULL, NULL, NULL, 'Prepared by', 'Assistant Engineer', 'Sub Division No. 2, Rampur', 'Checked by', 'Executive Engineer', 'Building Division No. 1, Rampur'),
 ('detest', 'Detailed Estimate', NULL, NULL, NULL, NULL, NULL, NULL, 'Prepared by', 'Assistant Engineer', 'Sub Division No. 2, Rampur', 'Checked by', 'Executive Engineer', 'Building Division No. 1, Rampur'),
 ('nitsch', 'NIT schedule', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 'Executive Engineer', 'Building Division No. 1, Rampur', NULL),
 ('juststatement', 'Justification Statement', NULL, NULL, NULL, NULL, NULL, NULL, 'Prepared by', 'Assistant Engineer', 'Sub Division No. 2, Rampur', 'Checked by', 'Executive Engineer', 'Building Division No. 1, Rampur'),
 ('aorjust', 'AOR for Justification', NULL, NULL, NULL, NULL, NULL, NULL, 'Prepared by', 'Assistant Engineer', 'Sub Division No. 2, Rampur', 'Checked by', 'Executive Engineer', 'Building Division No. 1, Rampur'),
 ('basicresratesjust', 'Basic Resource Rates for Justification', NULL, NULL, NULL, NULL, NULL, NULL, 'Prepared by', 'Assistant Engineer', 'Sub Division No. 2, Rampur', 'Checked by', 'Executive Engineer', 'Building Division No. 1, Rampur'),
 ('totalbasicresources', 'Total Basic Resources', NULL, NULL, NULL, NULL, NULL, NULL, 'Prepared by', 'Assistant Engineer', 'Sub Division No. 2, Rampur', 'Checked by', 'Executive Engineer', 'Building Division No. 1, Rampur');
