-- Schema of the client's database, with the rows a start needs. The database file is made from
-- this file when it is missing (see stubs/Database). Tables are written in the SQLite dialect the
-- database stand-in runs; names and columns are those the code's SQL names.

-- ==== framework (Z01I01V01): login user, member dictionary, codes, settings, messages ====
-- 操作者マスタ: the first row (sort_no) is the user logged in on this PC.
CREATE TABLE T070UsrLinMst (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_group_nm TEXT,
  login_user_id TEXT, login_user_name TEXT, sort_no INT DEFAULT 0,
  confirm_msg_kbn TEXT DEFAULT '1', tsuiseki_no_torikomi_flg TEXT DEFAULT '0',
  kyokudome_mail_kbn TEXT DEFAULT '1', haitatsumail_kbn TEXT DEFAULT '1', saihaitatsumail_kbn TEXT DEFAULT '1',
  haitatsukanryo_mail_kbn TEXT DEFAULT '1', seikyu_tax_calc_kbn TEXT DEFAULT '1', reduced_tax_calc_kbn TEXT DEFAULT '1',
  del_kbn TEXT DEFAULT '0', toroku_ymd DATETIME, koshin_ymd DATETIME,
  PRIMARY KEY (com_member_id, com_pc_id, login_user_id));
INSERT INTO T070UsrLinMst (com_member_id, com_pc_id, login_group_id, login_group_nm, login_user_id, login_user_name, sort_no, toroku_ymd, koshin_ymd)
  VALUES ('0000000001', '001', 'G001', '出荷グループ', 'user01', '出荷担当者', 0, '2024-01-01 09:00:00', '2024-01-01 09:00:00');

-- 会員台帳: flags of the member and PC.
CREATE TABLE T070MemberDic (
  com_member_id TEXT, com_pc_id TEXT, pc_discrm_cd TEXT, env_kbn TEXT DEFAULT '0',
  apl_stt_ymd TEXT, apl_tmt_ymd TEXT, acd_status_lbk_xst TEXT DEFAULT '0', mlt_add_mode_kbn TEXT DEFAULT '0',
  FrzUtlPbyFlg TEXT DEFAULT '0', ReservLnkageUtlPbyFlg TEXT DEFAULT '0', FixLnkageUtlPbyFlg TEXT DEFAULT '0',
  NumWthYuhMalUtlPbyFlg TEXT DEFAULT '0', tel_dic_use_kbn TEXT DEFAULT '0',
  common_cust_kbn INT DEFAULT 0, common_kiji_kbn INT DEFAULT 0,
  toroku_ymd DATETIME, koshin_ymd DATETIME,
  PRIMARY KEY (com_member_id, com_pc_id));
INSERT INTO T070MemberDic (com_member_id, com_pc_id, pc_discrm_cd, apl_stt_ymd, apl_tmt_ymd, toroku_ymd, koshin_ymd)
  VALUES ('0000000001', '001', 'PC00000001', '20240101', '99991231', '2024-01-01 09:00:00', '2024-01-01 09:00:00');

-- システム制御: switches field1 ... field20 of the member and PC.
CREATE TABLE T070SysControl (
  com_member_id TEXT, com_pc_id TEXT,
  field1 TEXT, field2 TEXT, field3 TEXT, field4 TEXT, field5 TEXT, field6 TEXT, field7 TEXT,
  field8 TEXT, field9 TEXT, field10 TEXT, field11 TEXT, field12 TEXT, field13 TEXT, field14 TEXT,
  field15 TEXT, field16 TEXT, field17 TEXT, field18 TEXT, field19 TEXT, field20 TEXT,
  PRIMARY KEY (com_member_id, com_pc_id));
INSERT INTO T070SysControl VALUES ('0000000001', '001',
  '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0');

-- 画面の開閉状態
CREATE TABLE T070WrkToggleState (
  com_member_id TEXT, com_pc_id TEXT, login_user_id TEXT, form_id TEXT,
  control_nm TEXT, toggle_state TEXT,
  PRIMARY KEY (com_member_id, com_pc_id, login_user_id, form_id, control_nm));

-- メッセージ
CREATE TABLE T070MsgMst (
  message_id TEXT PRIMARY KEY, message_nm TEXT, message_kbn TEXT, biko TEXT);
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
  ('I0742010011', '「{0}」を出力します。よろしいですか？', 'I'),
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

-- コードマスタ: code lists by syscode1, shown by sort_no; del_kbn '1' only in GetCodeListAll.
CREATE TABLE T070CodMst (
  syscode1 TEXT, code_no TEXT, code_nm TEXT, code_ryaku_nm TEXT, syscode_nm TEXT, sort_no INT, del_kbn TEXT DEFAULT '0',
  PRIMARY KEY (syscode1, code_no));
