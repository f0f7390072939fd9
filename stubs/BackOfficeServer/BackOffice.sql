-- Schema and seed of the back-office stand-in's database, made fresh at each start.
CREATE TABLE Store (sto_nStoreID int, pro_nProtocolID int);
CREATE TABLE WorkstationLayout (dev_nDeviceID int, wl_sLayoutFile nvarchar(260));
CREATE TABLE PLU (plu_nPLU int PRIMARY KEY, plu_sDescription nvarchar(40), plu_bUseTax1 bit, plu_bUseTax2 bit, plu_nTandemPLU int, tgp_nGroupID int);
CREATE TABLE PLUPrice (plu_nPLU int, plpr_nPriceLevel int, plpr_nPrice money, PRIMARY KEY (plu_nPLU, plpr_nPriceLevel));

INSERT INTO Store VALUES (1234, 11);
INSERT INTO WorkstationLayout VALUES (101, 'STORE1234.LAY');

-- Store coupons 1 to 99: coupon N is PLU N, priced N quarters; odd ones food taxed, every
-- second pair beverage taxed.
WITH RECURSIVE coupon(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM coupon WHERE n < 99)
INSERT INTO PLU SELECT n, 'CPN ' || n, n % 2, (n / 2) % 2, 0, 0 FROM coupon;
WITH RECURSIVE coupon(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM coupon WHERE n < 99)
INSERT INTO PLUPrice SELECT n, 1, n * 0.25 FROM coupon;

-- Menu items: 301 is the bottle deposit that a tandem PLU points at.
INSERT INTO PLU VALUES (301, 'BTL DEP', 0, 0, NULL, NULL);
INSERT INTO PLU VALUES (1001, 'CONE', 1, 0, 0, 1);
INSERT INTO PLU VALUES (1002, 'SODA', 0, 1, 301, 2);
INSERT INTO PLU VALUES (1003, 'WATER', 0, 1, NULL, NULL);
INSERT INTO PLU VALUES (1004, 'SHAKE', 1, 0, 0, 0);
INSERT INTO PLU VALUES (1005, 'COFFEE', 0, 0, 0, 0);
INSERT INTO PLUPrice VALUES (301, 1, 0.05);
INSERT INTO PLUPrice VALUES (1001, 1, 2.50);
INSERT INTO PLUPrice VALUES (1002, 1, 1.79);
INSERT INTO PLUPrice VALUES (1003, 1, 1.29);
INSERT INTO PLUPrice VALUES (1004, 1, 3.99);
INSERT INTO PLUPrice VALUES (1005, 1, 1.00);
