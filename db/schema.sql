-- Schema of the client's database, with the rows a start needs. The database file is made from
-- this file when it is missing (see stubs/Database). Tables are written in the SQLite dialect the
-- database stand-in runs; names and columns are those the code's SQL names.

-- ==== 019 PAKSUMlib, 020 ZIPSUMlib: fee masters (read only; dates are 'yyyymmdd' text) ====
CREATE TABLE T021Area (
  AllPfcCod TEXT, CtyDivWadTwnVlgCod TEXT, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT,
  ZneBloCod TEXT, ZneAllPfcCod TEXT, ZneZn1Cod TEXT, ZneZn2Cod TEXT, SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T021ExciseRate (
  RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT, CspTaxRat NUMERIC, SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T030CliYpkFareMst (
  FarPtnNum TEXT, PdtCod TEXT, YpkSizDiv TEXT, DptRgnCod TEXT, ArvRgnCod TEXT, AvlJisCod TEXT,
  RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT, YpkFar INTEGER, SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T030CliYpkPluraDiscntMst (
  FarPtnNum TEXT, PdtCod TEXT, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT,
  LwrLmtDscAplICt1 INTEGER, ICtDscMAt1 INTEGER, LwrLmtDscAplICt2 INTEGER, ICtDscMAt2 INTEGER,
  LwrLmtDscAplICt3 INTEGER, ICtDscMAt3 INTEGER, LwrLmtDscAplICt4 INTEGER, ICtDscMAt4 INTEGER,
  LwrLmtDscAplICt5 INTEGER, ICtDscMAt5 INTEGER, LwrLmtDscAplICt6 INTEGER, ICtDscMAt6 INTEGER,
  LwrLmtDscAplICt7 INTEGER, ICtDscMAt7 INTEGER, LwrLmtDscAplICt8 INTEGER, ICtDscMAt8 INTEGER,
  LwrLmtDscAplICt9 INTEGER, ICtDscMAt9 INTEGER, LwrLmtDscAplICt10 INTEGER, ICtDscMAt10 INTEGER,
  SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T030CmnDefpayCstmerMst (
  EntCod TEXT, BEsCod TEXT, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT, UnclltBEsTrdHltFlg TEXT,
  CdtExsBEsTrdHltFlg TEXT, DPyDisAgrFlg TEXT, PodCrcUtlFlg TEXT, PodCrcCndDiv TEXT, PodCrcCotDiv TEXT,
  PodMnyTrfMtdDiv TEXT, SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T030CmnSpayCstmerMst (
  EntCod TEXT, BEsCod TEXT, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT, PodCrcUtlFlg TEXT, PodCrcCndDiv TEXT,
  PodCrcCotDiv TEXT, PodMnyTrfMtdDiv TEXT, SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T030CmnYpkFareCalcMst (
  EntCod TEXT, BEsCod TEXT, Dep001Cod TEXT, Dep002Cod TEXT, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT,
  FarPtnNum TEXT, SpcialHdlCmsPtnNum TEXT, YpkTaxDiv TEXT, TaxMnyTaxIncTaxExlPrsDiv TEXT,
  TaxMnyBknNumPrsDiv INTEGER, SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T030HistYpkCreditFeeMst (
  SpcialHdlCmsPtnNum TEXT, SpcialHdlCmsDiv TEXT, CmsCndDiv TEXT, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT,
  SpcialHdlCms INTEGER, SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T050YpkCgoPdt (
  YpkPdtClaCod TEXT, YpkSpcialHdlFlgPtnMimCnd TEXT, RtpDiv TEXT, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT,
  YpkCgoPdtCod TEXT, RlvFeePdtCod1 TEXT, RlvFeePdtCod2 TEXT, RlvFeePdtCod3 TEXT, RlvFeePdtCod4 TEXT,
  RlvFeePdtCod5 TEXT, StdFeePdtCod TEXT, MltLotDscPdtCod TEXT, SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T050YpkDscFee (
  YpkDscPtnCod TEXT, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT, BggMinICt INTEGER, BggMaxICt INTEGER,
  YpkDscFee NUMERIC, YpkDscRat NUMERIC, YpkDscFlgPtnCmb TEXT, YpkSpcialHdlFlgPtnFbd TEXT,
  SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T050YpkXraFee (
  YpkSpcialHdlCod TEXT, YpkSizDiv TEXT, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT, YpkSpcialHdlFlgPtn TEXT,
  YpkXraFee NUMERIC, SysDelFlg TEXT DEFAULT '0');
CREATE TABLE T999ZIPSUM (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, yubin_sbt TEXT,
  yubin_kbn TEXT, haiten_area TEXT, jyuryo INTEGER, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT,
  kihon_kin INTEGER, kihon_gaku INTEGER, kihon_warimasi INTEGER, option_gaku INTEGER,
  option_warimasi INTEGER, jyogen_gaku INTEGER, option_waribiki INTEGER, Delete_kbn TEXT DEFAULT '0');
