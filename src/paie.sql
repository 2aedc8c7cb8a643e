-- Schema and starting rows of paie.mdb. The code reads columns by position, so their order
-- matters; tb1 follows the INSERT in Form2.Save.vb and the types of tb1TableAdapter.Insert.
CREATE TABLE tb1 (
  n INTEGER PRIMARY KEY,
  noma TEXT,
  prea TEXT,
  nomf TEXT,
  pref TEXT,
  lieun TEXT,
  daten TEXT,
  nemp TEXT,
  sfam TEXT,
  nbre TEXT,
  ccp TEXT,
  datee TEXT,
  dates TEXT,
  nss TEXT,
  adre TEXT,
  cho TEXT,
  silke TEXT,
  roteba TEXT,
  categorie INTEGER,
  echlant INTEGER,
  postes TEXT,
  postem REAL,
  sb REAL,
  fami REAL,
  exp INTEGER,
  expm REAL,
  idr REAL,
  deu REAL,
  monreg REAL,
  monact REAL,
  monadm REAL,
  montech REAL,
  monrisque REAL,
  mondom REAL,
  moninsp REAL,
  mondoc REAL,
  ftravail REAL,
  joza REAL,
  total REAL,
  ss REAL,
  impp REAL,
  ne REAL,
  bpri REAL,
  spri REAL,
  irgpri REAL,
  monpri REAL,
  ncho INTEGER,
  p1 INTEGER,
  p2 INTEGER,
  p3 INTEGER,
  p4 INTEGER,
  p5 INTEGER,
  p6 INTEGER,
  p7 INTEGER,
  p8 INTEGER,
  p9 INTEGER,
  p10 INTEGER
);

-- The employer, one row (Form7.datahome reads columns 1 to 7, Form16 edits them).
CREATE TABLE tb2 (id INTEGER PRIMARY KEY, nomh TEXT, neh TEXT, nh TEXT, adresh TEXT, wilaya TEXT, daira TEXT, commune TEXT);
INSERT INTO tb2 VALUES (1, 'بلدية الجزائر الوسطى', '16000000001', '16000000002', 'شارع العربي بن مهيدي', 'الجزائر', 'سيدي امحمد', 'الجزائر الوسطى');

-- The last employee number given; Form2 proposes n + 1.
CREATE TABLE tb3 (n INTEGER);
INSERT INTO tb3 VALUES (0);

-- The monthly rows of the attestation of work and salary (Form9 fills them, Form12 empties them).
CREATE TABLE tb4 (annee INTEGER, n INTEGER, sb REAL, ss REAL);

-- The divisions. Codes 10 and 11 take their echelons from expc, and 11 is paid by the hour.
CREATE TABLE cho (cod INTEGER PRIMARY KEY, cho TEXT, secteur TEXT);
INSERT INTO cho VALUES (1, 'الإدارة العامة', 'الجماعات المحلية');
INSERT INTO cho VALUES (2, 'الإعلام الآلي', 'الجماعات المحلية');
INSERT INTO cho VALUES (3, 'المالية والمحاسبة', 'الجماعات المحلية');
INSERT INTO cho VALUES (10, 'الأعوان المتعاقدون بالتوقيت الكلي', 'الجماعات المحلية');
INSERT INTO cho VALUES (11, 'الأعوان المتعاقدون بالتوقيت الجزئي', 'الجماعات المحلية');

-- The grades of each division: base pay sb, flat bonus joza, allowance rates p1 to p10 in percent
-- (p9 is an amount).
CREATE TABLE rot (cod INTEGER, roteba TEXT, silke TEXT, categorie INTEGER, indice INTEGER, sb REAL, joza REAL,
  p1 INTEGER, p2 INTEGER, p3 INTEGER, p4 INTEGER, p5 INTEGER, p6 INTEGER, p7 INTEGER, p8 INTEGER, p9 INTEGER, p10 INTEGER);
INSERT INTO rot VALUES (1, 'متصرف', 'المتصرفون', 13, 578, 26010, 0, 30, 0, 0, 25, 0, 0, 0, 0, 0, 0);
INSERT INTO rot VALUES (1, 'ملحق إدارة', 'ملحقو الإدارة', 8, 379, 17055, 0, 30, 0, 0, 20, 0, 0, 0, 0, 0, 0);
INSERT INTO rot VALUES (1, 'عون إدارة', 'أعوان الإدارة', 7, 348, 15660, 0, 30, 0, 0, 20, 0, 0, 0, 0, 0, 0);
INSERT INTO rot VALUES (2, 'مهندس دولة في الإعلام الآلي', 'المهندسون', 13, 578, 26010, 0, 30, 0, 0, 0, 40, 0, 0, 0, 0, 0);
INSERT INTO rot VALUES (2, 'تقني سامي في الإعلام الآلي', 'التقنيون', 10, 453, 20385, 0, 30, 0, 0, 0, 25, 0, 0, 0, 0, 0);
INSERT INTO rot VALUES (3, 'مفتش مالي', 'المفتشون', 12, 537, 24165, 0, 30, 0, 0, 0, 0, 0, 0, 15, 0, 0);
INSERT INTO rot VALUES (3, 'محاسب إداري', 'المحاسبون الإداريون', 9, 418, 18810, 0, 30, 0, 0, 20, 0, 0, 0, 0, 1000, 0);
INSERT INTO rot VALUES (10, 'عون أمن ووقاية', 'أعوان الأمن', 5, 288, 12960, 1000, 30, 0, 0, 0, 0, 10, 0, 0, 0, 0);
INSERT INTO rot VALUES (10, 'سائق سيارة', 'السائقون', 6, 315, 14175, 1000, 30, 0, 0, 0, 0, 0, 10, 0, 0, 0);
INSERT INTO rot VALUES (11, 'عامل مهني من المستوى الأول', 'العمال المهنيون', 1, 200, 9000, 0, 30, 0, 0, 0, 0, 10, 0, 0, 0, 0);
INSERT INTO rot VALUES (11, 'عون نظافة', 'العمال المهنيون', 2, 219, 9855, 0, 30, 0, 0, 0, 0, 10, 0, 0, 0, 0);

