-- Schema of the client's database, with the rows a start needs. The database file is made from
-- this file when it is missing (see stubs/Database). Tables are written in the SQLite dialect the
-- database stand-in runs; names and columns are those the code's SQL names.

-- ==== framework (Z01I01V01): login user, member dictionary, codes, settings, messages ====
-- 操作者マスタ: the first row (sort_no) is the user logged in on this PC.
CREATE TABLE T070UsrLinMst (
  com_member_id NVARCHAR(20), com_pc_id NVARCHAR(20), login_group_id NVARCHAR(30), login_group_nm NVARCHAR(60),
  login_user_id NVARCHAR(30), login_user_name NVARCHAR(60), sort_no INT DEFAULT 0,
  confirm_msg_kbn CHAR(1) DEFAULT '1', tsuiseki_no_torikomi_flg CHAR(1) DEFAULT '0',
  kyokudome_mail_kbn CHAR(1) DEFAULT '1', haitatsumail_kbn CHAR(1) DEFAULT '1', saihaitatsumail_kbn CHAR(1) DEFAULT '1',
  haitatsukanryo_mail_kbn CHAR(1) DEFAULT '1', seikyu_tax_calc_kbn CHAR(1) DEFAULT '1', reduced_tax_calc_kbn CHAR(1) DEFAULT '1',
  del_kbn CHAR(1) DEFAULT '0', toroku_ymd DATETIME, koshin_ymd DATETIME,
  PRIMARY KEY (com_member_id, com_pc_id, login_user_id));
INSERT INTO T070UsrLinMst (com_member_id, com_pc_id, login_group_id, login_group_nm, login_user_id, login_user_name, sort_no, toroku_ymd, koshin_ymd)
  VALUES ('0000000001', '001', 'G001', '出荷グループ', 'user01', '出荷担当者', 0, '2024-01-01 09:00:00', '2024-01-01 09:00:00');

-- 会員台帳: flags of the member and PC.
CREATE TABLE T070MemberDic (
  com_member_id NVARCHAR(20), com_pc_id NVARCHAR(20), pc_discrm_cd NVARCHAR(20), env_kbn CHAR(1) DEFAULT '0',
  apl_stt_ymd CHAR(8), apl_tmt_ymd CHAR(8), acd_status_lbk_xst CHAR(1) DEFAULT '0', mlt_add_mode_kbn CHAR(1) DEFAULT '0',
  FrzUtlPbyFlg CHAR(1) DEFAULT '0', ReservLnkageUtlPbyFlg CHAR(1) DEFAULT '0', FixLnkageUtlPbyFlg CHAR(1) DEFAULT '0',
  NumWthYuhMalUtlPbyFlg CHAR(1) DEFAULT '0', tel_dic_use_kbn CHAR(1) DEFAULT '0',
  common_cust_kbn INT DEFAULT 0, common_kiji_kbn INT DEFAULT 0,
  toroku_ymd DATETIME, koshin_ymd DATETIME,
  PRIMARY KEY (com_member_id, com_pc_id));
INSERT INTO T070MemberDic (com_member_id, com_pc_id, pc_discrm_cd, apl_stt_ymd, apl_tmt_ymd, toroku_ymd, koshin_ymd)
  VALUES ('0000000001', '001', 'PC00000001', '20240101', '99991231', '2024-01-01 09:00:00', '2024-01-01 09:00:00');

-- システム制御: switches field1 ... field20 of the member and PC.
CREATE TABLE T070SysControl (
  com_member_id NVARCHAR(20), com_pc_id NVARCHAR(20),
  field1 CHAR(1), field2 CHAR(1), field3 CHAR(1), field4 CHAR(1), field5 CHAR(1), field6 CHAR(1), field7 CHAR(1),
  field8 CHAR(1), field9 CHAR(1), field10 CHAR(1), field11 CHAR(1), field12 CHAR(1), field13 CHAR(1), field14 CHAR(1),
  field15 CHAR(1), field16 CHAR(1), field17 CHAR(1), field18 CHAR(1), field19 CHAR(1), field20 CHAR(1),
  PRIMARY KEY (com_member_id, com_pc_id));
INSERT INTO T070SysControl VALUES ('0000000001', '001',
  '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0');

-- 画面の開閉状態
CREATE TABLE T070WrkToggleState (
  com_member_id NVARCHAR(20), com_pc_id NVARCHAR(20), login_user_id NVARCHAR(30), form_id NVARCHAR(30),
  control_nm NVARCHAR(60), toggle_state CHAR(1),
  PRIMARY KEY (com_member_id, com_pc_id, login_user_id, form_id, control_nm));

-- メッセージ
CREATE TABLE T070MsgMst (
  message_id NVARCHAR(20) PRIMARY KEY, message_nm NVARCHAR(400), message_kbn CHAR(1), biko NVARCHAR(200));