INSERT INTO T070CodMst (syscode1, code_no, code_nm, code_ryaku_nm, syscode_nm, sort_no) VALUES
  ('敬称区分', '1', '様', '様', '', 1),
  ('敬称区分', '2', '御中', '御中', '', 2),
  ('敬称区分', '3', '殿', '殿', '', 3),
  ('敬称区分', '4', '行', '行', '', 4),
  ('敬称区分', '0', 'なし', 'なし', '', 5),
  ('郵便種別', '0', 'ゆうパック', 'ゆうパック', '', 1),
  ('郵便種別', '1', 'ゆうメール', 'ゆうメール', '', 2),
  ('郵便種別', '2', '定形郵便', '定形郵便', '', 3),
  ('郵便種別', '3', '定形外郵便', '定形外郵便', '', 4),
  ('郵便種別', '5', 'ポスパケット', 'ポスパケット', '', 5),
  ('郵便種別', '6', '宛名ラベルのみ', '宛名ラベルのみ', '', 6),
  ('郵便種別', '7', '定形配達時間帯指定郵便', '定形配達時間帯指定郵便', '', 7),
  ('郵便種別', '8', '定形外配達時間帯指定郵便', '定形外配達時間帯指定郵便', '', 8),
  ('郵便種別', '9', 'ゆうパケット', 'ゆうパケット', '', 9),
  ('保冷種別', '0', 'なし', 'なし', '', 1),
  ('保冷種別', '1', 'チルド', 'チルド', '', 2),
  ('保冷種別', '2', '冷凍', '冷凍', '', 3),
  ('元／着払い種別', '0', '元払い', '元払い', '', 1),
  ('元／着払い種別', '1', '着払い', '着払い', '', 2),
  ('書留／セキュリティ／特定記録種別', '0', 'なし', 'なし', '', 1),
  ('書留／セキュリティ／特定記録種別', '1', '簡易書留', '簡易書留', '', 2),
  ('書留／セキュリティ／特定記録種別', '2', '書留／セキュリティ', '書留／セキュリティ', '', 3),
  ('書留／セキュリティ／特定記録種別', '3', '特定記録', '特定記録', '', 4),
  ('速達・配達日指定種別', '0', 'なし', 'なし', '', 1),
  ('速達・配達日指定種別', '1', '速達', '速達', '', 2),
  ('速達・配達日指定種別', '3', '配達日指定', '配達日指定', '', 3),
  ('速達・配達日指定種別', '6', '翌朝10時', '翌朝10時', '', 4),
  ('速達・配達日指定種別', '7', '午前中', '午前中', '', 5),
  ('速達・配達日指定種別', '8', '配達時間帯指定', '配達時間帯指定', '', 6),
  ('送り状種別', 'YP0001', 'ゆうパック（元払）', 'ゆうパック（元払）', '', 1),
  ('送り状種別', 'YP0002', 'ゆうパック（着払）', 'ゆうパック（着払）', '', 2),
  ('消費税率区分', '10', '10%', '10', '', 1),
  ('消費税率区分', '8', '8%', '8', '', 2),
  ('配達指定場所コード区分', '01', '玄関前', '玄関前', '', 1),
  ('配達指定場所コード区分', '02', '宅配ボックス', '宅配ボックス', '', 2),
  ('配達指定場所コード区分', '03', 'メーターボックス', 'メーターボックス', '', 3),
  ('配達指定場所コード区分', '04', '物置', '物置', '', 4),
  ('配達指定場所コード区分', '05', '車庫', '車庫', '', 5),
  ('配達指定場所コード区分', '06', '自転車かご', '自転車かご', '', 6),
  ('チャイム区分', '0', '鳴らさない', '鳴らさない', '', 1),
  ('チャイム区分', '1', '鳴らす', '鳴らす', '', 2),
  ('配達時間帯区分', '00', '指定なし', '指定なし', '', 1),
  ('配達時間帯区分', '51', '午前中', '午前中', '', 2),
  ('配達時間帯区分', '52', '12時～14時', '12時～14時', '', 3),
  ('配達時間帯区分', '53', '14時～16時', '14時～16時', '', 4),
  ('配達時間帯区分', '54', '16時～18時', '16時～18時', '', 5),
  ('配達時間帯区分', '55', '18時～20時', '18時～20時', '', 6),
  ('配達時間帯区分', '56', '19時～21時', '19時～21時', '', 7),
  ('配達時間帯区分', '57', '20時～21時', '20時～21時', '', 8),
  ('配達時間帯区分（郵便）', '00', '指定なし', '指定なし', '', 1),
  ('配達時間帯区分（郵便）', '51', '午前中', '午前中', '', 2),
  ('配達時間帯区分（郵便）', '53', '14時～16時', '14時～16時', '', 3),
  ('配達時間帯区分（郵便）', '54', '16時～18時', '16時～18時', '', 4),
  ('配達時間帯区分（郵便）', '55', '18時～20時', '18時～20時', '', 5),
  ('配達時間帯区分（郵便）', '56', '19時～21時', '19時～21時', '', 6),
  ('配達時間帯区分（郵便）表示用', '00', '指定なし', '指定なし', '', 1),
  ('配達時間帯区分（郵便）表示用', '51', '午前中', '午前中', '', 2),
  ('配達時間帯区分（郵便）表示用', '53', '14時～16時', '14時～16時', '', 3),
  ('配達時間帯区分（郵便）表示用', '54', '16時～18時', '16時～18時', '', 4),
  ('配達時間帯区分（郵便）表示用', '55', '18時～20時', '18時～20時', '', 5),
  ('配達時間帯区分（郵便）表示用', '56', '19時～21時', '19時～21時', '', 6),
  ('配達時間帯指定郵便種別', '0', '定形', '定形', '', 1),
  ('配達時間帯指定郵便種別', '1', '定形外', '定形外', '', 2),
  ('集荷時間帯区分', '0', '指定なし', '指定なし', '', 1),
  ('集荷時間帯区分', '1', '午前', '午前', '', 2),
  ('集荷時間帯区分', '2', '午後', '午後', '', 3),
  ('集荷希望区分', '0', 'なし', 'なし', '', 1),
  ('集荷希望区分', '1', 'あり', 'あり', '', 2),
  ('発送予定時間区分', '0', '指定なし', '指定なし', '', 1),
  ('発送予定時間区分', '1', '午前', '午前', '', 2),
  ('発送予定時間区分', '2', '午後', '午後', '', 3),
  ('商品サイズ区分', '060', '60サイズ', '60サイズ', '', 1),
  ('商品サイズ区分', '080', '80サイズ', '80サイズ', '', 2),
  ('商品サイズ区分', '100', '100サイズ', '100サイズ', '', 3),
  ('商品サイズ区分', '120', '120サイズ', '120サイズ', '', 4),
  ('商品サイズ区分', '140', '140サイズ', '140サイズ', '', 5),
  ('商品サイズ区分', '160', '160サイズ', '160サイズ', '', 6),
  ('商品サイズ区分', '170', '170サイズ', '170サイズ', '', 7),
  ('商品厚さ区分', '1', '1cm', '1cm', '', 1),
  ('商品厚さ区分', '2', '2cm', '2cm', '', 2),
  ('商品厚さ区分', '3', '3cm', '3cm', '', 3),
  ('こわれもの区分', '0', 'なし', 'なし', '', 1),
  ('こわれもの区分', '1', 'あり', 'あり', '', 2),
  ('なまもの区分', '0', 'なし', 'なし', '', 1),
  ('なまもの区分', '1', 'あり', 'あり', '', 2),
  ('ビン類区分', '0', 'なし', 'なし', '', 1),
  ('ビン類区分', '1', 'あり', 'あり', '', 2),
  ('逆さま厳禁区分', '0', 'なし', 'なし', '', 1),
  ('逆さま厳禁区分', '1', 'あり', 'あり', '', 2),
  ('下積み厳禁区分', '0', 'なし', 'なし', '', 1),
  ('下積み厳禁区分', '1', 'あり', 'あり', '', 2),
  ('重量ゆうパック区分', '0', 'なし', 'なし', '', 1),
  ('重量ゆうパック区分', '1', 'あり', 'あり', '', 2),
  ('レジャー区分', '0', 'なし', 'なし', '', 1),
  ('レジャー区分', '1', 'ゴルフ', 'ゴルフ', '', 2),
  ('レジャー区分', '2', 'スキー', 'スキー', '', 3),
  ('空港利用区分', '0', 'なし', 'なし', '', 1),
  ('空港利用区分', '1', 'あり', 'あり', '', 2),
  ('空港名', 'HND', '羽田空港', '羽田空港', '', 1),
  ('空港名', 'NRT', '成田空港', '成田空港', '', 2),
  ('局留め区分', '0', 'なし', 'なし', '', 1),
  ('局留め区分', '1', 'あり', 'あり', '', 2),
  ('配達店止め区分', '0', 'なし', 'なし', '', 1),
  ('配達店止め区分', '1', 'あり', 'あり', '', 2),
  ('荷送人指図区分', '0', 'なし', 'なし', '', 1),
  ('荷送人指図区分', '1', 'あり', 'あり', '', 2),
  ('お届け予定メール利用区分', '0', '不要', '不要', '', 1),
  ('お届け予定メール利用区分', '1', '必要', '必要', '', 2),
  ('お届け完了メール利用区分', '0', '不要', '不要', '', 1),
  ('お届け完了メール利用区分', '1', '必要', '必要', '', 2),
  ('ご不在連絡メール利用区分', '0', '不要', '不要', '', 1),
  ('ご不在連絡メール利用区分', '1', '必要', '必要', '', 2),
  ('郵便局留めメール利用区分', '0', '不要', '不要', '', 1),
  ('郵便局留めメール利用区分', '1', '必要', '必要', '', 2),
  ('ご依頼主 メール利用区分', '0', '不要', '不要', '', 1),
  ('ご依頼主 メール利用区分', '1', '必要', '必要', '', 2),
  ('ご依頼主 集荷先同一区分', '0', '同一でない', '同一でない', '', 1),
  ('ご依頼主 集荷先同一区分', '1', '同一', '同一', '', 2),
  ('セット商品名ラベル印字区分', '0', '印字しない', '印字しない', '', 1),
  ('セット商品名ラベル印字区分', '1', '印字する', '印字する', '', 2),
  ('ゆうパック同一割引', '0', 'なし', 'なし', '', 1),
  ('ゆうパック同一割引', '1', 'あり', 'あり', '', 2),
  ('ゆうパック複数個割引', '0', 'なし', 'なし', '', 1),
  ('ゆうパック複数個割引', '1', 'あり', 'あり', '', 2),
  ('定形外郵便物規格設定区分', '0', '規格内', '規格内', '', 1),
  ('定形外郵便物規格設定区分', '1', '規格外', '規格外', '', 2),
  ('差出方法区分', '0', '持込', '持込', '', 1),
  ('差出方法区分', '1', '集荷', '集荷', '', 2),
  ('代引種別', '0', 'なし', 'なし', '', 1),
  ('代引種別', '1', 'あり', 'あり', '', 2),
  ('代引まとめ決済種別', '0', 'なし', 'なし', '', 1),
  ('代引まとめ決済種別', '1', 'まとめ決済', 'まとめ決済', '', 2),
  ('連携可否区分', '0', '連携しない', '連携しない', '', 1),
  ('連携可否区分', '1', '連携する', '連携する', '', 2),
  ('連携可否区分', '2', '連携済', '連携済', '', 3),
  ('記事分類区分', '01', '一般', '一般', '', 1),
  ('記事分類区分', '02', '注意事項', '注意事項', '', 2),
  ('マスタ参照・更新設定区分', '0', '参照しない', '参照しない', '', 1),
  ('マスタ参照・更新設定区分', '1', '参照する', '参照する', '', 2),
  ('マスタ参照・更新設定区分', '2', '参照・更新する', '参照・更新する', '', 3),
  ('データ形式種別', '1', 'CSV', 'CSV', '', 1),
  ('データ形式種別', '2', 'タブ区切り', 'タブ区切り', '', 2),
  ('データ形式種別', '3', '固定長', '固定長', '', 3),
  ('データ形式種別', '4', 'Excel', 'Excel', '', 4),
  ('データ種別', '1', 'ゆうパック', 'ゆうパック', '', 1),
  ('データ種別', '2', '郵便', '郵便', '', 2),
  ('列見出し有無区分', '0', 'なし', 'なし', '', 1),
  ('列見出し有無区分', '1', 'あり', 'あり', '', 2),
  ('区切り文字区分', '1', 'カンマ', 'カンマ', '', 1),
  ('区切り文字区分', '2', 'タブ', 'タブ', '', 2),
  ('区切り文字区分', '3', 'セミコロン', 'セミコロン', '', 3),
  ('区切り文字区分', '9', 'その他', 'その他', '', 4),
  ('囲み文字区分', '0', 'なし', 'なし', '', 1),
  ('囲み文字区分', '1', 'ダブルクォーテーション', 'ダブルクォーテーション', '', 2),
  ('改行コード区分', '1', 'CRLF', 'CRLF', '', 1),
  ('改行コード区分', '2', 'LF', 'LF', '', 2),
  ('改行コード区分', '3', 'CR', 'CR', '', 3),
  ('文字コード区分', '1', 'Shift_JIS', 'Shift_JIS', '', 1),
  ('文字コード区分', '2', 'UTF-8', 'UTF-8', '', 2),
  ('明細数分出力', '0', 'しない', 'しない', '', 1),
  ('明細数分出力', '1', 'する', 'する', '', 2),
  ('取込フィルタフォーマット種別', '01', '標準', '標準', '', 1),
  ('取込フィルタフォーマット種別', '08', 'GS1-128', 'GS1-128', '', 2),
  ('取込フィルタフォーマット種別', '11', '複数明細', '複数明細', '', 3),
  ('取込フィルタフォーマット種別', '12', '複数明細（固定）', '複数明細（固定）', '', 4),
  ('出力フィルタフォーマット種別', '01', '標準', '標準', '', 1),
  ('出力フィルタフォーマット種別', '11', '複数明細', '複数明細', '', 2),
  ('出力フィルタフォーマット種別', '12', '複数明細（固定）', '複数明細（固定）', '', 3),
  ('フィルタ種別', '1', '発送データ', '発送データ', '', 1),
  ('フィルタ種別', '2', '発送データ（追跡番号付）', '発送データ（追跡番号付）', '', 2),
  ('フィルタ種別', '3', '顧客データ', '顧客データ', '', 3),
  ('フィルタ種別', '4', '商品データ', '商品データ', '', 4),
  ('フィルタ種別', '5', '記事データ', '記事データ', '', 5),
  ('フィルタ種別', '6', 'お届け先グループデータ', 'お届け先グループデータ', '', 6),
  ('顧客お届け先種別', '0', '対象外', '対象外', '', 1),
  ('顧客お届け先種別', '1', 'お届け先', 'お届け先', '', 2),
  ('顧客ご依頼主種別', '0', '対象外', '対象外', '', 1),
  ('顧客ご依頼主種別', '1', 'ご依頼主', 'ご依頼主', '', 2),
  ('顧客集荷先種別', '0', '対象外', '対象外', '', 1),
  ('顧客集荷先種別', '1', '集荷先', '集荷先', '', 2),
  ('追跡番号種別', '1', 'ゆうパック', 'ゆうパック', '', 1),
  ('追跡番号種別', '2', 'ゆうパケット', 'ゆうパケット', '', 2),
  ('ループ区分', '0', 'しない', 'しない', '', 1),
  ('ループ区分', '1', 'する', 'する', '', 2),
  ('印刷ラベル使用区分', '0', '使用しない', '使用しない', '', 1),
  ('印刷ラベル使用区分', '1', '使用する', '使用する', '', 2),
  ('郵便局名URL', '1', 'https', '//www.post.japanpost.jp/shiten_search/', '', 1),
  ('プラットフォームコード', '1', '01', '01', '01', 1);

