-- PrineLia database: the tables and columns that the program uses.
-- cID, cPassword, cname and cdesignation of TblUID hold ClassCommon.MD5Encrypt of what was typed.
create table TblUID (cID nvarchar(50), cPassword nvarchar(50), nADM int, cname nvarchar(50), cdesignation nvarchar(50));
create table TblTestMaster (cTest nvarchar(100), cRange nvarchar(200), nRate float, cUnit nvarchar(50), nType int, nCut float, nReport int, cSpecimen nvarchar(100));
create table TblChemical (cChemical nvarchar(100), cNormal nvarchar(50), nsl int);
create table TblPrinter (nPix int, nLine int, nAlg int);
create table TblDoc (nDocId int, cDocName nvarchar(100), cFrom nvarchar(100), cUID nvarchar(50));
create table TblPatientTestentry (nTestId int, nfiyear int, cTestDate datetime, intj int, cPatientName nvarchar(100), cAge nvarchar(20), cRefferedBy nvarchar(100), cTestName nvarchar(100), nCost float, nTotalCharge float, nDiscount float, nNetPayable float, nMot int, nok int, cUID nvarchar(50));
create table TblPathReport (nRepId int, nYear int, cTest nvarchar(100), fld1 nvarchar(200), fld2 nvarchar(200), fld3 nvarchar(200), fld4 nvarchar(200), fld5 nvarchar(200), fld6 nvarchar(200), fld7 nvarchar(200), fld8 nvarchar(200), fld9 nvarchar(200), fld10 nvarchar(200), fld11 nvarchar(200), cUid nvarchar(50));
create table TblCltrReport (nRepId int, nYear int, cTest nvarchar(100));
create table TblMotivatorVoucher (nCRN int, nYear int, cDate nvarchar(20), cPayTo nvarchar(100), cReffBy nvarchar(100), cNaration nvarchar(200), nMRAmtTotal float, nDiscountTotal float, nMotiveTotal float, nTDSTotal float, nPayableAmt float, nBitActive int, intj int, intj1 int, cCancleDate nvarchar(30), nHisab int, cUID nvarchar(50));
create table TblAcMotivationVoucherDetails (nMTotal float, nReduction float, nCRN int, nYear int, cMRno nvarchar(20), nAmount float, nMotivation float, cService nvarchar(100), nDiscount float, intj int, nMRYear int);
-- The first admin account: login id labadmin, password admin123.
insert into TblUID (cID, cPassword, nADM, cname, cdesignation) values ('5a4092948705fa0a1b8886c75dd78a21', '0192023a7bbd73250516f069df18b500', 1, '7b7bc2512ee1fedcd76bdc68926d4f7b', '7b7bc2512ee1fedcd76bdc68926d4f7b');