INSERT INTO T070MsgMst (message_id, message_nm, message_kbn) VALUES
  ('E0742019001', '{0}を入力してください。', 'E'),
  ('E0742019003', '{0}が指定されていないため、{1}は指定できません。', 'E'),
  ('E0742019004', '入力された{0}は登録されていません。', 'E'),
  ('E0742019005', '対象データを選択してください。', 'E'),
  ('E0742019006', '同じ商品コードが既に入力されています。', 'E'),
  ('E0742019007', '同じデータが既に登録されています。{0}', 'E'),
  ('E0742019008', '指定されたお届け先はゴミ箱に登録されています。', 'E'),
  ('E0742019009', '{0}を選択してください。', 'E'),
  ('E0742019013', '{0}の登録に失敗しました。', 'E'),
  ('E0742019014', '操作者情報が取得できませんでした。', 'E'),
  ('E0742019016', '入力できる文字数を超えています。', 'E'),
  ('E0742019022', '{0}は既に登録されています。', 'E'),
  ('E0742019024', '消費税額が品代金額を超えています。', 'E'),
  ('E0742019029', '余白の値が入力できる範囲を超えています。', 'E'),
  ('E0742019030', '{0}は必須入力です。', 'E'),
  ('E0742019036', '{0}は1件だけ選択してください。', 'E'),
  ('E0742019037', '{0}を選択してください。', 'E'),
  ('E0742019041', '{0}は{1}桁以上入力してください。', 'E'),
  ('E0742019046', '発送予定日は本日の{0}日前から{1}日後までの日付を入力してください。', 'E'),
  ('E0742019048', '支店連携可否区分が正しくありません。', 'E'),
  ('E0742019050', '{0}を1件だけ選択してください。', 'E'),
  ('E0742019063', 'この送り状はテスト印刷できません。', 'E'),
  ('E0742019064', '{0}と{1}の組み合わせが正しくありません。', 'E'),
  ('E0742019085', '配達指定日が不正です。', 'E'),
  ('E0742019119', '{0}の明細数は30件までです。', 'E'),
  ('E0742019200', '{0}を入力しない場合は宛先条件を入力できません。', 'E'),
  ('E0742019205', '{0}は{1}以降の日付を入力してください。', 'E'),
  ('E0742019206', '{0}は{1}以前の日付を入力してください。', 'E'),
  ('E0742019212', '登録されていない顧客コードです。{0}で登録してください。', 'E'),
  ('E0742019213', '個数または重量を入力した場合は、{0}宛先条件の郵便種別、保冷種別、{1}元/着払/代引、書留/セキュリティ、送り状種別を入力してください。', 'E'),
  ('E0742019216', '入力された{0}は存在しません。', 'E'),
  ('E0742019217', '商品の金額が上限を超えています。', 'E'),
  ('E0742019218', '損害要償額が上限を超えています。', 'E'),
  ('I0742010001', '選択したデータを完全に削除します。よろしいですか？', 'I'),
  ('I0742010002', '選択したデータをゴミ箱に移動します。よろしいですか？', 'I'),
  ('I0742010003', 'すべてのお届け先が選択されています。削除するとお届け先グループが無くなります。よろしいですか？', 'I'),
  ('I0742010008', '{0}を削除します。よろしいですか？', 'I'),
  ('I0742010009', '{0}を登録します。よろしいですか？', 'I'),
  ('I0742010010', '{0}を更新します。よろしいですか？', 'I'),
  ('I0742010011', '「{0}」を削除します。よろしいですか？', 'I'),
  ('I0742010013', '{0}を登録しました。', 'I'),
  ('I0742010014', '入力内容を破棄して閉じます。よろしいですか？', 'I'),
  ('I0742010015', '登録しますか？', 'I'),
  ('I0742010027', 'テスト印刷を開始します。', 'I'),
  ('I0742010039', '出力位置が変更されています。よろしいですか？', 'I'),
  ('I0742010202', '該当する{0}はありません。', 'I'),
  ('I0742010204', '{0}の条件を入力してください。', 'I'),
  ('I0742010206', '郵便番号を入力してください。', 'I'),
  ('I0742010207', '商品マスタに登録されていない商品名です。このまま入力しますか？', 'I'),
  ('I0742010208', '{0}を更新します。よろしいですか？', 'I'),
  ('I0742010209', '空港を利用する場合、お届け先グループコードはクリアされます。よろしいですか？', 'I'),
  ('I0742010211', '{0}を選択してください。', 'I'),
  ('I0742010215', '単位を変更したため、重量を換算しました。', 'I'),
  ('I0742010216', '入力済みの記事を記事マスタの内容で置き換えます。よろしいですか？', 'I');