-- システム設定マスタ: settings by sys_code_id and code_no (values in CONSTANT01 ...).
--  11 export file name, 16 data format, 17 column heading, 18 trim, 25 cold kinds, 35 label image URL,
--  36 freight products, 46 label kinds, 56 damage claim caps, 57 hold periods, 59 day ranges, 60 ZIP password,
--  64 filter formats, 68 combined-payment labels, 79 pickup labels, 80 label checks.
CREATE TABLE T070SigStgMst (
  sys_code_id TEXT, code_no TEXT, code_nm TEXT, constant01 TEXT, constant02 TEXT, constant03 TEXT, constant04 TEXT,
  constant05 TEXT, sort_no INT, PRIMARY KEY (sys_code_id, code_no));
INSERT INTO T070SigStgMst (sys_code_id, code_no, code_nm, constant01, constant02, constant03, constant04, sort_no) VALUES
  ('11', '1', 'ファイル出力名', 'フィルタ設定.zip', NULL, NULL, NULL, 1),
  ('16', '0', '入力データの形式', '文字', NULL, NULL, NULL, 1),
  ('16', '1', '入力データの形式', '数値', NULL, NULL, NULL, 2),
  ('16', '2', '入力データの形式', '日付', NULL, NULL, NULL, 3),
  ('17', '0', '項目見出し', 'なし', NULL, NULL, NULL, 1),
  ('17', '1', '項目見出し', 'あり', NULL, NULL, NULL, 2),
  ('18', '0', 'トリム', 'しない', NULL, NULL, NULL, 1),
  ('18', '1', 'トリム', '前後', NULL, NULL, NULL, 2),
  ('18', '2', 'トリム', '前', NULL, NULL, NULL, 3),
  ('18', '3', 'トリム', '後', NULL, NULL, NULL, 4),
  ('25', '0', '保冷種別', 'なし', NULL, NULL, NULL, 1),
  ('25', '1', '保冷種別', 'チルド', NULL, NULL, NULL, 2),
  ('25', '2', '保冷種別', '冷凍', NULL, NULL, NULL, 3),
  ('35', '0', '送り状イメージURL', 'https://www.post.japanpost.jp/', NULL, NULL, NULL, 1),
  ('36', '104', '貨物商品', 'ゆうパケット', NULL, NULL, NULL, 1),
  ('36', '105', '貨物商品', 'ゆうパック', NULL, NULL, NULL, 2),
  ('46', '1', '送り状分類', 'ゆうパック', NULL, NULL, NULL, 1),
  ('46', '2', '送り状分類', '郵便', NULL, NULL, NULL, 2),
  ('56', '1', '損害要償額上限', '500000', NULL, NULL, NULL, 1),
  ('56', '2', '損害要償額上限', '300000', NULL, NULL, NULL, 2),
  ('57', '1', '不在保留期間', '7日', NULL, NULL, NULL, 1),
  ('57', '2', '不在保留期間', '10日', NULL, NULL, NULL, 2),
  ('57', '3', '不在保留期間', '15日', NULL, NULL, NULL, 3),
  ('59', '1', '発送予定日範囲日数', '30', NULL, NULL, NULL, 1),
  ('59', '2', '配達希望日範囲日数', '7', NULL, NULL, NULL, 2),
  ('60', '1', 'ZIPパスワード', 'labelprint', NULL, NULL, NULL, 1),
  ('64', '1', 'フィルタフォーマット', '01', NULL, NULL, NULL, 1),
  ('64', '2', 'フィルタフォーマット', '08', NULL, NULL, NULL, 2),
  ('64', '3', 'フィルタフォーマット', '11', NULL, NULL, NULL, 3),
  ('64', '4', 'フィルタフォーマット', '12', NULL, NULL, NULL, 4),
  ('68', '1', 'まとめ決済送り状', 'YM0001', NULL, NULL, NULL, 1),
  ('79', '1', '受取用送り状', '1', 'YP0001', NULL, NULL, 1),
  ('79', '2', '受取用送り状', '4', 'YP0001', NULL, NULL, 2),
  ('80', 'YP0001', '送り状チェック', '0', '0', '0', '0', 1),
  ('80', 'YP0002', '送り状チェック', '0', '0', '1', '0', 2);

-- ==== 002 input templates (T070DTplpcPlnTrxHer_1/_2/_3, T070TplDpcPlnTrxBDw, T070TplDpcPlnTrxCnf_1/_2, T070DTplCnf) ====
CREATE TABLE T070DTplpcPlnTrxHer_1 (
  com_member_id TEXT, com_pc_id TEXT, tpl_id INT, tpl_nm TEXT, entry_type TEXT, daibiki_sbt TEXT,
  daihyo_tsuiseki_no TEXT, goirai_customerbar_cd TEXT, goirai_keisho_kbn TEXT, goirai_kokyaku1_nm TEXT,
  goirai_kokyaku2_nm TEXT, goirai_kokyaku_adr1 TEXT, goirai_kokyaku_adr2 TEXT, goirai_kokyaku_adr3 TEXT,
  goirai_kokyaku_jis TEXT, goirai_kokyaku_key_cd TEXT, goirai_kokyaku_tel TEXT, goirai_kokyaku_zip TEXT,
  goirai_kokyakukana1_kn TEXT, goirai_kokyakukana2_kn TEXT, goirai_mail1_adr TEXT, goirai_mail1_sbt TEXT,
  goirai_mail2_adr TEXT, goirai_mail2_sbt TEXT, goirai_mailriyo_kbn TEXT, goirai_niokurishiji_kbn TEXT,
  goirai_riyo_doitsu_kbn TEXT, goirai_syuka_doitsu_kbn TEXT, goirai_todokehagaki_kbn TEXT,
  goirai_todokemail_kbn TEXT, haisoyoteidd_ymd TEXT, haisoyoteitime_kbn TEXT, hassou_ymd TEXT,
  horei_sbt TEXT, kakitome_security_sbt TEXT, moto_adr_banchi TEXT, moto_adr_biru TEXT, moto_adr_gou TEXT,
  moto_commember_id TEXT, moto_jis TEXT, moto_login_group_id TEXT, moto_login_group_nm TEXT,
  moto_login_user_id TEXT, moto_login_user_nm TEXT, moto_pc_id TEXT, moto_tel TEXT, moto_zip TEXT,
  motochaku_sbt TEXT, okyakusama_kanri_no TEXT, print_no TEXT, syori_no TEXT, syukka_kigen_ymd TEXT,
  template_no TEXT, tochaku_kigen_ymd TEXT, todoke_customerbar_cd TEXT, todoke_group_cd TEXT,
  todoke_haitatsumail_kbn TEXT, todoke_keisho_kbn TEXT, todoke_kokyaku1_nm TEXT, todoke_kokyaku2_nm TEXT,
  todoke_kokyaku_adr1 TEXT, todoke_kokyaku_adr2 TEXT, todoke_kokyaku_adr3 TEXT, todoke_kokyaku_jis TEXT,
  todoke_kokyaku_key_cd TEXT, todoke_kokyaku_tel TEXT, todoke_kokyaku_zip TEXT, todoke_kokyakukana1_kn TEXT,
  todoke_kokyakukana2_kn TEXT, todoke_kyokudome_adr TEXT, todoke_kyokudome_kbn TEXT,
  todoke_kyokudome_shiten_nm TEXT, todoke_kyokudome_zip TEXT, todoke_kyokudomemail_kbn TEXT,
  todoke_mail1_adr TEXT, todoke_mail1_sbt TEXT, todoke_mail2_adr TEXT, todoke_mail2_sbt TEXT,
  todoke_saihaitatsumail_kbn TEXT, tsuiseki_no TEXT, uketsuke_ymd TEXT, yubin_sbt TEXT,
  PRIMARY KEY (com_member_id, com_pc_id, tpl_id));
INSERT INTO T070DTplpcPlnTrxHer_1 (com_member_id, com_pc_id, tpl_id, tpl_nm, entry_type) VALUES ('0000000001', '001', 1, '標準テンプレート（詳細 郵便）', '04'), ('0000000001', '001', 2, '標準テンプレート（出荷先発行 郵便）', '06');
CREATE TABLE T070DTplpcPlnTrxHer_2 (
  com_member_id TEXT, com_pc_id TEXT, tpl_id INT, binrui_kbn TEXT, club_honsu INT, free_biko01 TEXT,
  free_biko02 TEXT, free_biko03 TEXT, free_biko04 TEXT, free_biko05 TEXT, free_biko06 TEXT, free_biko07 TEXT,
  free_biko08 TEXT, free_biko09 TEXT, free_biko10 TEXT, fukurosyuka_ymd TEXT, haitatsushitei_sbt TEXT,
  haitatsushitei_ymd TEXT, haitatsushitei_yobi_sbt TEXT, haitatsushitei_zon_kbn TEXT, jyuchu_no TEXT,
  kiji1_nm TEXT, kiji2_nm TEXT, kokusya_nm TEXT, kuko_delvrydaynumobscod TEXT, kuko_delvrydaynumpslnum TEXT,
  kuko_delvrydaynumutlmapIds TEXT, kukoriyo_kbn TEXT, leisure_kbn TEXT, lin_shop_cop_cd TEXT,
  lin_shop_nm TEXT, namamono_kbn TEXT, nimotsu_amn DECIMAL, okurijyo_place_kbn TEXT, over_25kg_kbn TEXT,
  play_hh TEXT, play_ymd TEXT, riyobin_nm TEXT, sakasama_ng_kbn TEXT, saki_adr_banchi TEXT,
  saki_adr_biru TEXT, saki_adr_gou TEXT, saki_com_member_id TEXT, saki_com_pc_id TEXT, saki_jis TEXT,
  saki_login_group_id TEXT, saki_login_group_nm TEXT, saki_login_user_id TEXT, saki_login_user_nm TEXT,
  saki_okuri_inf_kbn TEXT, saki_okuri_inf_mail_adr TEXT, saki_tel TEXT, saki_zip TEXT, sashidashi_kbn TEXT,
  setshohin_cd TEXT, setshohin_kbn TEXT, shikii_jyuryo DECIMAL, shitadumi_ng_kbn TEXT,
  shohin_jyuryo_amn DECIMAL, size_kbn TEXT, songaiyosyo_amn DECIMAL, sou_kosu INT,
  syuka_iraisaki_tensho_cd TEXT, syuka_keisho_kbn TEXT, syuka_kokyaku1_nm TEXT, syuka_kokyaku2_nm TEXT,
  syuka_kokyaku_adr1 TEXT, syuka_kokyaku_adr2 TEXT, syuka_kokyaku_adr3 TEXT, syuka_kokyaku_jis TEXT,
  syuka_kokyaku_key_cd TEXT, syuka_kokyaku_tel TEXT, syuka_kokyaku_zip TEXT, syuka_kokyakukana1_kn TEXT,
  syuka_kokyakukana2_kn TEXT, syuka_renkei_kbn TEXT, waremono_kbn TEXT, yupack_doitsuwari_kbn TEXT,
  yupack_fukusuwari_kbn TEXT, yupack_oufukuwari_kbn TEXT, yupack_seisakuwari_kbn TEXT,
  yupack_suryowari_kbn TEXT, yuso_kosu INT, PRIMARY KEY (com_member_id, com_pc_id, tpl_id));