-- The echelons of each category: echelon and its points (exp for the divisions that are not
-- 10 or 11, expc for those two).
CREATE TABLE exp (indice INTEGER, echalant INTEGER, points INTEGER);
CREATE TABLE expc (indice INTEGER, echalant INTEGER, points INTEGER);
INSERT INTO exp VALUES (7, 0, 0), (7, 1, 17), (7, 2, 34), (7, 3, 51), (7, 4, 68), (7, 5, 85), (7, 6, 102), (7, 7, 119), (7, 8, 136), (7, 9, 153), (7, 10, 170), (7, 11, 187), (7, 12, 204);
INSERT INTO exp VALUES (8, 0, 0), (8, 1, 19), (8, 2, 38), (8, 3, 57), (8, 4, 76), (8, 5, 95), (8, 6, 114), (8, 7, 133), (8, 8, 152), (8, 9, 171), (8, 10, 190), (8, 11, 209), (8, 12, 228);
INSERT INTO exp VALUES (9, 0, 0), (9, 1, 21), (9, 2, 42), (9, 3, 63), (9, 4, 84), (9, 5, 105), (9, 6, 126), (9, 7, 147), (9, 8, 168), (9, 9, 189), (9, 10, 210), (9, 11, 231), (9, 12, 252);
INSERT INTO exp VALUES (10, 0, 0), (10, 1, 23), (10, 2, 46), (10, 3, 69), (10, 4, 92), (10, 5, 115), (10, 6, 138), (10, 7, 161), (10, 8, 184), (10, 9, 207), (10, 10, 230), (10, 11, 253), (10, 12, 276);
INSERT INTO exp VALUES (12, 0, 0), (12, 1, 27), (12, 2, 54), (12, 3, 81), (12, 4, 108), (12, 5, 135), (12, 6, 162), (12, 7, 189), (12, 8, 216), (12, 9, 243), (12, 10, 270), (12, 11, 297), (12, 12, 324);
INSERT INTO exp VALUES (13, 0, 0), (13, 1, 29), (13, 2, 58), (13, 3, 87), (13, 4, 116), (13, 5, 145), (13, 6, 174), (13, 7, 203), (13, 8, 232), (13, 9, 261), (13, 10, 290), (13, 11, 319), (13, 12, 348);
INSERT INTO expc VALUES (1, 0, 0), (1, 1, 10), (1, 2, 20), (1, 3, 30), (1, 4, 40), (1, 5, 50), (1, 6, 60), (1, 7, 70), (1, 8, 80), (1, 9, 90), (1, 10, 100), (1, 11, 110), (1, 12, 120);
INSERT INTO expc VALUES (2, 0, 0), (2, 1, 11), (2, 2, 22), (2, 3, 33), (2, 4, 44), (2, 5, 55), (2, 6, 66), (2, 7, 77), (2, 8, 88), (2, 9, 99), (2, 10, 110), (2, 11, 121), (2, 12, 132);
INSERT INTO expc VALUES (5, 0, 0), (5, 1, 14), (5, 2, 28), (5, 3, 42), (5, 4, 56), (5, 5, 70), (5, 6, 84), (5, 7, 98), (5, 8, 112), (5, 9, 126), (5, 10, 140), (5, 11, 154), (5, 12, 168);
INSERT INTO expc VALUES (6, 0, 0), (6, 1, 16), (6, 2, 32), (6, 3, 48), (6, 4, 64), (6, 5, 80), (6, 6, 96), (6, 7, 112), (6, 8, 128), (6, 9, 144), (6, 10, 160), (6, 11, 176), (6, 12, 192);

-- The posts and their monthly amount.
CREATE TABLE nat (n INTEGER PRIMARY KEY, postes TEXT, montant REAL);
INSERT INTO nat VALUES (1, 'لا شيء', 0);
INSERT INTO nat VALUES (2, 'رئيس فرع', 1500);
INSERT INTO nat VALUES (3, 'رئيس مكتب', 2500);
INSERT INTO nat VALUES (4, 'رئيس مصلحة', 4000);
INSERT INTO nat VALUES (5, 'أمين عام', 6000);
