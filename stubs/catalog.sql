-- Sample catalog database (stand-in for the manufacturer's catalog and its .mdb export): the
-- catalogs of each product line, their parts with options (Items, Finishes: what the catalog
-- reader stand-in, stubs/CatalogReader.vb, reads) and a few panel types (TypeHeaders,
-- TypeElements, TypeElemFinishes, and the type's frame in Items: what the import reads).
-- Load it with: mariadb < stubs/catalog.sql. The database is "catalog": Import reads it when
-- stubs/catalog.mdb (an empty file, named after it) is chosen.
CREATE DATABASE IF NOT EXISTS catalog;
CREATE USER IF NOT EXISTS 'panelbuilder'@'localhost' IDENTIFIED BY 'panelbuilder';
GRANT SELECT ON *.* TO 'panelbuilder'@'localhost';
USE catalog;
DROP TABLE IF EXISTS Catalogs, TypeHeaders, TypeElements, TypeElemFinishes, Items, Finishes;
CREATE TABLE Catalogs (ID INT PRIMARY KEY, Code VARCHAR(20));
CREATE TABLE TypeHeaders (ID INT PRIMARY KEY, CatalogID INT, Name VARCHAR(30), Description VARCHAR(80), Type INT, BaseHeight INT, TotalHeight INT);
CREATE TABLE TypeElements (ID INT PRIMARY KEY, TypeID INT, PN VARCHAR(30), PD VARCHAR(80), `Order` INT, Side INT, Height INT);
CREATE TABLE TypeElemFinishes (Link_ID INT, `Order` INT, Code VARCHAR(20), Description VARCHAR(80), GroupDescr VARCHAR(40), Upcharge VARCHAR(10), Level INT);
-- Type 0: a part of the catalog; any other Type: the frame of the panel type PanelTypeName.
CREATE TABLE Items (ID INT PRIMARY KEY, CatalogID INT, PN VARCHAR(30), PanelTypeName VARCHAR(30), Type INT, Width INT, Height INT, Description VARCHAR(80));
-- A finish with Level 0 starts a group of options (GroupDescr); Order numbers them.
CREATE TABLE Finishes (Link_ID INT, Code VARCHAR(20), Description VARCHAR(80), Upcharge VARCHAR(10), `Order` INT, GroupDescr VARCHAR(40), Level INT);

INSERT INTO Catalogs VALUES (1, 'TOS'), (2, 'TLE'), (3, 'TQL'), (4, 'TALNEDOR'), (5, 'BELROLIO'), (6, 'OBRELIA');

-- OBRELIA (006_RALNONEX): screen assemblies JX<height><width>, screens JC<type><height><width>, beams JFY<width>.
INSERT INTO Items VALUES
 (601, 6, 'JX2318', NULL, 0, 18, 23, 'Screen assembly 23"H x 18"W'),
 (602, 6, 'JX4318', NULL, 0, 18, 43, 'Screen assembly 43"H x 18"W'),
 (603, 6, 'JX5118', NULL, 0, 18, 51, 'Screen assembly 51"H x 18"W'),
 (604, 6, 'JX6318', NULL, 0, 18, 63, 'Screen assembly 63"H x 18"W'),
 (605, 6, 'JCL1418', NULL, 0, 18, 14, 'Laminate screen 14"H x 18"W'),
 (606, 6, 'JCL2018', NULL, 0, 18, 20, 'Laminate screen 20"H x 18"W'),
 (607, 6, 'JCF2018', NULL, 0, 18, 20, 'Fabric screen 20"H x 18"W'),
 (608, 6, 'JCF4018', NULL, 0, 18, 40, 'Fabric screen 40"H x 18"W'),
 (609, 6, 'JCM1418', NULL, 0, 18, 14, 'Metal screen 14"H x 18"W'),
 (610, 6, 'JFY18', NULL, 0, 18, 3, 'Beam 18"W'),
 (611, 6, 'JX2336', '23A', 1, 36, 23, 'Screen assembly 23"H x 36"W'),
 (612, 6, 'JX4336', '43B', 1, 36, 43, 'Screen assembly 43"H x 36"W');
INSERT INTO Finishes VALUES
 (601, 'PT1', 'Paint, titanium', '', 1, 'Frame finish', 0), (601, 'LG', 'Leveling glides', '5', 2, 'Glides', 0),
 (602, 'PT1', 'Paint, titanium', '', 1, 'Frame finish', 0), (602, 'LG', 'Leveling glides', '5', 2, 'Glides', 0),
 (603, 'PT2', 'Paint, black', '', 1, 'Frame finish', 0), (603, 'LG', 'Leveling glides', '5', 2, 'Glides', 0),
 (604, 'PT2', 'Paint, black', '', 1, 'Frame finish', 0),
 (605, 'LM1', 'Laminate, grey', '', 1, 'Laminate', 0),
 (606, 'LM2', 'Laminate, maple', '10', 1, 'Laminate', 0),
 (607, 'F01', 'Fabric, blue', '', 1, 'Fabric', 0), (607, 'PT1', 'Paint, titanium', '', 2, 'Trim', 0),
 (608, 'F02', 'Fabric, sand', '', 1, 'Fabric', 0), (608, 'PT1', 'Paint, titanium', '', 2, 'Trim', 0),
 (609, 'PT1', 'Paint, titanium', '', 1, 'Metal finish', 0),
 (610, 'PT1', 'Paint, titanium', '', 1, 'Finish', 0),
 (611, 'PT1', 'Paint, titanium', '', 1, 'Frame finish', 0), (611, 'LG', 'Leveling glides', '5', 2, 'Glides', 0),
 (612, 'PT2', 'Paint, black', '', 1, 'Frame finish', 0);
INSERT INTO TypeHeaders VALUES
 (601, 6, '23A', '23" laminate screen', 1, 23, 23),
 (602, 6, '43B', '43" laminate and fabric screens', 1, 43, 43);
-- Order is the level, Side 0 the outside (the inside copies follow), Height in inches.
INSERT INTO TypeElements VALUES
 (601, 601, 'JFY36', 'Beam 36"W', 1, 0, 3), (602, 601, 'JCL1436', 'Laminate screen 14"H', 2, 0, 14),
 (603, 601, 'JFY36', 'Beam 36"W', 4, 0, 3),
 (604, 602, 'JFY36', 'Beam 36"W', 1, 0, 3), (605, 602, 'JCL1436', 'Laminate screen 14"H', 2, 0, 14),
 (606, 602, 'JFY36', 'Beam 36"W', 4, 0, 3), (607, 602, 'JCF2036', 'Fabric screen 20"H', 5, 0, 20),
 (608, 602, 'JFY36', 'Beam 36"W', 6, 0, 3);
INSERT INTO TypeElemFinishes VALUES
 (601, 1, 'PT1', 'Paint, titanium', 'Finish', '', 0), (602, 1, 'LM1', 'Laminate, grey', 'Laminate', '', 0),
 (603, 1, 'PT1', 'Paint, titanium', 'Finish', '', 0), (604, 1, 'PT2', 'Paint, black', 'Finish', '', 0),
 (605, 1, 'LM2', 'Laminate, maple', 'Laminate', '10', 0), (606, 1, 'PT2', 'Paint, black', 'Finish', '', 0),
 (607, 1, 'F01', 'Fabric, blue', 'Fabric', '', 0), (607, 2, 'PT2', 'Paint, black', 'Trim', '', 0),
 (608, 1, 'PT2', 'Paint, black', 'Finish', '', 0);
INSERT INTO TypeElements SELECT ID + 50, TypeID, PN, PD, `Order`, 1, Height FROM TypeElements WHERE TypeID BETWEEN 601 AND 602;
INSERT INTO TypeElemFinishes SELECT Link_ID + 50, `Order`, Code, Description, GroupDescr, Upcharge, Level FROM TypeElemFinishes WHERE Link_ID BETWEEN 601 AND 608;

-- The other product lines (part numbers as their FindPartNumber_* functions build them, width 36):
-- TOS (001_LANLADOR), TLE and TQL (002_NORLENO), TALNEDOR (004_PRIROLIX), BELROLIO (005_QUALALIN).
INSERT INTO Items VALUES
 (101, 1, 'PE3636', '36A', 2, 36, 36, 'Power panel 36"H x 36"W'),
 (102, 1, 'PAA2636', NULL, 0, 36, 26, 'Acoustic tile 26"H x 36"W'),
 (103, 1, 'PTA0636', NULL, 0, 36, 6, 'Tackable tile 6"H x 36"W'),
 (104, 1, 'PE4236', '42P', 2, 36, 42, 'Power panel 42"H x 36"W'),
 (105, 1, 'TR36', NULL, 0, 36, 4, 'Standard top trim 36"W'),
 (201, 2, 'KPWT3636', NULL, 0, 36, 36, 'Standard panel 36"H x 36"W'),
 (202, 2, 'KES3036', NULL, 0, 36, 30, 'Acoustic tile 30"H x 36"W'),
 (203, 2, 'KEN3036', NULL, 0, 36, 30, 'Fabric tile 30"H x 36"W'),
 (204, 2, 'KPWT36xx', '36S', 1, 36, 36, 'Standard panel 36"H, conventional'),
 (205, 2, 'KTR36', NULL, 0, 36, 1, 'Top trim, metal 36"W'),
 (206, 2, 'KPUT36xx', '36U', 1, 36, 36, 'Standard panel 36"H, universal'),
 (301, 3, 'KPWT3636', NULL, 0, 36, 36, 'Standard panel 36"H x 36"W (express)'),
 (302, 3, 'KEN3036', NULL, 0, 36, 30, 'Fabric tile 30"H x 36"W (express)'),
 (401, 4, 'THA1536', NULL, 0, 36, 15, 'Acoustic tile 15"H x 36"W'),
 (402, 4, 'TTA1536', NULL, 0, 36, 15, 'Tackable tile 15"H x 36"W'),
 (403, 4, 'TPMN4236', '42M', 21, 36, 42, 'Modular panel frame 42"H x 36"W'),
 (404, 4, 'TPM3636', '36R', 9, 36, 36, 'Modular panel frame with raceway 36"H x 36"W'),
 (501, 5, 'UNPER2936', '29A', 1, 36, 29, 'Elevated panel wall 29"H x 36"W'),
 (502, 5, 'UNESD2236', NULL, 0, 36, 22, 'Solid filler 22"H x 36"W'),
 (503, 5, 'UNELF2236', NULL, 0, 36, 22, 'Tackable filler 22"H x 36"W'),
 (504, 5, 'UNTT36', NULL, 0, 36, 1, 'Top trim 36"W'),
 (505, 5, 'UNPFR2936', '29B', 1, 36, 29, 'Flush panel wall 29"H x 36"W');
INSERT INTO Finishes VALUES
 (101, 'GR', 'Frame, grey', '', 1, 'Frame finish', 0), (101, 'LG', 'Leveling glides', '5', 2, 'Glides', 0),
 (102, 'F1', 'Fabric, blue', '', 1, 'Fabric', 0), (103, 'F2', 'Fabric, sand', '', 1, 'Fabric', 0),
 (104, 'GR', 'Frame, grey', '', 1, 'Frame finish', 0), (104, 'LG', 'Leveling glides', '5', 2, 'Glides', 0),
 (105, 'PT1', 'Paint, titanium', '', 1, 'Finish', 0), (201, 'GR', 'Frame, grey', '', 1, 'Frame finish', 0),
 (201, 'LG', 'Leveling glides', '5', 2, 'Glides', 0), (202, 'F1', 'Fabric, blue', '', 1, 'Fabric', 0),
 (203, 'F2', 'Fabric, sand', '', 1, 'Fabric', 0), (204, 'GR', 'Frame, grey', '', 1, 'Frame finish', 0),
 (204, 'LG', 'Leveling glides', '5', 2, 'Glides', 0), (205, 'PT1', 'Paint, titanium', '', 1, 'Finish', 0),
 (206, 'BK', 'Frame, black', '', 1, 'Frame finish', 0),
 (301, 'GR', 'Frame, grey', '', 1, 'Frame finish', 0), (302, 'F1', 'Fabric, blue', '', 1, 'Fabric', 0),
 (401, 'F1', 'Fabric, blue', '', 1, 'Fabric', 0), (402, 'F2', 'Fabric, sand', '', 1, 'Fabric', 0),
 (403, 'GR', 'Frame, grey', '', 1, 'Frame finish', 0), (403, 'LG', 'Leveling glides', '5', 2, 'Glides', 0),
 (404, 'BK', 'Frame, black', '', 1, 'Frame finish', 0),
 (501, 'PT1', 'Paint, titanium', '', 1, 'Frame finish', 0),
 (501, 'LG', 'Leveling glides', '5', 2, 'Glides', 0), (502, 'LM1', 'Laminate, grey', '', 1, 'Surface', 0),
 (503, 'F1', 'Fabric, blue', '', 1, 'Fabric', 0), (504, 'PT1', 'Paint, titanium', '', 1, 'Finish', 0),
 (505, 'PT2', 'Paint, black', '', 1, 'Frame finish', 0);
INSERT INTO TypeHeaders VALUES
 (101, 1, '42P', '42" power panel', 2, 42, 42), (102, 1, '36A', '36" acoustic panel', 2, 36, 36),
 (201, 2, '36S', '36" conventional panel', 17, 36, 36), (202, 2, '36U', '36" universal panel', 2, 36, 36),
 (401, 4, '36R', '36" raceway panel, tackable', 9, 36, 36),
 (402, 4, '42M', '42" acoustic and tackable panel', 21, 42, 42),
 (501, 5, '29A', '29" solid and tackable', 66, 29, 29),
 (502, 5, '29B', '29" flush, tackable and solid', 67, 29, 29);
INSERT INTO TypeElements VALUES
 (101, 101, 'PAA2636', 'Acoustic tile 26"H', 1, 0, 26), (102, 101, 'PTA0636', 'Tackable tile 6"H', 3, 0, 6),
 (103, 101, 'PAA2636', 'Acoustic tile 26"H', 1, 1, 26), (104, 101, 'TR36', 'Standard top trim', 1, 2, 4),
 (105, 102, 'PAA2636', 'Acoustic tile 26"H', 1, 0, 26), (106, 102, 'PAA2636', 'Acoustic tile 26"H', 1, 1, 26),
 (201, 201, 'KES30', 'Acoustic tile 30"H', 0, 0, 30), (202, 201, 'KEN30', 'Fabric tile 30"H', 0, 1, 30),
 (203, 201, 'KTR', 'Top trim, metal', 0, 2, 4), (204, 202, 'KEN30', 'Fabric tile 30"H', 0, 0, 30),
 (205, 202, 'KEN30', 'Fabric tile 30"H', 0, 1, 30), (401, 401, 'TTA15', 'Tackable tile 15"H', 2, 0, 15),
 (402, 402, 'THA15', 'Acoustic tile 15"H', 2, 0, 15), (403, 402, 'TTA15', 'Tackable tile 15"H', 1, 1, 15),
 (501, 501, 'UNESD22', 'Solid filler 22"H', 2, 0, 22),
 (502, 501, 'UNELF22', 'Tackable filler 22"H', 2, 1, 22), (503, 501, 'UNTT', 'Top trim', 1, 2, 4),
 (504, 502, 'UNELF22', 'Tackable filler 22"H', 2, 0, 22),
 (505, 502, 'UNESD22', 'Solid filler 22"H', 2, 1, 22), (506, 502, 'UNTT', 'Top trim', 1, 2, 4);
INSERT INTO TypeElemFinishes VALUES
 (101, 1, 'F1', 'Fabric, blue', 'Fabric', '', 0), (102, 1, 'F2', 'Fabric, sand', 'Fabric', '', 0),
 (103, 1, 'F2', 'Fabric, sand', 'Fabric', '', 0), (104, 1, 'PT1', 'Paint, titanium', 'Finish', '', 0),
 (105, 1, 'F2', 'Fabric, sand', 'Fabric', '', 0), (106, 1, 'F1', 'Fabric, blue', 'Fabric', '', 0),
 (201, 1, 'F1', 'Fabric, blue', 'Fabric', '', 0), (202, 1, 'F2', 'Fabric, sand', 'Fabric', '', 0),
 (203, 1, 'PT1', 'Paint, titanium', 'Finish', '', 0), (204, 1, 'F2', 'Fabric, sand', 'Fabric', '', 0),
 (205, 1, 'F3', 'Fabric, red', 'Fabric', '', 0), (401, 1, 'F2', 'Fabric, sand', 'Fabric', '', 0),
 (402, 1, 'F1', 'Fabric, blue', 'Fabric', '', 0), (403, 1, 'F2', 'Fabric, sand', 'Fabric', '', 0),
 (501, 1, 'LM1', 'Laminate, grey', 'Surface', '', 0), (502, 1, 'F1', 'Fabric, blue', 'Fabric', '', 0),
 (503, 1, 'PT1', 'Paint, titanium', 'Finish', '', 0), (504, 1, 'F2', 'Fabric, sand', 'Fabric', '', 0),
 (505, 1, 'LM2', 'Laminate, maple', 'Surface', '10', 0), (506, 1, 'PT2', 'Paint, black', 'Finish', '', 0);