INSERT INTO T070DTplpcPlnTrxHer_2 (com_member_id, com_pc_id, tpl_id) VALUES ('0000000001', '001', 1), ('0000000001', '001', 2);
CREATE TABLE T070DTplpcPlnTrxHer_3 (
  com_member_id TEXT, com_pc_id TEXT, tpl_id INT, chakuunchin_cd TEXT, chitai_kbn TEXT, chosei_amn DECIMAL,
  comgyoshu_kbn TEXT, cvs_cvs_cd TEXT, cvs_gyosya_cd TEXT, cvs_hanbetsu_cd TEXT, cvs_tenpo_cd TEXT,
  daibiki_hikikae_amn DECIMAL, daibiki_shinadai_kingaku DECIMAL, daibiki_shinainshizei_kingaku DECIMAL,
  daibiki_shinakazei_kingaku DECIMAL, daibiki_shinashohizei_kingaku DECIMAL, daibiki_shinasokin_amn DECIMAL,
  daibiki_shinasokin_kingaku DECIMAL, daibiki_sokin_kbn TEXT, daibikisokin_sagyo_ymd DATETIME, del_kbn TEXT,
  field_yobi01 TEXT, field_yobi02 TEXT, field_yobi03 TEXT, field_yobi04 TEXT, field_yobi05 TEXT,
  field_yobi06 TEXT, field_yobi07 TEXT, field_yobi08 TEXT, field_yobi09 TEXT, field_yobi10 TEXT,
  fukurounchin_amn DECIMAL, furikae_account TEXT, goirai_mailsoshin_ymd DATETIME, hai_statusmeisai_cd TEXT,
  hai_statussyuyaku_cd TEXT, haikan_sagyo_ymd DATETIME, haiten_cd TEXT, hikaeprint_ymd DATETIME,
  hikikaekin_calc_sbt TEXT, hikikaekin_syuyaku_kbn TEXT, horei_amn DECIMAL, input_hojo_kbn TEXT,
  input_kbn TEXT, jiko_sagyo_ymd DATETIME, juryosyoprint_ymd DATETIME, kakitome_amn DECIMAL,
  kamotsushohin_cd TEXT, kanyusya_nm TEXT, khikiuke_sagyo_ymd DATETIME, khikiukemake_ymd DATETIME,
  kihonryokin_amn DECIMAL, kofu_sbt TEXT, koshin_login_group_id TEXT, koshin_login_user_id TEXT,
  koshin_ymd DATETIME, matome_kakikomi_ymd TEXT, matome_keiri_ymd TEXT, matome_kessai_sbt TEXT,
  matome_nyukin_ymd TEXT, matome_sokin_amn DECIMAL, matome_sokin_kingaku DECIMAL, oguchifdmake_ymd DATETIME,
  okuripreprint_ymd DATETIME, okuriprint_ymd DATETIME, ryokin_calc_error_kbn TEXT, ryokin_calc_kbn TEXT,
  ryokin_sizeorjyuryo DECIMAL, ryokin_taikei_kbn TEXT, ryosyu_amn DECIMAL, saki_renkeijushin_ymd DATETIME,
  saki_renkeisoshin_ymd DATETIME, sashidashi_ken_jis TEXT, sashidashi_shiku_jis TEXT, sashidashi_zip TEXT,
  sashidashiprint_ymd DATETIME, shiharai_kbn TEXT, shiten_renkei_kbn TEXT, shiwake_no TEXT,
  shizai_amn DECIMAL, shohizei_bear_kbn TEXT, shohizei_calc_kbn TEXT, sogo_account TEXT,
  sokutatsushitei_amn DECIMAL, sonota_amn DECIMAL, syuka_kibou_kbn TEXT, syuka_ymd TEXT, syuka_zon_kbn TEXT,
  syukkamotosaki_kbn TEXT, syuyaku_ymd DATETIME, todoke_mailmake_ymd DATETIME, tokuryokin_sbt TEXT,
  tokushuyuso_kbn TEXT, tomeoki_kikan TEXT, torikomi_ymd DATETIME, toroku_ymd DATETIME,
  trans_daibiki_shinadai_kingaku DECIMAL, trans_daibiki_shinashohizei_kingaku DECIMAL,
  trans_fukusuko_suryo DECIMAL, trans_kamotsu_amn DECIMAL, trans_shikii_jyuryo DECIMAL,
  trans_shohin_jyuryo DECIMAL, trans_sokosu_suryo DECIMAL, trans_songaiyosyo_amn DECIMAL, unchin_amn DECIMAL,
  unchin_siyo_kbn TEXT, unchincalc_ymd DATETIME, unchinshohizei_amn DECIMAL, waribiki_amn DECIMAL,
  warimashi_amn DECIMAL, yoyakumake_ymd DATETIME, yumail_spsiyo_kbn TEXT, yuubinsyokei_amn DECIMAL,
  zip_error_kbn TEXT, PRIMARY KEY (com_member_id, com_pc_id, tpl_id));
INSERT INTO T070DTplpcPlnTrxHer_3 (com_member_id, com_pc_id, tpl_id) VALUES ('0000000001', '001', 1), ('0000000001', '001', 2);
CREATE TABLE T070TplDpcPlnTrxBDw (
  com_member_id TEXT, com_pc_id TEXT, tpl_id INT, meisai_no INT, entry_type TEXT, koshin_login_group_id TEXT,
  koshin_login_user_id TEXT, koshin_ymd DATETIME, shohin_biko01 TEXT, shohin_biko02 TEXT, shohin_biko03 TEXT,
  shohin_biko04 TEXT, shohin_biko05 TEXT, shohin_biko06 TEXT, shohin_biko07 TEXT, shohin_biko08 TEXT,
  shohin_biko09 TEXT, shohin_biko10 TEXT, shohin_cd TEXT, shohin_jyuryo DECIMAL, shohin_kingaku DECIMAL,
  shohin_nm TEXT, shohin_suryo DECIMAL, shohin_tanka DECIMAL, tax_rate_kbn TEXT, torikomi_syori_kbn TEXT,
  toroku_ymd DATETIME, tpl_nm TEXT, PRIMARY KEY (com_member_id, com_pc_id, tpl_id, meisai_no));
