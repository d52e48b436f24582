-- PrintBill database (SQLite, read through the OleDb stand-in of stubs/OleDb).
-- Remake src/PrintBill.mdb with: rm -f src/PrintBill.mdb && sqlite3 src/PrintBill.mdb < src/PrintBill.sql
-- Dates and amounts keep the text the program sends ("14/12/2026", "1250,5"); the stand-in's
-- reader turns DATETIME and DECIMAL columns back into Date and Decimal values.

CREATE TABLE TblSociete (cod_soc TEXT PRIMARY KEY NOT NULL, Lib_Soc TEXT, Adr_Soc TEXT, ville_soc TEXT,
  Tin TEXT, Tel_Soc TEXT, Fax_Soc TEXT, Mail_Soc TEXT, Resp_Soc TEXT, Logo BLOB, aval TEXT, cinaval TEXT, adraval TEXT);

CREATE TABLE TblAgency (idagc INTEGER PRIMARY KEY AUTOINCREMENT, lib_agc TEXT, adr_agc TEXT, cod_devise TEXT, rib TEXT);

CREATE TABLE TblTier (idtier INTEGER PRIMARY KEY AUTOINCREMENT, nom_tier TEXT);

CREATE TABLE TblClient (cod_client INTEGER PRIMARY KEY AUTOINCREMENT, nom_client TEXT, adr_client TEXT, ville TEXT,
  bank_client TEXT, adr_bank TEXT, cod_devise TEXT, rib TEXT, aval TEXT, cinaval TEXT, adraval TEXT);

CREATE TABLE TblUser (IDUser INTEGER PRIMARY KEY AUTOINCREMENT, User_Login TEXT, Pass TEXT, Ty_pe TEXT);

CREATE TABLE TblBill (idbill INTEGER PRIMARY KEY AUTOINCREMENT, mntbill DECIMAL, datebill DATETIME, echbill DATETIME,
  idtier INTEGER, idagc INTEGER, iduser INTEGER, commenttier TEXT, cod_soc TEXT);

CREATE TABLE TblBillClient (idbill INTEGER PRIMARY KEY AUTOINCREMENT, mntbill DECIMAL, datebill DATETIME, echbill DATETIME,
  cod_client INTEGER, iduser INTEGER, commentclient TEXT, cod_soc TEXT);

CREATE TABLE TblParamBill (idparam INTEGER PRIMARY KEY AUTOINCREMENT, lib_param TEXT, ville1xy TEXT, ville2xy TEXT,
  date1xy TEXT, date2xy TEXT, ech1xy TEXT, ech2xy TEXT, rib1xy TEXT, rib2xy TEXT, mnt1xy TEXT, mnt2xy TEXT, ltrxy TEXT,
  tier1xy TEXT, tier2xy TEXT, libsoc1xy TEXT, libsoc2xy TEXT, adrsocxy TEXT, libagcxy TEXT, adragcxy TEXT,
  devisexy TEXT, avalxy TEXT, cinavalxy TEXT, adravalxy TEXT, msgxy TEXT);

CREATE TABLE TblLogo (Logo BLOB);

CREATE VIEW V_Bill AS
SELECT TblBill.idbill, TblBill.mntbill, TblBill.datebill, TblBill.echbill, TblBill.idtier, TblTier.nom_tier,
       TblBill.idagc, TblAgency.lib_agc, TblBill.iduser, TblUser.User_Login, TblBill.commenttier,
       TblBill.cod_soc, TblSociete.Lib_Soc
FROM TblBill INNER JOIN TblTier ON TblBill.idtier = TblTier.idtier
             INNER JOIN TblAgency ON TblBill.idagc = TblAgency.idagc
             INNER JOIN TblUser ON TblBill.iduser = TblUser.IDUser
             INNER JOIN TblSociete ON TblBill.cod_soc = TblSociete.cod_soc;

CREATE VIEW V_Bill_Client AS
SELECT TblBillClient.idbill, TblBillClient.mntbill, TblBillClient.datebill, TblBillClient.echbill,
       TblBillClient.cod_client, TblClient.nom_client, TblClient.bank_client, TblBillClient.iduser,
       TblUser.User_Login, TblBillClient.commentclient, TblBillClient.cod_soc, TblSociete.Lib_Soc
FROM TblBillClient INNER JOIN TblClient ON TblBillClient.cod_client = TblClient.cod_client
                   INNER JOIN TblUser ON TblBillClient.iduser = TblUser.IDUser
                   INNER JOIN TblSociete ON TblBillClient.cod_soc = TblSociete.cod_soc;

INSERT INTO TblUser (User_Login, Pass, Ty_pe) VALUES ('admin', 'admin', 'Administrateur');

INSERT INTO TblSociete (cod_soc, Lib_Soc) VALUES ('01', 'Société 1');

INSERT INTO TblParamBill (idparam, lib_param, ville1xy, ech1xy, date1xy, rib1xy, mnt1xy, tier1xy, tier2xy, mnt2xy,
  ltrxy, ville2xy, date2xy, ech2xy, libsoc1xy, devisexy, rib2xy, libagcxy, adragcxy, libsoc2xy, adrsocxy, avalxy,
  cinavalxy, adravalxy, msgxy)
VALUES (1, 'Modèle 1', '710/135', '580/155', '710/155', '565/190', '640/190', '395/240', '560/255', '640/245',
  '390/280', '400/315', '490/315', '590/315', '710/315', '700/340', '395/360', '835/360', '835/380', '677/385',
  '677/405', '540/410', '540/428', '540/442', '400/480');