-- ==== 010 M05 import/export filters (取込出力フィルタ) ====
-- 取込／出力フォーマット情報: the header of a filter of the user, one row per data_nm.
CREATE TABLE T070MstStgInpOupHer (
  com_member_id NVARCHAR(20), com_pc_id NVARCHAR(20), login_group_id NVARCHAR(30), login_user_id NVARCHAR(30),
  data_nm NVARCHAR(60), io_kbn CHAR(1), display_seq INT, filter_sbt CHAR(1), data_ptn CHAR(2), format_sbt NVARCHAR(30),
  data_form CHAR(1), header_umu CHAR(1), colheader_line_cnt INT, kaigyo_kbn CHAR(1), kugiri_kbn CHAR(1),
  custom_separator NVARCHAR(5), kakomi_kbn CHAR(1), number_boxed_kbn CHAR(1), charset CHAR(1), sheet_nm NVARCHAR(60),
  weight_unit CHAR(1), data_type CHAR(1), rec_len INT, kotei_pos INT, kotei_len INT, kotei_reccnt INT, kotei_itemcnt INT,
  rech_pos INT, rech_size INT, rech_kbn NVARCHAR(10), recb_kbn NVARCHAR(10), file_path NVARCHAR(260), output_meisai CHAR(1),
  todokesaki_upd_kbn CHAR(1), goirainushi_upd_kbn CHAR(1), syukasaki_upd_kbn CHAR(1), shohin_upd_kbn CHAR(1),
  torikomi_cnd_kbn CHAR(1), yuubin_sbt_trs_kbn CHAR(1), ins_ymd DATETIME, upd_ymd DATETIME,
  PRIMARY KEY (com_member_id, com_pc_id, login_group_id, login_user_id, data_nm));
-- 取込／出力フォーマット明細情報: one row per field of a filter.
CREATE TABLE T070MstStgInpOupBDw (
  com_member_id NVARCHAR(20), com_pc_id NVARCHAR(20), login_group_id NVARCHAR(30), login_user_id NVARCHAR(30),
  filter_nm NVARCHAR(60), field_nm NVARCHAR(60), io_kbn CHAR(1), hd_kbn CHAR(1), item_pos INT, item_len INT,
  format_kbn CHAR(2), header_break CHAR(1), check_not_null CHAR(1), check_repeat CHAR(1), trim_kbn CHAR(1),
  item_fix NVARCHAR(200), ins_ymd DATETIME, upd_ymd DATETIME);
-- 取込／出力フォーマット付帯情報: the parts of a field read from several columns.
CREATE TABLE T070MstStgAuxInpOupBDw (
  com_member_id NVARCHAR(20), com_pc_id NVARCHAR(20), login_group_id NVARCHAR(30), login_user_id NVARCHAR(30),
  filter_nm NVARCHAR(60), field_nm NVARCHAR(60), io_kbn CHAR(1), renban INT, column_seq_no INT, item_fix NVARCHAR(200),
  split_srt INT, split_len INT, ins_ymd DATETIME, upd_ymd DATETIME);
-- 配達区分情報: delivery-kind conversions of an import filter.
CREATE TABLE T070MstConvrnDlvCla (
  com_member_id NVARCHAR(20), com_pc_id NVARCHAR(20), login_group_id NVARCHAR(30), login_user_id NVARCHAR(30),
  filter_nm NVARCHAR(60), exchange_sbt CHAR(1), haiso_sbt NVARCHAR(60), dest_yubin_sbt CHAR(2), dest_horei_sbt CHAR(2),
  dest_moto_chaku_sbt CHAR(2), dest_daibiki_sbt CHAR(2), dest_sec_sbt CHAR(2), dest_comprint_no NVARCHAR(10),
  ins_ymd DATETIME, upd_ymd DATETIME, del_flag INT DEFAULT 0);
-- コード変換情報: code conversions of an import filter.
CREATE TABLE T070MstConvrnCod (
  com_member_id NVARCHAR(20), com_pc_id NVARCHAR(20), login_group_id NVARCHAR(30), login_user_id NVARCHAR(30),
  filter_nm NVARCHAR(60), exchange_code_sbt NVARCHAR(2), henkanmae_cd NVARCHAR(100), henkanato1_cd NVARCHAR(100),
  ins_ymd DATETIME, upd_ymd DATETIME, del_flag INT DEFAULT 0);
-- 抽出条件項目情報: count/weight limits of an import filter.
CREATE TABLE T070MstCndCaptur (
  com_member_id NVARCHAR(20), com_pc_id NVARCHAR(20), login_group_id NVARCHAR(30), login_user_id NVARCHAR(30),
  filter_nm NVARCHAR(60), seq_no INT, cnt_limit INT, weight_limit DECIMAL(10, 3), imp_exception_sbt CHAR(1),
  err_file_full_path NVARCHAR(260), ins_ymd DATETIME, upd_ymd DATETIME, del_flag INT DEFAULT 0);