INSERT INTO T070TplDpcPlnTrxBDw (com_member_id, com_pc_id, tpl_id, meisai_no, entry_type, tpl_nm) VALUES ('0000000001', '001', 1, 0, '04', '標準テンプレート（詳細 郵便）'), ('0000000001', '001', 2, 0, '06', '標準テンプレート（出荷先発行 郵便）');
CREATE TABLE T070TplDpcPlnTrxCnf_1 (
  com_member_id TEXT, com_pc_id TEXT, tpl_id INT, tpl_nm TEXT, entry_type TEXT, binrui_kbn TEXT,
  chakuunchin_cd TEXT, chitai_kbn TEXT, chosei_amn DECIMAL, club_honsu INT, comgyoshu_kbn TEXT,
  daibiki_hikikae_amn DECIMAL, daibiki_sbt TEXT, daibiki_shinadai_kingaku DECIMAL,
  daibiki_shinainshizei_kingaku DECIMAL, daibiki_shinakazei_kingaku DECIMAL,
  daibiki_shinashohizei_kingaku DECIMAL, daibiki_shinasokin_amn DECIMAL, daibiki_shinasokin_kingaku DECIMAL,
  daibiki_sokin_kbn TEXT, daihyo_tsuiseki_no TEXT, free_biko01 TEXT, free_biko02 TEXT, free_biko03 TEXT,
  free_biko04 TEXT, free_biko05 TEXT, free_biko06 TEXT, free_biko07 TEXT, free_biko08 TEXT, free_biko09 TEXT,
  free_biko10 TEXT, fukurosyuka_ymd TEXT, fukurounchin_amn DECIMAL, furikae_account TEXT,
  goirai_customerbar_cd TEXT, goirai_keisho_kbn TEXT, goirai_kokyaku1_nm TEXT, goirai_kokyaku2_nm TEXT,
  goirai_kokyaku_adr1 TEXT, goirai_kokyaku_adr2 TEXT, goirai_kokyaku_adr3 TEXT, goirai_kokyaku_jis TEXT,
  goirai_kokyaku_key_cd TEXT, goirai_kokyaku_tel TEXT, goirai_kokyaku_zip TEXT, goirai_kokyakukana1_kn TEXT,
  goirai_kokyakukana2_kn TEXT, goirai_mail1_adr TEXT, goirai_mail1_sbt TEXT, goirai_mail2_adr TEXT,
  goirai_mail2_sbt TEXT, goirai_mailriyo_kbn TEXT, goirai_niokurishiji_kbn TEXT, goirai_riyo_doitsu_kbn TEXT,
  goirai_syuka_doitsu_kbn TEXT, goirai_todokehagaki_kbn TEXT, goirai_todokemail_kbn TEXT,
  haisoyoteidd_ymd TEXT, haisoyoteitime_kbn TEXT, haitatsu_zon_shiteiyubin_sbt TEXT, haitatsushitei_sbt TEXT,
  haitatsushitei_ymd TEXT, haitatsushitei_yobi_sbt TEXT, haitatsushitei_zon_kbn TEXT, haiten_cd TEXT,
  hassou_ymd TEXT, hikikaekin_calc_sbt TEXT, hikikaekin_syuyaku_kbn TEXT, horei_amn DECIMAL, horei_sbt TEXT,
  jyuchu_no TEXT, kakitome_amn DECIMAL, kakitome_security_sbt TEXT, kamotsushohin_cd TEXT, kanyusya_nm TEXT,
  kihonryokin_amn DECIMAL, kiji1_nm TEXT, kiji2_nm TEXT, kofu_sbt TEXT, kokusya_nm TEXT,
  kuko_delvrydaynumobscod TEXT, kuko_delvrydaynumpslnum TEXT, kuko_delvrydaynumutlmapIds TEXT,
  kukoriyo_kbn TEXT, leisure_kbn TEXT, lin_shop_cop_cd TEXT, lin_shop_nm TEXT, matome_kakikomi_ymd TEXT,
  matome_keiri_ymd TEXT, matome_kessai_sbt TEXT, matome_nyukin_ymd TEXT, matome_sokin_amn DECIMAL,
  matome_sokin_kingaku DECIMAL, moto_adr_banchi TEXT, moto_adr_biru TEXT, moto_adr_gou TEXT,
  moto_commember_id TEXT, moto_jis TEXT, moto_login_group_id TEXT, moto_login_group_nm TEXT,
  moto_login_user_id TEXT, moto_login_user_nm TEXT, moto_pc_id TEXT, moto_tel TEXT, moto_zip TEXT,
  motochaku_sbt TEXT, namamono_kbn TEXT, nimotsu_amn DECIMAL, okurijyo_place_kbn TEXT,
  okyakusama_kanri_no TEXT, over_25kg_kbn TEXT, play_hh TEXT, play_ymd TEXT, print_no TEXT, riyobin_nm TEXT,
  ryokin_calc_error_kbn TEXT, ryokin_calc_kbn TEXT, ryokin_sizeorjyuryo DECIMAL, ryokin_taikei_kbn TEXT,
  ryosyu_amn DECIMAL, sakasama_ng_kbn TEXT, saki_adr_banchi TEXT, saki_adr_biru TEXT, saki_adr_gou TEXT,
  saki_com_member_id TEXT, saki_com_pc_id TEXT, saki_jis TEXT, saki_login_group_id TEXT,
  saki_login_group_nm TEXT, saki_login_user_id TEXT, saki_login_user_nm TEXT, saki_okuri_inf_kbn TEXT,
  saki_okuri_inf_mail_adr TEXT, saki_tel TEXT, saki_zip TEXT, sashidashi_kbn TEXT, sashidashi_ken_jis TEXT,
  sashidashi_shiku_jis TEXT, sashidashi_zip TEXT, setshohin_cd TEXT, setshohin_kbn TEXT, shiharai_kbn TEXT,
  shikii_jyuryo DECIMAL, shitadumi_ng_kbn TEXT, shiten_renkei_kbn TEXT, shiwake_no TEXT, shizai_amn DECIMAL,
  shohin_jyuryo_amn DECIMAL, shohizei_bear_kbn TEXT, shohizei_calc_kbn TEXT, size_kbn TEXT,
  sogo_account TEXT, sokutatsushitei_amn DECIMAL, songaiyosyo_amn DECIMAL, sonota_amn DECIMAL, sou_kosu INT,
  syori_no TEXT, syuka_iraisaki_tensho_cd TEXT, syuka_keisho_kbn TEXT, syuka_kibou_kbn TEXT,
  syuka_kokyaku1_nm TEXT, syuka_kokyaku2_nm TEXT, syuka_kokyaku_adr1 TEXT, syuka_kokyaku_adr2 TEXT,
  syuka_kokyaku_adr3 TEXT, syuka_kokyaku_jis TEXT, syuka_kokyaku_key_cd TEXT, syuka_kokyaku_tel TEXT,
  syuka_kokyaku_zip TEXT, syuka_kokyakukana1_kn TEXT, syuka_kokyakukana2_kn TEXT, syuka_renkei_kbn TEXT,
  syuka_ymd TEXT, syuka_zon_kbn TEXT, syukka_kigen_ymd TEXT, template_no TEXT, tochaku_kigen_ymd TEXT,
  todoke_customerbar_cd TEXT, todoke_group_cd TEXT, todoke_haitatsumail_kbn TEXT, todoke_keisho_kbn TEXT,
  todoke_kokyaku1_nm TEXT, todoke_kokyaku2_nm TEXT, todoke_kokyaku_adr1 TEXT, todoke_kokyaku_adr2 TEXT,
  todoke_kokyaku_adr3 TEXT, todoke_kokyaku_jis TEXT, todoke_kokyaku_key_cd TEXT, todoke_kokyaku_tel TEXT,
  todoke_kokyaku_zip TEXT, todoke_kokyakukana1_kn TEXT, todoke_kokyakukana2_kn TEXT,
  todoke_kyokudome_adr TEXT, todoke_kyokudome_kbn TEXT, todoke_kyokudome_shiten_nm TEXT,
  todoke_kyokudome_zip TEXT, todoke_kyokudomemail_kbn TEXT, todoke_mail1_adr TEXT, todoke_mail1_sbt TEXT,
  todoke_mail2_adr TEXT, todoke_mail2_sbt TEXT, todoke_saihaitatsumail_kbn TEXT, tokuryokin_sbt TEXT,
  tokushuyuso_kbn TEXT, tomeoki_kikan TEXT, tsuiseki_no TEXT, uketsuke_ymd TEXT, unchin_amn DECIMAL,
  unchinshohizei_amn DECIMAL, waremono_kbn TEXT, waribiki_amn DECIMAL, warimashi_amn DECIMAL, yubin_sbt TEXT,
  yupack_doitsuwari_kbn TEXT, yupack_fukusuwari_kbn TEXT, yupack_oufukuwari_kbn TEXT,
  yupack_seisakuwari_kbn TEXT, yupack_suryowari_kbn TEXT, yuso_kosu INT, yuubinsyokei_amn DECIMAL,
  zip_error_kbn TEXT, PRIMARY KEY (com_member_id, com_pc_id, tpl_id));
INSERT INTO T070TplDpcPlnTrxCnf_1 (com_member_id, com_pc_id, tpl_id, tpl_nm, entry_type) VALUES ('0000000001', '001', 1, '標準テンプレート（詳細 郵便）', '04'), ('0000000001', '001', 2, '標準テンプレート（出荷先発行 郵便）', '06');
CREATE TABLE T070TplDpcPlnTrxCnf_2 (
  com_member_id TEXT, com_pc_id TEXT, tpl_id INT, cvs_cvs_cd TEXT, cvs_gyosya_cd TEXT, cvs_hanbetsu_cd TEXT,
  cvs_tenpo_cd TEXT, daibikisokin_sagyo_ymd DATETIME, del_kbn TEXT, field_yobi01 TEXT, field_yobi02 TEXT,
  field_yobi03 TEXT, field_yobi04 TEXT, field_yobi05 TEXT, field_yobi06 TEXT, field_yobi07 TEXT,
  field_yobi08 TEXT, field_yobi09 TEXT, field_yobi10 TEXT, goirai_mailsoshin_ymd DATETIME, grp_body TEXT,
  grp_daibiki TEXT, grp_free TEXT, grp_goirai TEXT, grp_haitatsushitei TEXT, grp_kanri TEXT, grp_kiji TEXT,
  grp_leisure TEXT, grp_moto_member TEXT, grp_saki_renkei TEXT, grp_set_shohin TEXT, grp_shohin TEXT,
  grp_syuka TEXT, grp_todoke TEXT, grp_todoke_group TEXT, grp_unchin TEXT, grp_yubin_sbt TEXT,
  hai_statusmeisai_cd TEXT, hai_statussyuyaku_cd TEXT, haikan_sagyo_ymd DATETIME, hikaeprint_ymd DATETIME,
  input_hojo_kbn TEXT, input_kbn TEXT, jiko_sagyo_ymd DATETIME, juryosyoprint_ymd DATETIME,
  khikiuke_sagyo_ymd DATETIME, khikiukemake_ymd DATETIME, koshin_login_group_id TEXT,
  koshin_login_user_id TEXT, koshin_ymd DATETIME, meisai_no INT, oguchifdmake_ymd DATETIME,
  okuripreprint_ymd DATETIME, okuriprint_ymd DATETIME, saki_renkeijushin_ymd DATETIME,
  saki_renkeisoshin_ymd DATETIME, sashidashiprint_ymd DATETIME, shohin_biko01 TEXT, shohin_biko02 TEXT,
  shohin_biko03 TEXT, shohin_biko04 TEXT, shohin_biko05 TEXT, shohin_biko06 TEXT, shohin_biko07 TEXT,
  shohin_biko08 TEXT, shohin_biko09 TEXT, shohin_biko10 TEXT, shohin_cd TEXT, shohin_kingaku DECIMAL,
  shohin_nm TEXT, shohin_suryo DECIMAL, shohin_tanka DECIMAL, syukkamotosaki_kbn TEXT, syuyaku_ymd DATETIME,
  tax_rate_kbn TEXT, todoke_mailmake_ymd DATETIME, torikomi_ymd DATETIME, toroku_ymd DATETIME,
  trans_daibiki_shinadai_kingaku DECIMAL, trans_daibiki_shinashohizei_kingaku DECIMAL,
  trans_fukusuko_suryo DECIMAL, trans_kamotsu_amn DECIMAL, trans_shikii_jyuryo DECIMAL,
  trans_shohin_jyuryo DECIMAL, trans_sokosu_suryo DECIMAL, trans_songaiyosyo_amn DECIMAL,
  unchin_siyo_kbn TEXT, unchincalc_ymd DATETIME, yoyakumake_ymd DATETIME, yumail_spsiyo_kbn TEXT,
  PRIMARY KEY (com_member_id, com_pc_id, tpl_id));
INSERT INTO T070TplDpcPlnTrxCnf_2 (com_member_id, com_pc_id, tpl_id) VALUES ('0000000001', '001', 1), ('0000000001', '001', 2);
CREATE TABLE T070DTplCnf (
  template_no TEXT, template_nm TEXT, PRIMARY KEY (template_no));
-- 標準テンプレート (template_no = tpl_id of a standard template; 削除できない)
INSERT INTO T070DTplCnf VALUES ('1', '標準テンプレート（詳細 郵便）'), ('2', '標準テンプレート（出荷先発行 郵便）');

