using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using Priralor.Connection;
using jp.pelrora.LabelPrintClient.Z01I01V01.Configuration;
using jp.pelrora.LabelPrintClient.Z01I01V01.Controls;
using jp.pelrora.LabelPrintClient.Z01I01V01.Entity;
using jp.pelrora.LabelPrintClient.Z01I01V01.Utility;

namespace jp.pelrora.LabelPrintClient.H02P01V02
{
    /// <summary>ラベル指示情報登録のデータ処理：画面でチェックした項目を発送予定データ（T070DpcPlnTrxHer_1/_2/_3）に書く</summary>
    public class Svc420107H02P01V02
    {
        private readonly Frm420107H02P01V02 m_form;

        public Svc420107H02P01V02(Frm420107H02P01V02 argForm)
        {
            m_form = argForm;
        }

        /// <summary>送り状種別の一覧（印字する帳票の設定にある送り状）</summary>
        public void SetPrintNoItems(DropDown argList)
        {
            DropDownItems items = new DropDownItems();
            foreach (DataRow row in T070PrtLblCnfMst.SelectPrintNoDropDownItems().Rows)
            {
                items.Add(DBHelper.GetString(row["comprint_no"]).Trim(), DBHelper.GetString(row["report_type_nm"]));
            }
            argList.SetItems(items);
        }

        /// <summary>
        /// 発送予定 argKanriNo の 1 件ずつに、チェックした項目の値を書き、更新者・更新日時を付ける（1 つのトランザクション）。
        /// サイズと配達指定日（ゆうパック）は郵便種別がゆうパック（"0"）の発送予定に、厚さと配達指定日（郵便）はそれ以外に書く。
        /// 書いた発送予定の件数を返す。
        /// </summary>
        public long UpdateData(List<string> argKanriNo)
        {
            DataAccess db = DataAccess.GetInstance();
            long count = 0;
            db.BeginTransaction();
            try
            {
                foreach (string kanriNo in argKanriNo)
                {
                    Dictionary<string, string> head1 = GetHead1();
                    string yubinSbt;
                    if (!head1.TryGetValue("yubin_sbt", out yubinSbt))
                    {
                        using (PreparedQuery query = db.CreatePreparedQuery("SELECT yubin_sbt FROM T070DpcPlnTrxHer_1 WHERE kanri_no = :kanri_no"))
                        {
                            query.SetString("kanri_no", kanriNo);
                            DataRow row = query.GetFirstRow();
                            yubinSbt = row == null ? string.Empty : DBHelper.GetString(row["yubin_sbt"]);
                        }
                    }
                    Update(db, "T070DpcPlnTrxHer_1", head1, kanriNo);
                    Update(db, "T070DpcPlnTrxHer_2", GetHead2(yubinSbt == "0"), kanriNo);
                    Dictionary<string, string> head3 = new Dictionary<string, string>
                    {
                        { "koshin_login_group_id", SystemContext.LoginGroupID }, { "koshin_login_user_id", SystemContext.LoginUserID }
                    };
                    count += Update(db, "T070DpcPlnTrxHer_3", head3, kanriNo);
                }
                db.Commit();
            }
            catch
            {
                db.Rollback();
                throw;
            }
            return count;
        }

        /// <summary>T070DpcPlnTrxHer_1 の値：送り状のまとまりと、発送予定日・出荷期限日・到着期限日</summary>
        private Dictionary<string, string> GetHead1()
        {
            Dictionary<string, string> values = new Dictionary<string, string>();
            if (m_form.chkPrintNo.Checked)
            {
                values["yubin_sbt"] = Value(m_form.cmbYubinSbt);
                values["motochaku_sbt"] = Value(m_form.cmbMotoChakuSbt);
                values["kakitome_security_sbt"] = Value(m_form.cmbKakitomeSec);
                values["horei_sbt"] = Value(m_form.cmbHoreiSbt);
                values["print_no"] = Value(m_form.cmbPrintNo);
            }
            if (!m_form.chkEtc.Checked) return values;
            if (m_form.chkHassoYoteiYMD.Checked) values["haisoyoteidd_ymd"] = m_form.txtHassoYoteiYMD.Text.Replace("/", "");
            if (m_form.chkSyukkaKigenYMD.Checked) values["syukka_kigen_ymd"] = m_form.txtSyukkaKigenYMD.Text.Replace("/", "");
            if (m_form.chkTochakuKigenYMD.Checked) values["tochaku_kigen_ymd"] = m_form.txtTochakuKigenYMD.Text.Replace("/", "");
            return values;
        }

        /// <summary>T070DpcPlnTrxHer_2 の値：サイズまたは厚さ、重量、配達指定日と時間帯（argYupack: ゆうパックの発送予定）</summary>
        private Dictionary<string, string> GetHead2(bool argYupack)
        {
            Dictionary<string, string> values = new Dictionary<string, string>();
            if (!m_form.chkEtc.Checked) return values;
            if (argYupack ? m_form.chkSizeKbn.Checked : m_form.chkThickness.Checked)
            {
                values["size_kbn"] = Value(argYupack ? m_form.cmbSizeKbn : m_form.cmbThickness);
            }
            if (m_form.chkJuryo.Checked) values["shohin_jyuryo_amn"] = m_form.txtJuryo.Text.Replace(",", "");
            if (argYupack ? m_form.chkHaitatsuShiteiYMD1.Checked : m_form.chkHaitatsuShiteiYMD2.Checked)
            {
                values["haitatsushitei_ymd"] = (argYupack ? m_form.txtHaitatsuShiteiYMD1 : m_form.txtHaitatsuShiteiYMD2).Text.Replace("/", "");
                values["haitatsushitei_zon_kbn"] = Value(argYupack ? m_form.cmbHaitatsuShiteiZonKbn1 : m_form.cmbHaitatsuShiteiZonKbn2);
            }
            return values;
        }

        private static string Value(DropDown argList)
        {
            return Convert.ToString(argList.Value);
        }

        /// <summary>表 argTable の発送予定 argKanriNo に argValues を書く（T070DpcPlnTrxHer_3 は更新日時も）。書いた行数。</summary>
        private static int Update(DataAccess db, string argTable, Dictionary<string, string> argValues, string argKanriNo)
        {
            List<string> sets = argValues.Keys.Select(name => name + " = :" + name).ToList();
            if (argTable == "T070DpcPlnTrxHer_3") sets.Add("koshin_ymd = " + SqlHelper.ConvertSqlDate());
            if (sets.Count == 0) return 0;
            using (PreparedQuery query = db.CreatePreparedQuery("UPDATE " + argTable + " SET " + string.Join(", ", sets) + " WHERE kanri_no = :kanri_no"))
            {
                foreach (KeyValuePair<string, string> value in argValues) query.SetString(value.Key, value.Value);
                query.SetString("kanri_no", argKanriNo);
                return query.ExecuteNoQuery();
            }
        }
    }
}
