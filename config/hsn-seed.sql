-- HSN / SAC tax rows for the product master's tax display, ALLView's HSN grids and the invoice's
-- tax rules. No code of the program writes these rows (they are only read: FillRefresh_HSN,
-- Show_StHSN_Item_Setup_DG), so this is the plainest seed. One row per tariff in dm_setting01 under
-- the key HSN_Item_Setup|-|Master-Tax|-|<ClientID>: FStrText/FStr03 = code, FStr05 = ref no,
-- Dec01..Dec05 = CGST, SGST, IGST, additional cess, cess (%), FStr10 = HSN or SAC.
-- For the default database (ZalbeVik) and client (10); run again safely (rows are not doubled):
--   mysql -uroot -p<password> < config/hsn-seed.sql
CREATE DATABASE IF NOT EXISTS ZalbeVik;
USE ZalbeVik;
CREATE TABLE IF NOT EXISTS dm_setting01 (FStr01 varchar(100), FStr03 varchar(100), FStr05 varchar(230),
  Dec01 DECIMAL(10,2) not null default 0.00, Dec02 DECIMAL(10,2) not null default 0.00, Dec03 DECIMAL(10,2) not null default 0.00,
  Dec04 DECIMAL(10,2) not null default 0.00, Dec05 DECIMAL(10,2) not null default 0.00, FStr10 varchar(100),
  FStrText text, UniqueKey varchar(100), ClientID int(11)) ENGINE=InnoDB DEFAULT CHARSET=utf8;
INSERT INTO dm_setting01 (FStr01, FStr03, FStr05, Dec01, Dec02, Dec03, Dec04, Dec05, FStr10, FStrText, UniqueKey, ClientID)
  SELECT 'Master-Tax', s.c, '0', s.cg, s.sg, s.ig, 0, 0, s.k, s.c, 'HSN_Item_Setup|-|Master-Tax|-|10', 10 FROM (
    SELECT '8471' c, 9 cg, 9 sg, 18 ig, 'HSN' k UNION ALL
    SELECT '3004', 6, 6, 12, 'HSN' UNION ALL
    SELECT '6109', 2.5, 2.5, 5, 'HSN' UNION ALL
    SELECT '1006', 0, 0, 0, 'HSN' UNION ALL
    SELECT '8703', 14, 14, 28, 'HSN' UNION ALL
    SELECT '998314', 9, 9, 18, 'SAC') s
  WHERE NOT EXISTS (SELECT 1 FROM dm_setting01 d WHERE d.UniqueKey = 'HSN_Item_Setup|-|Master-Tax|-|10' AND d.FStrText = s.c);