-- ==== shipments (T070DpcPlnTrxHer_1/_2/_3 and details T070DpcPlnTrxBDw; 002, 008, 015, 017) ====
CREATE TABLE T070DpcPlnTrxHer_1 (
  com_member_id TEXT, com_pc_id TEXT, kanri_no TEXT, login_group_id TEXT, login_user_id TEXT,
  daibiki_sbt TEXT, daihyo_tsuiseki_no TEXT, entry_type TEXT, goirai_customerbar_cd TEXT,
  goirai_keisho_kbn TEXT, goirai_kokyaku1_nm TEXT, goirai_kokyaku2_nm TEXT, goirai_kokyaku_adr1 TEXT,
  goirai_kokyaku_adr2 TEXT, goirai_kokyaku_adr3 TEXT, goirai_kokyaku_jis TEXT, goirai_kokyaku_key_cd TEXT,
  goirai_kokyaku_tel TEXT, goirai_kokyaku_zip TEXT, goirai_kokyakukana1_kn TEXT, goirai_kokyakukana2_kn TEXT,
  goirai_mail1_adr TEXT, goirai_mail1_sbt TEXT, goirai_mail2_adr TEXT, goirai_mail2_sbt TEXT,
  goirai_mailriyo_kbn TEXT, goirai_niokurishiji_kbn TEXT, goirai_riyo_doitsu_kbn TEXT,
  goirai_syuka_doitsu_kbn TEXT, goirai_todokehagaki_kbn TEXT, goirai_todokemail_kbn TEXT,
  haisoyoteidd_ymd TEXT, haisoyoteitime_kbn TEXT, hassou_ymd TEXT, horei_sbt TEXT,
  kakitome_security_sbt TEXT, moto_adr_banchi TEXT, moto_adr_biru TEXT, moto_adr_gou TEXT,
  moto_commember_id TEXT, moto_jis TEXT, moto_login_group_id TEXT, moto_login_group_nm TEXT,
  moto_login_user_id TEXT, moto_login_user_nm TEXT, moto_pc_id TEXT, moto_tel TEXT, moto_zip TEXT,
  motochaku_sbt TEXT, okyakusama_kanri_no TEXT, print_no TEXT, syori_no TEXT, syukka_kigen_ymd TEXT,
  template_no TEXT, tochaku_kigen_ymd TEXT, todoke_customerbar_cd TEXT, todoke_group_cd TEXT,
  todoke_haitatsumail_kbn TEXT, todoke_keisho_kbn TEXT, todoke_kokyaku1_nm TEXT, todoke_kokyaku2_nm TEXT,
  todoke_kokyaku_adr1 TEXT, todoke_kokyaku_adr2 TEXT, todoke_kokyaku_adr3 TEXT, todoke_kokyaku_jis TEXT,
  todoke_kokyaku_key_cd TEXT, todoke_kokyaku_tel TEXT, todoke_kokyaku_zip TEXT, todoke_kokyakukana1_kn TEXT,
  todoke_kokyakukana2_kn TEXT, todoke_kyokudome_adr TEXT, todoke_kyokudome_kbn TEXT,
  todoke_kyokudome_shiten_nm TEXT, todoke_kyokudome_zip TEXT, todoke_kyokudomemail_kbn TEXT,
  todoke_mail1_adr TEXT, todoke_mail1_sbt TEXT, todoke_mail2_adr TEXT, todoke_mail2_sbt TEXT,
  todoke_saihaitatsumail_kbn TEXT, tsuiseki_no TEXT, uketsuke_ymd TEXT, yubin_sbt TEXT,
  PRIMARY KEY (kanri_no));
CREATE TABLE T070DpcPlnTrxHer_2 (
  com_member_id TEXT, com_pc_id TEXT, kanri_no TEXT, binrui_kbn TEXT, club_honsu INT, free_biko01 TEXT,
  free_biko02 TEXT, free_biko03 TEXT, free_biko04 TEXT, free_biko05 TEXT, free_biko06 TEXT, free_biko07 TEXT,
  free_biko08 TEXT, free_biko09 TEXT, free_biko10 TEXT, fukurosyuka_ymd TEXT, haitatsushitei_sbt TEXT,
  haitatsushitei_ymd TEXT, haitatsushitei_yobi_sbt TEXT, haitatsushitei_zon_kbn TEXT, jyuchu_no TEXT,
  kiji1_nm TEXT, kiji2_nm TEXT, kokusya_nm TEXT, kuko_delvrydaynumobscod TEXT, kuko_delvrydaynumpslnum TEXT,
  kuko_delvrydaynumutlmapIds TEXT, kukoriyo_kbn TEXT, leisure_kbn TEXT, lin_shop_cop_cd TEXT,
  lin_shop_nm TEXT, namamono_kbn TEXT, nimotsu_amn DECIMAL, okurijyo_place_kbn TEXT, over_25kg_kbn TEXT,
  play_hh TEXT, play_ymd TEXT, riyobin_nm TEXT, sakasama_ng_kbn TEXT, saki_adr_banchi TEXT,
  saki_adr_biru TEXT, saki_adr_gou TEXT, saki_com_member_id TEXT, saki_com_pc_id TEXT, saki_jis TEXT,
  saki_login_group_id TEXT, saki_login_group_nm TEXT, saki_login_user_id TEXT, saki_login_user_nm TEXT,
  saki_okuri_inf_kbn TEXT, saki_okuri_inf_mail_adr TEXT, saki_tel TEXT, saki_zip TEXT, sashidashi_kbn TEXT,
  setshohin_cd TEXT, setshohin_kbn TEXT, shikii_jyuryo DECIMAL, shitadumi_ng_kbn TEXT,
  shohin_jyuryo_amn DECIMAL, size_kbn TEXT, songaiyosyo_amn DECIMAL, sou_kosu INT,
  syuka_iraisaki_tensho_cd TEXT, syuka_keisho_kbn TEXT, syuka_kokyaku1_nm TEXT, syuka_kokyaku2_nm TEXT,
  syuka_kokyaku_adr1 TEXT, syuka_kokyaku_adr2 TEXT, syuka_kokyaku_adr3 TEXT, syuka_kokyaku_jis TEXT,
  syuka_kokyaku_key_cd TEXT, syuka_kokyaku_tel TEXT, syuka_kokyaku_zip TEXT, syuka_kokyakukana1_kn TEXT,
  syuka_kokyakukana2_kn TEXT, syuka_renkei_kbn TEXT, waremono_kbn TEXT, yupack_doitsuwari_kbn TEXT,
  yupack_fukusuwari_kbn TEXT, yupack_oufukuwari_kbn TEXT, yupack_seisakuwari_kbn TEXT,
  yupack_suryowari_kbn TEXT, yuso_kosu INT, PRIMARY KEY (kanri_no));
CREATE TABLE T070DpcPlnTrxHer_3 (
  com_member_id TEXT, com_pc_id TEXT, kanri_no TEXT, chakuunchin_cd TEXT, chitai_kbn TEXT,
  chosei_amn DECIMAL, comgyoshu_kbn TEXT, cvs_cvs_cd TEXT, cvs_gyosya_cd TEXT, cvs_hanbetsu_cd TEXT,
  cvs_tenpo_cd TEXT, daibiki_hikikae_amn DECIMAL, daibiki_shinadai_kingaku DECIMAL,
  daibiki_shinainshizei_kingaku DECIMAL, daibiki_shinakazei_kingaku DECIMAL,
  daibiki_shinashohizei_kingaku DECIMAL, daibiki_shinasokin_amn DECIMAL, daibiki_shinasokin_kingaku DECIMAL,
  daibiki_sokin_kbn TEXT, daibikisokin_sagyo_ymd DATETIME, del_kbn TEXT, field_yobi01 TEXT,
  field_yobi02 TEXT, field_yobi03 TEXT, field_yobi04 TEXT, field_yobi05 TEXT, field_yobi06 TEXT,
  field_yobi07 TEXT, field_yobi08 TEXT, field_yobi09 TEXT, field_yobi10 TEXT, fukurounchin_amn DECIMAL,
  furikae_account TEXT, goirai_mailsoshin_ymd DATETIME, hai_statusmeisai_cd TEXT, hai_statussyuyaku_cd TEXT,
  haikan_sagyo_ymd DATETIME, haiten_cd TEXT, hikaeprint_ymd DATETIME, hikikaekin_calc_sbt TEXT,
  hikikaekin_syuyaku_kbn TEXT, horei_amn DECIMAL, input_hojo_kbn TEXT, input_kbn TEXT,
  jiko_sagyo_ymd DATETIME, juryosyoprint_ymd DATETIME, kakitome_amn DECIMAL, kamotsushohin_cd TEXT,
  kanyusya_nm TEXT, khikiuke_sagyo_ymd DATETIME, khikiukemake_ymd DATETIME, kihonryokin_amn DECIMAL,
  kofu_sbt TEXT, koshin_login_group_id TEXT, koshin_login_user_id TEXT, koshin_ymd DATETIME,
  matome_kakikomi_ymd TEXT, matome_keiri_ymd TEXT, matome_kessai_sbt TEXT, matome_nyukin_ymd TEXT,
  matome_sokin_amn DECIMAL, matome_sokin_kingaku DECIMAL, oguchifdmake_ymd DATETIME,
  okuripreprint_ymd DATETIME, okuriprint_ymd DATETIME, ryokin_calc_error_kbn TEXT, ryokin_calc_kbn TEXT,
  ryokin_sizeorjyuryo DECIMAL, ryokin_taikei_kbn TEXT, ryosyu_amn DECIMAL, saki_renkeijushin_ymd DATETIME,
  saki_renkeisoshin_ymd DATETIME, sashidashi_ken_jis TEXT, sashidashi_shiku_jis TEXT, sashidashi_zip TEXT,
  sashidashiprint_ymd DATETIME, shiharai_kbn TEXT, shiten_renkei_kbn TEXT, shiwake_no TEXT,
  shizai_amn DECIMAL, shohizei_bear_kbn TEXT, shohizei_calc_kbn TEXT, sogo_account TEXT,
  sokutatsushitei_amn DECIMAL, sonota_amn DECIMAL, syuka_kibou_kbn TEXT, syuka_ymd TEXT, syuka_zon_kbn TEXT,
  syukkamotosaki_kbn TEXT, syuyaku_ymd DATETIME, todoke_mailmake_ymd DATETIME, tokuryokin_sbt TEXT,
  tokushuyuso_kbn TEXT, tomeoki_kikan TEXT, torikomi_ymd DATETIME, toroku_ymd DATETIME,
  trans_daibiki_shinadai_kingaku DECIMAL, trans_daibiki_shinashohizei_kingaku DECIMAL,
  trans_fukusuko_suryo DECIMAL, trans_kamotsu_amn DECIMAL, trans_shikii_jyuryo DECIMAL,
  trans_shohin_jyuryo DECIMAL, trans_sokosu_suryo DECIMAL, trans_songaiyosyo_amn DECIMAL, unchin_amn DECIMAL,
  unchin_siyo_kbn TEXT, unchincalc_ymd DATETIME, unchinshohizei_amn DECIMAL, waribiki_amn DECIMAL,
  warimashi_amn DECIMAL, yoyakumake_ymd DATETIME, yumail_spsiyo_kbn TEXT, yuubinsyokei_amn DECIMAL,
  zip_error_kbn TEXT, PRIMARY KEY (kanri_no));
