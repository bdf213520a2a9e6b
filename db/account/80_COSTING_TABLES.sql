-- Costing: the tables the costing runs write and their screens and reports read.
-- Scrap prices of a month saved by CSP52 (S = S-SCRAP, M = M-MST), baht per kg by material group.
CREATE TABLE CS_SCRAP_PRICE (
  [YEAR] INT NOT NULL, [MONTH] INT NOT NULL, SCRAP_TYPE VARCHAR(1) NOT NULL,
  CR_PRICE DECIMAL(18,4), EG_PRICE DECIMAL(18,4), GI_PRICE DECIMAL(18,4), HR_PRICE DECIMAL(18,4), OT_PRICE DECIMAL(18,4),
  UPDATE_TIME DATETIME, PRIMARY KEY ([YEAR], [MONTH], SCRAP_TYPE))
GO
-- Inventory cost of a month by material group (CR, EG, GI, HR, OT), read by the ZENRATOR013 reports.
-- STOCK '1' = M/C (raw material), '2' = F/G; METHOD 'A' = average run (ZENRATOR012C/014), 'I' = individual run;
-- CONSIGN '1' = own stock, '2' = consigned. O_ opening, I_ received, U_ used or sold, C_ closing (weight, amount);
-- AVG_RATE = (O_AMT + I_AMT) / (O_WT + I_WT); DISC_RATE = AVG_RATE * (DEDUCT_PCT1 + DEDUCT_PCT2) / 100 + DEDUCT_BAHT;
-- OTHER_AMT = the other costs of CS_INDIVIDUAL_ANOTHER_COST (individual F/G only).
CREATE TABLE ZENRATOR013 (
  [YEAR] INT, [MONTH] INT, STOCK VARCHAR(1), METHOD VARCHAR(1), CONSIGN VARCHAR(1), MAT_TYPE VARCHAR(2),
  O_WT DECIMAL(18,2), O_AMT DECIMAL(19,2), I_WT DECIMAL(18,2), I_AMT DECIMAL(19,2), AVG_RATE DECIMAL(18,4),
  U_WT DECIMAL(18,2), U_AMT DECIMAL(19,2), C_WT DECIMAL(18,2), C_AMT DECIMAL(19,2), DISC_RATE DECIMAL(18,4),
  OTHER_AMT DECIMAL(19,2), USER_ID VARCHAR(20), UPDATE_TIME DATETIME)
GO
-- Raw profit of every branch by month (ZENRATOR034): sales against material and process cost of the packs sold.
CREATE TABLE CS_RAW_PROFIT (
  [YEAR] INT, [MONTH] INT, BRANCH_CODE VARCHAR(20), SALE_WT DECIMAL(18,2), SALE_AMT DECIMAL(19,2),
  MATERIAL_COST DECIMAL(19,2), PROCESS_COST DECIMAL(19,2), RAW_PROFIT DECIMAL(19,2), UPDATE_TIME DATETIME)
GO