CREATE TABLE T070DpcPlnTrxBDw (
  com_member_id TEXT, com_pc_id TEXT, kanri_no TEXT, meisai_no INT, entry_type TEXT,
  koshin_login_group_id TEXT, koshin_login_user_id TEXT, koshin_ymd DATETIME, shohin_biko01 TEXT,
  shohin_biko02 TEXT, shohin_biko03 TEXT, shohin_biko04 TEXT, shohin_biko05 TEXT, shohin_biko06 TEXT,
  shohin_biko07 TEXT, shohin_biko08 TEXT, shohin_biko09 TEXT, shohin_biko10 TEXT, shohin_cd TEXT,
  shohin_jyuryo DECIMAL, shohin_kingaku DECIMAL, shohin_nm TEXT, shohin_suryo DECIMAL, shohin_tanka DECIMAL,
  tax_rate_kbn TEXT, torikomi_syori_kbn TEXT, toroku_ymd DATETIME, PRIMARY KEY (kanri_no, meisai_no));

-- ==== 001, 006 delivery groups; 009 articles ====
CREATE TABLE T070GrpDlivryPlcMst (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, todoke_group_cd TEXT,
  todoke_group_nm TEXT, kokyaku_long_cd TEXT, sort_seq INT, del_kbn TEXT DEFAULT '0', toroku_ymd DATETIME,
  koshin_login_group_id TEXT, koshin_login_user_id TEXT, koshin_ymd DATETIME);
-- 顧客マスタ: kokyaku_otodoke_sbt / kokyaku_goirai_sbt / kokyaku_syuka_sbt mark a recipient, sender, pickup customer.
CREATE TABLE T070CliMst (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, kokyaku_long_seq TEXT,
  kokyaku_key_cd TEXT, kokyaku_otodoke_sbt TEXT, kokyaku_goirai_sbt TEXT, kokyaku_syuka_sbt TEXT,
  kokyaku1_nm TEXT, kokyaku2_nm TEXT, kokyakukana1_kn TEXT, kokyakukana2_kn TEXT, keisho_kbn TEXT,
  kokyaku_zip TEXT, kokyaku_adr1 TEXT, kokyaku_adr2 TEXT, kokyaku_adr3 TEXT, kokyaku_tel TEXT, kokyaku_jis TEXT,
  mail1_adr TEXT, mail2_adr TEXT, todokemail_kbn TEXT, todokehagaki_kbn TEXT, kyokudome_kbn TEXT,
  kyokudomemail_kbn TEXT, haitatsumail_kbn TEXT, saihaitatsumail_kbn TEXT, kiji1 TEXT, kiji2 TEXT,
  del_kbn TEXT DEFAULT '0', toroku_ymd DATETIME, koshin_login_group_id TEXT, koshin_login_user_id TEXT, koshin_ymd DATETIME);
-- ワークテーブル: rows one process hands to another on this machine (machine_id, process_id).
CREATE TABLE T070WrkTblFwdDat (
  machine_id TEXT, process_id TEXT, sort_seq INT, value01 TEXT, value02 TEXT, value03 TEXT, value04 TEXT,
  value05 TEXT, value06 TEXT, value07 TEXT, value08 TEXT, value09 TEXT, value10 TEXT);
CREATE TABLE T070AtcMst (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, kiji_cd TEXT, kiji_nm TEXT,
  bunrui_kbn TEXT, del_kbn TEXT DEFAULT '0', toroku_ymd DATETIME, koshin_login_group_id TEXT,
  koshin_login_user_id TEXT, koshin_ymd DATETIME);

-- ==== 002 masters the entry screens read ====
CREATE TABLE T070PdtMst (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, shohin_cd TEXT, shohin_nm TEXT,
  shohin_suryo DECIMAL, shohin_tanka DECIMAL, shohin_jyuryo DECIMAL, tax_rate_kbn TEXT, size_kbn TEXT,
  kakitome_security_sbt TEXT, setshohin_kbn TEXT DEFAULT '0', del_kbn TEXT DEFAULT '0', toroku_ymd DATETIME,
  koshin_login_group_id TEXT, koshin_login_user_id TEXT, koshin_ymd DATETIME);
CREATE TABLE T070GrpPdtMst (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, setshohin_cd TEXT, setshohin_nm TEXT,
  meisai_no INT, shohin_cd TEXT, shohin_nm TEXT, shohin_suryo DECIMAL, shohin_tanka DECIMAL, shohin_jyuryo DECIMAL,
  tax_rate_kbn TEXT, del_kbn TEXT DEFAULT '0', toroku_ymd DATETIME, koshin_login_group_id TEXT,
  koshin_login_user_id TEXT, koshin_ymd DATETIME);
-- 郵便番号一覧 (address by postal code)
CREATE TABLE T021PostalCodeList (
  PslNum TEXT, AllPfcCod TEXT, CtyDivWadTwnVlgCod TEXT, AllPfcNme TEXT, D20CtyDivWadTwnVlgNme TEXT, LclAdrNme TEXT,
  D62AzaChoumeNme TEXT, LrgLotCliNme TEXT, LrgLotCliSglBytKanNme TEXT, SysDelFlg TEXT DEFAULT '0');
INSERT INTO T021PostalCodeList (PslNum, AllPfcCod, CtyDivWadTwnVlgCod, AllPfcNme, D20CtyDivWadTwnVlgNme, LclAdrNme, D62AzaChoumeNme, LrgLotCliNme, LrgLotCliSglBytKanNme) VALUES
  ('1000001', '13', '101', '東京都', '千代田区', '千代田', '', '', ''),
  ('1000005', '13', '101', '東京都', '千代田区', '丸の内', '', '', ''),
  ('5300001', '27', '127', '大阪府', '大阪市北区', '梅田', '', '', '');
-- 郵便局 (office by code, or by the linked shop of a member)
CREATE TABLE T021Office (
  OBsCod TEXT, OBsNme TEXT, OBsAdr TEXT, OBsPslNum TEXT, lin_shop_cop_cd TEXT, lin_shop_cd TEXT, SysDelFlg TEXT DEFAULT '0');
-- 区分番号 (sorting numbers by postal code)
CREATE TABLE T021SortNo (
  PslNum TEXT, JISCD TEXT, DlvOBsCod TEXT, OfficeName TEXT, SrtNumTmnNum TEXT, SrtNumDlvStoNum TEXT,
  SrtNumDlvStoSrt TEXT, SysDelFlg TEXT DEFAULT '0');
-- 空港 (airport counters for the airport delivery option)
CREATE TABLE T021Airport (
  AirPrtCod TEXT, AirPrtNme TEXT, AirPrtPslNum TEXT, AirPrtLggAcePleNme TEXT, AirPrtOBsCod TEXT, sort_no INT, SysDelFlg TEXT DEFAULT '0');
-- 荷姿サイズ
CREATE TABLE T050YpkSiz (
  SizKbn TEXT, YpkSizDiv TEXT, YpkSizNme TEXT, RcdAplSttYmd TEXT, RcdAplTmtYmd TEXT, SysDelFlg TEXT DEFAULT '0');
INSERT INTO T050YpkSiz (SizKbn, YpkSizDiv, YpkSizNme, RcdAplSttYmd, RcdAplTmtYmd)
  SELECT k.SizKbn, s.YpkSizDiv, s.YpkSizNme, '20000101', '99991231' FROM
  (SELECT '01' AS SizKbn UNION ALL SELECT '02' UNION ALL SELECT '03') k,
  (SELECT '060' AS YpkSizDiv, '60サイズ' AS YpkSizNme UNION ALL SELECT '080', '80サイズ' UNION ALL SELECT '100', '100サイズ'
   UNION ALL SELECT '120', '120サイズ' UNION ALL SELECT '140', '140サイズ' UNION ALL SELECT '160', '160サイズ' UNION ALL SELECT '170', '170サイズ') s;
CREATE TABLE T070MemberTuisekiNoWaku (
  com_member_id TEXT, com_pc_id TEXT, tsuisekinoshikibetsucd TEXT, kamotsushohincd TEXT, tsuiseki_no_kosu INT);
CREATE TABLE T070MemberBchShpLnkageDic (
  com_member_id TEXT, com_pc_id TEXT, login_user_id TEXT, lin_shop_cop_cd TEXT, lin_shop_cd TEXT, lin_shop_nm TEXT,
  syuka_iraisaki_tensho_cd TEXT, saki_nm1 TEXT, saki_nm2 TEXT, saki_keisho_kbn TEXT, saki_zip TEXT, saki_adr1 TEXT,
  saki_adr2 TEXT, saki_adr3 TEXT, saki_tel TEXT, del_kbn TEXT DEFAULT '0');
CREATE TABLE T070MemberHndlngPlcLnkageDic (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, login_group_nm TEXT, login_user_nm TEXT,
  saki_com_member_id TEXT, saki_com_pc_id TEXT, saki_login_group_id TEXT, saki_login_user_id TEXT,
  saki_login_group_nm TEXT, saki_login_user_nm TEXT, del_kbn TEXT DEFAULT '0');
CREATE TABLE T070MemberLinDic (
  com_member_id TEXT, com_pc_id TEXT, login_user_id TEXT, siten_ren_kahi_kbn TEXT, lin_shop_cop_cd TEXT,
  lin_shop_cd TEXT, lin_shop_nm TEXT);
INSERT INTO T070MemberLinDic VALUES ('0000000001', '001', 'user01', '0', '', '', '');
-- 代引設定
CREATE TABLE T070PodStg (
  com_member_id TEXT, com_pc_id TEXT, daibiki_sokin_kbn TEXT, matome_use TEXT, tax_calc_kbn TEXT, tax_rate_kbn TEXT);
INSERT INTO T070PodStg VALUES ('0000000001', '001', '0', '0', '1', '');

-- ==== 007 print settings, 011 printers ====
CREATE TABLE T070DefLdgShtMst (
  comprint_no TEXT PRIMARY KEY, report_nm TEXT, report_file_nm TEXT, report_type TEXT);
CREATE TABLE T070SepDefLdgShtMstHer (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, comprint_no TEXT, comprint_eda_no INT,
  report_nm TEXT, report_file_nm TEXT);
CREATE TABLE T070PrtLblCnfMst (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, comprint_no TEXT, comprint_eda_no INT,
  use_kbn TEXT, yobi1_kbn TEXT, yobi2_kbn TEXT, yobi3_kbn TEXT, yobi4_kbn TEXT, yobi5_kbn TEXT, yobi6_kbn TEXT,
  yobi7_kbn TEXT, yobi8_kbn TEXT, yobi9_kbn TEXT, yupac_motobarai_shitei_kbn TEXT, yupac_daibiki_shitei_kbn TEXT,
  yubin_mail_shitei_kbn TEXT, teikei_yubin_shitei_kbn TEXT, teikeigai_yubin_shitei_kbn TEXT,
  haitatsushitei_zon_shitei_kbn TEXT, pospacket_shitei_kbn TEXT, atena_label_shitei_kbn TEXT,
  yubin_daibiki_shitei_kbn TEXT, yupacket_shitei_kbn TEXT, convenience_uketori_kbn TEXT, ittai_picking_kbn TEXT,
  ittai_paid_kbn TEXT, toroku_ymd DATETIME, koshin_ymd DATETIME, koshin_login_group_id TEXT, koshin_login_user_id TEXT);
INSERT INTO T070DefLdgShtMst VALUES
  ('YP0001', 'ゆうパック（元払）', 'YP0001.rpt', '1'),
  ('YP0002', 'ゆうパック（着払）', 'YP0002.rpt', '1');
INSERT INTO T070SepDefLdgShtMstHer VALUES
  ('0000000001', '001', 'G001', 'user01', 'YP0001', 0, 'ゆうパック（元払）', 'YP0001.rpt'),
  ('0000000001', '001', 'G001', 'user01', 'YP0002', 0, 'ゆうパック（着払）', 'YP0002.rpt');
INSERT INTO T070PrtLblCnfMst (com_member_id, com_pc_id, login_group_id, login_user_id, comprint_no, comprint_eda_no, use_kbn,
  yobi1_kbn, yobi5_kbn, yobi9_kbn, yupac_motobarai_shitei_kbn, yupac_daibiki_shitei_kbn, yubin_mail_shitei_kbn,
  teikei_yubin_shitei_kbn, teikeigai_yubin_shitei_kbn, haitatsushitei_zon_shitei_kbn, pospacket_shitei_kbn,
  atena_label_shitei_kbn, yubin_daibiki_shitei_kbn, yupacket_shitei_kbn, convenience_uketori_kbn, ittai_picking_kbn,
  ittai_paid_kbn, toroku_ymd, koshin_ymd, koshin_login_group_id, koshin_login_user_id) VALUES
  ('0000000001', '001', 'G001', 'user01', 'YP0001', 0, '1', '1', '0', '0', '1', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0',
   '2024-01-01 09:00:00', '2024-01-01 09:00:00', 'G001', 'user01'),
  ('0000000001', '001', 'G001', 'user01', 'YP0002', 0, '1', '2', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0',
   '2024-01-01 09:00:00', '2024-01-01 09:00:00', 'G001', 'user01');
-- 申請運賃の台帳: a member, PC and user need a row (007 stops without it).
-- fpd_shinnsei098: application of cash on delivery with freight paid by the recipient ('1'), read by Biz.BizCommon.
CREATE TABLE T070MemberFarDic (
  com_member_id TEXT, com_pc_id TEXT, login_user_id TEXT, FarClcPbyFlg TEXT, optfix_dat_kbn TEXT, fpd_shinnsei098 TEXT DEFAULT '0');
INSERT INTO T070MemberFarDic (com_member_id, com_pc_id, login_user_id, FarClcPbyFlg, optfix_dat_kbn) VALUES ('0000000001', '001', 'user01', '1', '0');
CREATE TABLE T070MstPrintrStg (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, comprint_no TEXT, comprint_eda_no INT,
  printer_nm TEXT, tray_cd TEXT, tray_nm TEXT, yohaku_top DECIMAL, yohaku_left DECIMAL, toroku_ymd DATETIME,
  koshin_ymd DATETIME);
-- 管理番号印字の送り状 (no test print)
CREATE TABLE T070MstKnrPrtNo (
  comprint_no TEXT PRIMARY KEY, comprint_nm TEXT);

-- ==== 010 import/export filters ====
CREATE TABLE T070MstStgInpOupHer (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, io_kbn TEXT, data_nm TEXT,
  data_ptn TEXT, filter_sbt TEXT, format_sbt TEXT, display_seq INT, file_path TEXT, sheet_nm TEXT, charset TEXT,
  data_form TEXT, data_type TEXT, header_umu TEXT, colheader_line_cnt INT, kaigyo_kbn TEXT, kugiri_kbn TEXT,
  custom_separator TEXT, kakomi_kbn TEXT, number_boxed_kbn TEXT, rec_len INT, kotei_pos INT, kotei_len INT,
  kotei_reccnt INT, kotei_itemcnt INT, rech_kbn TEXT, rech_pos INT, rech_size INT, recb_kbn TEXT, weight_unit TEXT,
  output_meisai TEXT, todokesaki_upd_kbn TEXT, goirainushi_upd_kbn TEXT, syukasaki_upd_kbn TEXT, shohin_upd_kbn TEXT,
  torikomi_cnd_kbn TEXT, yuubin_sbt_trs_kbn TEXT, ins_ymd DATETIME, upd_ymd DATETIME);
CREATE TABLE T070MstStgInpOupBDw (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, io_kbn TEXT, filter_nm TEXT,
  order_no INT, field_nm TEXT, field_janm TEXT, hd_kbn TEXT, item_pos INT, item_len INT, item_fix TEXT,
  format_kbn TEXT, trim_kbn TEXT, check_not_null TEXT, check_repeat TEXT, header_break TEXT, set_value_val TEXT,
  ins_ymd DATETIME, upd_ymd DATETIME);
CREATE TABLE T070MstStgAuxInpOupBDw (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, io_kbn TEXT, filter_nm TEXT,
  field_nm TEXT, renban INT, column_seq_no INT, column_row_no INT, column_split_no INT, column_len INT,
  split_srt INT, split_len INT, item_fix TEXT, format_kbn TEXT, trim_kbn TEXT, ins_ymd DATETIME, upd_ymd DATETIME);
CREATE TABLE T070MstConvrnCod (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, filter_nm TEXT, exchange_code_sbt TEXT,
  seq_no INT, henkanmae_cd TEXT, henkanato1_cd TEXT, del_flag TEXT DEFAULT '0', ins_ymd DATETIME, upd_ymd DATETIME);
CREATE TABLE T070MstConvrnDlvCla (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, filter_nm TEXT, seq_no INT,
  exchange_sbt TEXT, haiso_sbt TEXT, cnt_limit INT, weight_limit DECIMAL, dest_yubin_sbt TEXT, dest_horei_sbt TEXT,
  dest_moto_chaku_sbt TEXT, dest_daibiki_sbt TEXT, dest_sec_sbt TEXT, dest_comprint_no TEXT, del_flag TEXT DEFAULT '0',
  ins_ymd DATETIME, upd_ymd DATETIME);
CREATE TABLE T070MstCndCaptur (
  com_member_id TEXT, com_pc_id TEXT, login_group_id TEXT, login_user_id TEXT, filter_nm TEXT, seq_no INT,
  field_nm TEXT, cnt_limit INT, weight_limit DECIMAL, imp_exception_sbt TEXT, err_file_full_path TEXT, del_flag TEXT DEFAULT '0', ins_ymd DATETIME,
  upd_ymd DATETIME);

-- ==== 012, 015, 018 versions and repair; 016 tracking numbers; 017 import lists ====
-- ver_sbt '01'/'02' masters (one row per table_name), '06' the client, 'AA' tracking status (015),
-- 'AB' collection/settlement (015); table_name ' ' for kinds without a table.
CREATE TABLE T070VerInf (
  ver_sbt TEXT, download_ver TEXT, update_ver TEXT, before_check_date TEXT, com_member_id TEXT,
  table_name TEXT DEFAULT ' ', PRIMARY KEY (ver_sbt, table_name));
INSERT INTO T070VerInf (ver_sbt, download_ver, update_ver, before_check_date, com_member_id, table_name)
  VALUES ('01', '19700101090000', '19700101090000', '19700101090000', '0000000001', ' '),
  ('06', '1.0.0', '1.0.0', NULL, '0000000001', ' '),
  ('AA', '19700101090000', '19700101090000', NULL, '0000000001', ' '),
  ('AB', '19700101090000', '19700101090000', NULL, '0000000001', ' ');
CREATE TABLE T070MemberFarPdtDic (
  com_member_id TEXT, com_pc_id TEXT, kamotsushohin_cd TEXT, motochaku_sbt TEXT DEFAULT '0', far_ptn_num TEXT, toroku_ymd DATETIME,
  koshin_ymd DATETIME, koshin_login_user_id CHAR(30));
-- 排他テーブル
CREATE TABLE T070XclCtl (
  xcl_kbn TEXT, machine_id TEXT, login_user_id TEXT, toroku_ymd DATETIME);
CREATE TABLE T070TsuisekiNo (
  com_member_id TEXT, com_pc_id TEXT, tsuisekinoshikibetsucd TEXT, kamotsushohincD TEXT, tsuisekino_sbt TEXT,
  tsuisekinofrom TEXT, tsuisekinoto TEXT, tsuiseki_no_now TEXT, loop_kbn TEXT, conp_ymd TEXT,
  canter_delete_flg TEXT DEFAULT '0');
CREATE TABLE T070ImpListHeader (
  com_member_id TEXT, com_pc_id TEXT, imp_no TEXT, data_nm TEXT, file_path TEXT, imp_cnt INT, err_cnt INT, imp_ymd DATETIME);
CREATE TABLE T070ImpListBody (
  imp_no TEXT, row_no INT, kanri_no TEXT, err_msg TEXT);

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
-- ==== framework forms and controls (Z01I01V01 Forms/Controls) ====
-- グリッド表示列設定: the user's column layout per form and grid, applied by FlexGridEx.SortByTable.
CREATE TABLE T070WrkGridSort (
  com_member_id TEXT, com_pc_id TEXT, login_user_id TEXT, form_id TEXT, grid_nm TEXT, col_nm TEXT,
  sort_seq INT DEFAULT 0, disp_flg TEXT DEFAULT '1', col_width INT DEFAULT 0,
  PRIMARY KEY (com_member_id, com_pc_id, login_user_id, form_id, grid_nm, col_nm));
