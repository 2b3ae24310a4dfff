' Computes one shipment's fare breakdown from master tables. Sum or Sum_All normalizes the ship
' date, validates and defaults the inputs, and has Sub_Mast_select load the masters. It then
' chooses the standard or the customer's contract fare and looks up the base fare. Surcharges are
' added, discounts and the cash-on-delivery fee found, and consumption tax, a rounding adjustment
' and the totals derived. Sub_Mast_select caches its results in the s_Com_, s_Kok_ and s_Mst_
' fields and records their keys in the s_Blk_ fields, so consecutive calls share state and reload
' only what a changed key needs. Callers construct, optionally call INIT to force reloads, call
' Sum repeatedly, then FIN or close; failures surface as negative codes and message boxes.
Namespace PAKSUM
Public Class cPAKSUM

    ''' <summary>
    ''' The one connection handed to every table object in New; close releases it last, after all
    ''' the tables built on it.
    ''' </summary>
    Private dbc As DbClass = Nothing
    ''' <summary>
    ''' Each table object holds both its query keys and the columns of the row it last read. The
    ''' helper methods set keys on it and then read its fields, so a later query on the same object
    ''' overwrites what an earlier one left.
    ''' </summary>
    Private cT030CmnYpkFareCalcMst9 As T030CmnYpkFareCalcMst9_Class = Nothing
    Private cT030CmnYpkFareCalcMst As T030CmnYpkFareCalcMst_Class = Nothing
    Private cT030CmnDefpayCstmerMst As T030CmnDefpayCstmerMst_Class = Nothing
    Private cT030CmnSpayCstmerMst As T030CmnSpayCstmerMst_Class = Nothing
    Private cT021ExciseRate As T021ExciseRate_Class = Nothing
    Private cT021Area As T021Area_Class = Nothing
    Private cT050YpkCgoPdt As T050YpkCgoPdt_Class = Nothing
    Private cT030CliYpkFareMst9 As T030CliYpkFareMst9_Class = Nothing
    Private cT030CliYpkFareMst As T030CliYpkFareMst_Class = Nothing
    Private cT030HistYpkCreditFeeMst As T030HistYpkCreditFeeMst_Class = Nothing
    Private cT050YpkXraFee As T050YpkXraFee_Class = Nothing
    Private cT030CliYpkPluraDiscntMst As T030CliYpkPluraDiscntMst_Class = Nothing
    Private cT050YpkDscFee As T050YpkDscFee_Class = Nothing

    ''' <summary>
    ''' Settings of the standard fare calculation row, refreshed in Sub_Mast_select only when the
    ''' ship date changes. Sum_All prices from them when the standard fare is forced, and
    ''' special-handling fees fall back to s_Com_SpcialHdlCmsPtnNum.
    ''' </summary>
    Private s_Com_FarPtnNum As String = ""
    Private s_Com_SpcialHdlCmsPtnNum As String = ""
    Private s_Com_YpkTaxDiv As String = ""
    Private s_Com_TaxMnyTaxIncTaxExlPrsDiv As String = ""
    Private i_Com_TaxMnyBknNumPrsDiv As Integer = 0

    ''' <summary>
    ''' The same settings for the customer named by enterprise, base and both department codes,
    ''' reloaded when the date or any of those four codes changes. When s_Kok_FarPtnNum equals
    ''' s_Com_FarPtnNum, Sum_All prices from the standard table but keeps these tax settings.
    ''' </summary>
    Private s_Kok_FarPtnNum As String = ""
    Private s_Kok_SpcialHdlCmsPtnNum As String = ""
    Private s_Kok_YpkTaxDiv As String = ""
    Private s_Kok_TaxMnyTaxIncTaxExlPrsDiv As String = ""
    Private i_Kok_TaxMnyBknNumPrsDiv As Integer = 0

    ''' <summary>
    ''' Rounding code for the tax inside the cash-on-delivery fee. It is 3 when the customer's
    ''' rounding code is 3 and 0 otherwise, so Sub_Inp_Stax either truncates or rounds half up for
    ''' that fee.
    ''' </summary>
    Private i_Daibiki_TaxMnyBknNumPrsDiv As Integer = 0

    ''' <summary>
    ''' Cash-on-delivery terms from the deferred-payment customer row, or from the other payer table
    ''' when that row is missing or rejected; all four are blank when neither is found. Sum_All
    ''' reads only s_Kok_PodCrcCndDiv, where "0" and "1" choose the fee code and any other value,
    ''' blank included, yields no fee.
    ''' </summary>
    Private s_Kok_PodCrcUtlFlg As String = ""
    Private s_Kok_PodCrcCndDiv As String = ""
    Private s_Kok_PodCrcCotDiv As String = ""
    Private s_Kok_PodMnyTrfMtdDiv As String = ""

    ''' <summary>
    ''' Consumption tax rate in percent for the ship date. Sub_Mast_select scales a stored value
    ''' below 1 by 100, so 0.08 and 8 both end up as 8. Sub_Stax_ritu falls back to it, and the fee
    ''' tax rate is this times 1000.
    ''' </summary>
    Private id_Mst_CspTaxRat As Decimal = 0

    ''' <summary>
    ''' Zone codes of the sender's area (H_) and the destination's area (C_), plus the cargo
    ''' product's fare product codes: five candidates for contract fares, one for the standard table
    ''' and one for multi-lot discounts. Sub_Mast_select fills them, and the fare and discount steps
    ''' of Sum_All read them.
    ''' </summary>
    Private s_Mst_H_ZneAllPfcCod As String = ""
    Private s_Mst_H_ZneZn2Cod As String = ""
    ''' <summary>
    ''' Five slots, indexes 0 to 4, matching the five attempts in Sub_Kok_Unchin; Sub_Mast_select
    ''' assigns the cargo product object's array here.
    ''' </summary>
    Private s_Mst_RlvFeePdtCod(4) As String
    ''' <summary>
    ''' Nothing until the first successful cargo product read. Sum_All calls Trim on the multi-lot
    ''' code unconditionally, so a successful Sub_Mast_select has to come first.
    ''' </summary>
    Private s_Mst_StdFeePdtCod As String = Nothing
    Private s_Mst_MltLotDscPdtCod As String = Nothing
    Private s_Mst_C_ZneAllPfcCod As String = ""
    Private s_Mst_C_ZneZn2Cod As String = ""

    ''' <summary>
    ''' Key values of the last fully successful Sub_Mast_select. Each cached master reloads only
    ''' when one of its keys differs from these. They are written only at the end of a successful
    ''' pass, so a failed pass leaves them unchanged and the next call retries. The normalized date
    ''' always has eight characters, so after INIT blanks them the date test alone reloads every
    ''' date-keyed master.
    ''' </summary>
    Private s_Blk_hassou_ymd As String = ""
    Private s_Blk_EntCod As String = ""
    Private s_Blk_BEsCod As String = ""
    Private s_Blk_Dep001Cod As String = ""
    Private s_Blk_Dep002Cod As String = ""
    Private s_Blk_sashidashi_ken_jis As String = ""
    Private s_Blk_sashidashi_shiku_jis As String = ""
    Private s_Blk_FarPtnNum As String = ""
    Private s_Blk_H_ZneAllPfcCod As String = ""
    Private s_Blk_H_ZneZn2Cod As String = ""
    Private s_Blk_kamotsushohin_cd As String = ""
    Private s_Blk_todoke_jis_cd As String = ""

    '***********************************************************************************
    'クラス名      ：cPAKSUM
    '処理名　      ：コンストラクタ
    '機能概要　    ：各クラスのインスタンスを生成する
    'パラメータ　  ：なし
    'Returnパラメータ ：なし
    'その他        ：なし
    '***********************************************************************************
    Public Sub New()
        ' Every table object is built on the same DbClass. An exception is only shown in a message
        ' box, so the fields after the failing constructor stay Nothing.
        Try
            dbc = New DbClass
            cT030CmnYpkFareCalcMst9 = New T030CmnYpkFareCalcMst9_Class(dbc)
            cT030CmnYpkFareCalcMst = New T030CmnYpkFareCalcMst_Class(dbc)
            cT030CmnDefpayCstmerMst = New T030CmnDefpayCstmerMst_Class(dbc)
            cT030CmnSpayCstmerMst = New T030CmnSpayCstmerMst_Class(dbc)
            cT021ExciseRate = New T021ExciseRate_Class(dbc)
            cT021Area = New T021Area_Class(dbc)
            cT050YpkCgoPdt = New T050YpkCgoPdt_Class(dbc)
            cT030CliYpkFareMst9 = New T030CliYpkFareMst9_Class(dbc)
            cT030CliYpkFareMst = New T030CliYpkFareMst_Class(dbc)
            cT030HistYpkCreditFeeMst = New T030HistYpkCreditFeeMst_Class(dbc)
            cT050YpkXraFee = New T050YpkXraFee_Class(dbc)
            cT030CliYpkPluraDiscntMst = New T030CliYpkPluraDiscntMst_Class(dbc)
            cT050YpkDscFee = New T050YpkDscFee_Class(dbc)
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0100")
        End Try
    End Sub

    '***********************************************************************************
    'クラス名      ：cPAKSUM
    '処理名　      ：クローズ処理
    '機能概要　    ：各クラスのインスタンスを削除する
    'パラメータ　  ：なし
    'Returnパラメータ ：0:正常
    'その他        ：なし
    '***********************************************************************************
    Public Function close() As Integer
        ' Closes each table object before the shared connection and sets each field to Nothing, so
        ' a second call finds nothing left to close. The method returns 0 in every case; an
        ' exception is only reported in a message box.
        Try
            If cT030CmnYpkFareCalcMst9 IsNot Nothing Then
                cT030CmnYpkFareCalcMst9.close()
                cT030CmnYpkFareCalcMst9 = Nothing
            End If
            If cT030CmnYpkFareCalcMst IsNot Nothing Then
                cT030CmnYpkFareCalcMst.close()
                cT030CmnYpkFareCalcMst = Nothing
            End If
            If cT030CmnDefpayCstmerMst IsNot Nothing Then
                cT030CmnDefpayCstmerMst.close()
                cT030CmnDefpayCstmerMst = Nothing
            End If
            If cT030CmnSpayCstmerMst IsNot Nothing Then
                cT030CmnSpayCstmerMst.close()
                cT030CmnSpayCstmerMst = Nothing
            End If
            If cT021ExciseRate IsNot Nothing Then
                cT021ExciseRate.close()
                cT021ExciseRate = Nothing
            End If
            If cT021Area IsNot Nothing Then
                cT021Area.close()
                cT021Area = Nothing
            End If
            If cT050YpkCgoPdt IsNot Nothing Then
                cT050YpkCgoPdt.close()
                cT050YpkCgoPdt = Nothing
            End If
            If cT030CliYpkFareMst9 IsNot Nothing Then
                cT030CliYpkFareMst9.close()
                cT030CliYpkFareMst9 = Nothing
            End If
            If cT030CliYpkFareMst IsNot Nothing Then
                cT030CliYpkFareMst.close()
                cT030CliYpkFareMst = Nothing
            End If
            If cT030HistYpkCreditFeeMst IsNot Nothing Then
                cT030HistYpkCreditFeeMst.close()
                cT030HistYpkCreditFeeMst = Nothing
            End If
            If cT050YpkXraFee IsNot Nothing Then
                cT050YpkXraFee.close()
                cT050YpkXraFee = Nothing
            End If
            If cT030CliYpkPluraDiscntMst IsNot Nothing Then
                cT030CliYpkPluraDiscntMst.close()
                cT030CliYpkPluraDiscntMst = Nothing
            End If
            If cT050YpkDscFee IsNot Nothing Then
                cT050YpkDscFee.close()
                cT050YpkDscFee = Nothing
            End If
            ' The connection goes last because every table object above was built on it.
            If dbc IsNot Nothing Then
                dbc.close()
                dbc = Nothing
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0101")
        Finally

        End Try
        Return 0
    End Function

    '***********************************************************************************
    'クラス名      ：cPAKSUM
    '処理名　      ：プロパティーにて設定した項目の初期化
    'パラメータ　  ：なし
    'Returnパラメータ ：0:正常
    '-1:例外エラー
    'その他        ：なし
    '***********************************************************************************
    Public Function INIT() As Integer
        ' Clears only the s_Blk_ cache keys, not the cached values. The next Sum_All then reloads
        ' every master, because its eight-character normalized date no longer matches. Returns -1
        ' only on an exception.
        Dim i_rtn As Integer = 0
        Try
            'クラスの初期化
            s_Blk_hassou_ymd = ""
            s_Blk_EntCod = ""
            s_Blk_BEsCod = ""
            s_Blk_Dep001Cod = ""
            s_Blk_Dep002Cod = ""
            s_Blk_sashidashi_ken_jis = ""
            s_Blk_sashidashi_shiku_jis = ""
            s_Blk_FarPtnNum = ""
            s_Blk_H_ZneAllPfcCod = ""
            s_Blk_H_ZneZn2Cod = ""
            s_Blk_kamotsushohin_cd = ""
            s_Blk_todoke_jis_cd = ""

            '正常終了
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0102")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function


    ''' <summary>
    ''' Wrapper over Sum_All for callers who need only the amounts. The tax settings, rates, matched
    ''' fare keys and display amounts go into locals that are thrown away. The return code is
    ''' Sum_All's: 0, -1, or one of the -101 to -120 codes from Sub_Mast_select.
    ''' </summary>
    Public Function Sum(ByVal s_hassou_ymd As String, _
                    ByVal s_EntCod As String, _
                    ByVal s_BEsCod As String, _
                    ByVal s_Dep001Cod As String, _
                    ByVal s_Dep002Cod As String, _
                    ByVal s_sashidashi_ken_jis As String, _
                    ByVal s_sashidashi_shiku_jis As String, _
                    ByVal s_todoke_jis_cd As String, _
                    ByVal s_kamotsushohin_cd As String, _
                    ByVal s_motochaku_sbt As String, _
                    ByVal s_oufuku_sbt As String, _
                    ByVal s_daibiki_sbt As String, _
                    ByVal s_tudodai_sbt As String, _
                    ByVal s_horei_sbt As String, _
                    ByVal s_kukoriyo_kbn As String, _
                    ByVal s_leisure_kbn As String, _
                    ByVal s_kakitome_security_sbt As String, _
                    ByVal s_honnin_sbt As String, _
                    ByVal s_over_25kg_kbn As String, _
                    ByVal s_size_kbn As String, _
                    ByVal i_yuso_kosu As Integer, _
                    ByVal i_daibiki_shinadai_kingaku As Integer, _
                    ByVal i_daibiki_shinashohizei_kingaku As Integer, _
                    ByVal s_sashidashi_kbn As String, _
                    ByVal s_yupack_oufukuwari_kbn As String, _
                    ByVal s_yupack_suryowari_kbn As String, _
                    ByVal s_yupack_fukusuwari_kbn As String, _
                    ByVal s_yupack_doitsuwari_kbn As String, _
                    ByVal s_yupack_seisakuwari_kbn As String, _
                    ByRef i_Unchin_amn As Integer, _
                    ByRef i_fukurounchin_amn As Integer, _
                    ByRef i_Kihonryokin_amn As Integer, _
                    ByRef i_Warimashi_amn As Integer, _
                    ByRef i_horei_amn As Integer, _
                    ByRef i_Waribiki_amn As Integer, _
                    ByRef i_Yuubinsyokei_amn As Integer, _
                    ByRef i_Daibiki_hikikae_amn As Integer, _
                    ByRef i_chosei_amn As Integer, _
                    ByRef i_Sonota_amn As Integer, _
                    ByRef i_unchinshohizei_amn As Integer, _
                    ByRef i_Ryosyu_amn As Integer) As Integer
        '***********************************************************************************
        'メソッド名    ：SUM
        '処理名　      ：料金の計算 ＆ 表示パラメータの編集
        'パラメータ　  ：s_hassou_ymd              (実行期日)
        '              ：s_EntCod                  (エンタープライズコード)
        '              ：s_BEsCod                  (ベースコード)
        '              ：s_Dep001Cod               (出荷場所)
        '              ：s_Dep002Cod               (出荷時所属コード)
        '              ：s_sashidashi_ken_jis      (差出人住所（県コード、上）JIS)
        '              ：s_sashidashi_shiku_jis    (差出人住所（市区町村上３桁）JIS)
        '              ：s_todoke_jis_cd           (届先住所JISコード)
        '              ：s_kamotsushohin_cd        (貨物商品コード)
        '              ：s_motochaku_sbt           (元着区分)
        '              ：s_oufuku_sbt              (往復）
        '              ：s_daibiki_sbt             (代引き)
        '              ：s_tudodai_sbt
        '              ：s_horei_sbt               (保冷)
        '              ：s_kukoriyo_kbn            (空港利用区分)
        '              ：s_leisure_kbn             (レジャー区分)
        '              ：s_kakitome_security_sbt   (かき留めセキュリティー)
        '              ：s_honnin_sbt              (本人配達指定)
        '              ：s_over_25kg_kbn           (重量物指定区分)
        '              ：s_size_kbn                (サイズ区分)
        '              ：i_yuso_kosu               (輸送個数)
        '              ：i_daibiki_shinadai_kingaku(代引額売上金額)
        '              ：i_daibiki_shinashohizei_kingaku(代引額売上消費税等)
        '              ：s_sashidashi_kbn          (差出区分)
        '              ：s_yupack_oufukuwari_kbn   (往復割区分)
        '              ：s_yupack_fukusuwari_kbn   (複数口割区分)
        '              ：s_yupack_doitsuwari_kbn   (同一口割区分)   
        '              ：s_yupack_seisakuwari_kbn  (制作物割区分)
        'Returnパラメータ ：0:正常
        '-1:例外エラー
        'その他        ：なし
        '***********************************************************************************

        Dim i_rtn As Integer = 0

        '料金計算パラメータ
        Dim i_kok_kbn As Integer = 0
        Dim s_TaxMnyTaxIncTaxExlPrsDiv As String = "" '消費税計算区分
        Dim i_TaxMnyBknNumPrsDiv As Integer = 0   '消費税金額計算処理結果表示区分
        Dim i_sTax_ritu As Integer = 0   '消費税率
        Dim i_daibiki_TaxMnyBknNumPrsDiv As Integer = 0   '代引額消費税金額計算処理結果表示区分
        Dim i_dibiki_sTax_ritu As Integer = 0   '代引額消費税率
        Dim s_farPtnNum As String = ""
        Dim s_PdtCod As String = ""     '商品コード
        Dim s_ypkSizDiv As String = ""     'サイズ区分
        Dim s_H_ZneZn2Cod As String = ""     '発地３帯
        Dim s_C_ZneZn2Cod As String = ""     '着地３帯
        Dim s_avlJisCod As String = ""     '有効ＪＩＳコード
        Dim i_Dsp_Sonota_amn As Integer = 0
        Dim i_Dsp_unchinshohizei_amn As Integer = 0
        Dim i_Dsp_Ryosyu_amn As Integer = 0

        ' Sum_All catches its own exceptions, so this handler only sees failures raised while
        ' making the call itself.
        Try
            'ヤマトの標準料金計算
            i_rtn = Sum_All(s_hassou_ymd, s_EntCod, s_BEsCod, s_Dep001Cod, s_Dep002Cod, s_sashidashi_ken_jis, s_sashidashi_shiku_jis, s_todoke_jis_cd, s_kamotsushohin_cd, _
                    s_motochaku_sbt, s_oufuku_sbt, s_daibiki_sbt, s_tudodai_sbt, s_horei_sbt, s_kukoriyo_kbn, s_leisure_kbn, s_kakitome_security_sbt, s_honnin_sbt, s_over_25kg_kbn, _
                    s_size_kbn, i_yuso_kosu, i_daibiki_shinadai_kingaku, i_daibiki_shinashohizei_kingaku, s_sashidashi_kbn, s_yupack_oufukuwari_kbn, _
                    s_yupack_suryowari_kbn, s_yupack_fukusuwari_kbn, s_yupack_doitsuwari_kbn, s_yupack_seisakuwari_kbn, _
                    i_Unchin_amn, i_fukurounchin_amn, i_Kihonryokin_amn, i_Warimashi_amn, i_horei_amn, i_Waribiki_amn, i_Yuubinsyokei_amn, i_Daibiki_hikikae_amn, i_chosei_amn, i_Sonota_amn, i_unchinshohizei_amn, i_Ryosyu_amn, _
                    i_kok_kbn, s_TaxMnyTaxIncTaxExlPrsDiv, i_TaxMnyBknNumPrsDiv, i_sTax_ritu, i_daibiki_TaxMnyBknNumPrsDiv, i_dibiki_sTax_ritu, _
                    s_farPtnNum, s_PdtCod, s_ypkSizDiv, s_H_ZneZn2Cod, s_C_ZneZn2Cod, s_avlJisCod, i_Dsp_Sonota_amn, i_Dsp_unchinshohizei_amn, i_Dsp_Ryosyu_amn)
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0103")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Main calculation, in this order: normalize the date, zero the outputs, validate and default
    ''' the inputs, load the masters, choose standard or contract pricing, and look up the base
    ''' fare. Then it adds surcharges, picks discounts, looks up the cash-on-delivery fee, and
    ''' derives the taxes, the rounding adjustment and the totals. Returns 0 on success, and also
    ''' when no fare exists or the round-trip flag is "2". Returns -1 on bad input or an exception,
    ''' or Sub_Mast_select's own code when a master read fails.
    ''' </summary>
    Public Function Sum_All(ByVal s_hassou_ymd As String, _
                    ByVal s_EntCod As String, _
                    ByVal s_BEsCod As String, _
                    ByVal s_Dep001Cod As String, _
                    ByVal s_Dep002Cod As String, _
                    ByVal s_sashidashi_ken_jis As String, _
                    ByVal s_sashidashi_shiku_jis As String, _
                    ByVal s_todoke_jis_cd As String, _
                    ByVal s_kamotsushohin_cd As String, _
                    ByVal s_motochaku_sbt As String, _
                    ByVal s_oufuku_sbt As String, _
                    ByVal s_daibiki_sbt As String, _
                    ByVal s_tudodai_sbt As String, _
                    ByVal s_horei_sbt As String, _
                    ByVal s_kukoriyo_kbn As String, _
                    ByVal s_leisure_kbn As String, _
                    ByVal s_kakitome_security_sbt As String, _
                    ByVal s_honnin_sbt As String, _
                    ByVal s_over_25kg_kbn As String, _
                    ByVal s_size_kbn As String, _
                    ByVal i_yuso_kosu As Integer, _
                    ByVal i_daibiki_shinadai_kingaku As Integer, _
                    ByVal i_daibiki_shinashohizei_kingaku As Integer, _
                    ByVal s_sashidashi_kbn As String, _
                    ByVal s_yupack_oufukuwari_kbn As String, _
                    ByVal s_yupack_suryowari_kbn As String, _
                    ByVal s_yupack_fukusuwari_kbn As String, _
                    ByVal s_yupack_doitsuwari_kbn As String, _
                    ByVal s_yupack_seisakuwari_kbn As String, _
                    ByRef i_Unchin_amn As Integer, _
                    ByRef i_fukurounchin_amn As Integer, _
                    ByRef i_Kihonryokin_amn As Integer, _
                    ByRef i_Warimashi_amn As Integer, _
                    ByRef i_horei_amn As Integer, _
                    ByRef i_Waribiki_amn As Integer, _
                    ByRef i_Yuubinsyokei_amn As Integer, _
                    ByRef i_Daibiki_hikikae_amn As Integer, _
                    ByRef i_chosei_amn As Integer, _
                    ByRef i_Sonota_amn As Integer, _
                    ByRef i_unchinshohizei_amn As Integer, _
                    ByRef i_Ryosyu_amn As Integer, _
                    ByRef i_Dsp_kok_kbn As Integer, _
                    ByRef s_Dsp_TaxMnyTaxIncTaxExlPrsDiv As String, _
                    ByRef i_Dsp_TaxMnyBknNumPrsDiv As Integer, _
                    ByRef i_Dsp_sTax_ritu As Integer, _
                    ByRef i_Dsp_daibiki_TaxMnyBknNumPrsDiv As Integer, _
                    ByRef i_Dsp_dibiki_sTax_ritu As Integer, _
                    ByRef s_Dsp_farPtnNum As String, _
                    ByRef s_Dsp_PdtCod As String, _
                    ByRef s_Dsp_ypkSizDiv As String, _
                    ByRef s_Dsp_H_ZneZn2Cod As String, _
                    ByRef s_Dsp_C_ZneZn2Cod As String, _
                    ByRef s_Dsp_avlJisCod As String, _
                    ByRef i_Dsp_Sonota_amn As Integer, _
                    ByRef i_Dsp_unchinshohizei_amn As Integer, _
                    ByRef i_Dsp_Ryosyu_amn As Integer) As Integer
        '***********************************************************************************
        'メソッド名    ：Sum_All
        '処理名　      ：料金の計算 ＆ 表示パラメータの編集
        'パラメータ　  ：s_hassou_ymd              (実行期日)
        '              ：s_EntCod                  (エンタープライズコード)
        '              ：s_BEsCod                  (ベースコード)
        '              ：s_Dep001Cod               (出荷場所)
        '              ：s_Dep002Cod               (出荷時所属コード)
        '              ：s_sashidashi_ken_jis      (差出人住所（県コード、上）JIS)
        '              ：s_sashidashi_shiku_jis    (差出人住所（市区町村上３桁）JIS)
        '              ：s_todoke_jis_cd           (届先住所JISコード)
        '              ：s_kamotsushohin_cd        (貨物商品コード)
        '              ：s_motochaku_sbt           (元着区分)
        '              ：s_oufuku_sbt              (往復）
        '              ：s_daibiki_sbt             (代引き)
        '              ：s_tudodai_sbt
        '              ：s_horei_sbt               (保冷)
        '              ：s_kukoriyo_kbn            (空港利用区分)
        '              ：s_leisure_kbn             (レジャー区分)
        '              ：s_kakitome_security_sbt   (かき留めセキュリティー)
        '              ：s_honnin_sbt              (本人配達指定)
        '              ：s_over_25kg_kbn           (重量物指定区分)
        '              ：s_size_kbn                (サイズ区分)
        '              ：i_yuso_kosu               (輸送個数)
        '              ：i_daibiki_shinadai_kingaku(代引額売上金額)
        '              ：i_daibiki_shinashohizei_kingaku(代引額売上消費税等)
        '              ：s_sashidashi_kbn          (差出区分)
        '              ：s_yupack_oufukuwari_kbn   (往復割区分)
        '              ：s_yupack_fukusuwari_kbn   (複数口割区分)
        '              ：s_yupack_doitsuwari_kbn   (同一口割区分)   
        '              ：s_yupack_seisakuwari_kbn  (制作物割区分)
        'Returnパラメータ ：0:正常
        '-1:例外エラー
        'その他        ：なし
        '***********************************************************************************

        Dim i_rtn As Integer = 0
        ' Eight-digit date produced by Sum_hassou_ymd_check; every master query and cache key
        ' below uses this rather than the raw input.
        Dim s_Sum_hassou_ymd As String = ""     '実行期日（編集後）

        '料金計算パラメータ
        Dim i_kok_kbn As Integer = 0           '（0：ヤマト標準,1：顧客別契約）
        Dim s_TaxMnyTaxIncTaxExlPrsDiv As String = "" '消費税計算区分
        Dim i_TaxMnyBknNumPrsDiv As Integer = 0   '消費税金額計算処理結果表示区分
        Dim s_Unchin_PdtCod As String = ""     '運賃適用商品コード
        Dim i_Blk_Unchin_amn As Integer = 0    '運賃金額
        Dim i_Unchin_kei As Integer = 0        '割増・割引後運賃
        Dim i_fukurou_amn As Integer = 0   '往復運賃金額
        Dim i_horei_Warimasi As Integer = 0   '保冷割増金
        Dim i_tudodai_WarimasiKin As Integer = 0    '通過時間指定割増額
        Dim i_Warimasi_goukei As Integer = 0   '保冷＋通過時間指定割増
        Dim i_Warimasi_Shouhizei_amn As Integer = 0
        Dim i_Warimasi_Zeinuki_amn As Integer = 0
        Dim i_horei_Warimasi_Shouhizei_amn As Integer = 0
        Dim i_horei_Zeinuki_amn As Integer = 0
        Dim i_Unchin_Warimasi As Integer = 0   '運賃割増金
        Dim i_kakitome_Warimasi As Integer = 0
        Dim i_honnin_Warimasi As Integer = 0
        Dim i_over25kg_Warimasi As Integer = 0
        Dim i_Waribiki_goukei As Integer = 0    '割引金額
        Dim i_Warimasi_fukusu_unchin As Integer = 0
        Dim i_Waribiki_hukubukuro_amn As Integer = 0
        Dim i_Waribiki_tukusuwari As Integer = 0
        Dim i_Waribiki_unchin As Integer = 0
        Dim i_Waribiki_unchin2_amn As Integer = 0
        Dim i_Waribiki_yupack_unchin As Integer = 0
        Dim i_Waribiki_yupack_unchin2_amn As Integer = 0
        Dim i_Waribiki_Shouhizei_amn As Integer = 0
        Dim i_Waribiki_Zeinuki_amn As Integer = 0
        Dim i_Daibiki_amn As Integer = 0    '代引額
        Dim i_Daibiki_Shouhizei_amn As Integer = 0   '代引額消費税金額
        Dim i_DaibikiAamn As Integer = 0
        Dim i_sTax_ritu As Integer = 0   '消費税率
        Dim i_dibiki_sTax_ritu As Integer = 0   '代引額消費税率
        Dim i_Unchin_Shouhizei_amn As Integer = 0   '運賃消費税金額
        Dim i_fuzoku_chousei_amn As Integer = 0   '端数調整額
        Dim i_ry_chousei As Integer = 0
        Dim i_ry_unchinshohizei As Integer = 0

        Try
            'パラメータの初期化
            i_rtn = 0
            ' This runs before validation, so even a call rejected later has a normalized date.
            Sum_hassou_ymd_check(s_Sum_hassou_ymd, s_hassou_ymd)
            ' Zeroing every ByRef output first means each Exit Try below returns zeros for
            ' anything not yet computed.
            Sub_unchin_clr( _
            i_Unchin_amn, _
            i_fukurounchin_amn, _
            i_Kihonryokin_amn, _
            i_Warimashi_amn, _
            i_horei_amn, _
            i_Waribiki_amn, _
            i_Yuubinsyokei_amn, _
            i_Daibiki_hikikae_amn, _
            i_chosei_amn, _
            i_Sonota_amn, _
            i_unchinshohizei_amn, _
            i_Ryosyu_amn, _
            i_Dsp_kok_kbn, _
            s_Dsp_TaxMnyTaxIncTaxExlPrsDiv, _
            i_Dsp_TaxMnyBknNumPrsDiv, _
            i_Dsp_sTax_ritu, _
            i_Dsp_daibiki_TaxMnyBknNumPrsDiv, _
            i_Dsp_dibiki_sTax_ritu, _
            s_Dsp_farPtnNum, _
            s_Dsp_PdtCod, _
            s_Dsp_ypkSizDiv, _
            s_Dsp_H_ZneZn2Cod, _
            s_Dsp_C_ZneZn2Cod, _
            s_Dsp_avlJisCod, _
            i_Dsp_Sonota_amn, _
            i_Dsp_unchinshohizei_amn, _
            i_Dsp_Ryosyu_amn)

            'パラメータチェック
            i_rtn = Sum_Param_check(s_EntCod, s_BEsCod, s_Dep001Cod, s_Dep002Cod, s_sashidashi_ken_jis, s_sashidashi_shiku_jis, s_todoke_jis_cd, s_kamotsushohin_cd, _
            s_motochaku_sbt, s_oufuku_sbt, s_daibiki_sbt, s_tudodai_sbt, s_horei_sbt, s_kukoriyo_kbn, s_leisure_kbn, s_kakitome_security_sbt, s_honnin_sbt, s_over_25kg_kbn, _
            s_size_kbn, i_yuso_kosu, s_sashidashi_kbn, s_yupack_oufukuwari_kbn, _
            s_yupack_suryowari_kbn, s_yupack_fukusuwari_kbn, s_yupack_doitsuwari_kbn, s_yupack_seisakuwari_kbn)
            ' Sum_Param_check takes its arguments ByRef. The "0" defaults and zero-padded JIS
            ' codes it writes replace this method's parameter values for every later step.
            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If

            ' Round-trip flag "2" stops here with a success code and all outputs still zero; no
            ' master is read.
            If s_oufuku_sbt = "2" Then
                i_rtn = 0
                Exit Try
            End If

            'マスタ読込
            i_rtn = Sub_Mast_select(s_Sum_hassou_ymd, s_EntCod, s_BEsCod, s_Dep001Cod, s_Dep002Cod, s_sashidashi_ken_jis, s_sashidashi_shiku_jis, s_todoke_jis_cd, s_kamotsushohin_cd)
            ' A negative code from Sub_Mast_select (-101 to -120, or -1 on an exception) is
            ' returned unchanged, with the outputs left at zero.
            If i_rtn < 0 Then
                Exit Try
            End If

            'ヤマト標準料金／顧客別契約料金の取得
            '元着区分(s_motochaku_sbt)が指定区分の場合はヤマト標準料金とする
            If s_motochaku_sbt = "1" Or s_yupack_seisakuwari_kbn = "1" Then
                ' When s_motochaku_sbt or s_yupack_seisakuwari_kbn is "1", the standard fare
                ' applies and so do the standard row's tax-inclusion and rounding settings,
                ' regardless of the customer.
                i_kok_kbn = 0
                s_TaxMnyTaxIncTaxExlPrsDiv = s_Com_TaxMnyTaxIncTaxExlPrsDiv
                i_TaxMnyBknNumPrsDiv = i_Com_TaxMnyBknNumPrsDiv
                '顧客の料金パターンがヤマト標準と同じ場合は、ヤマト標準料金とする
            ElseIf s_Kok_FarPtnNum = s_Com_FarPtnNum Then
                ' A customer whose fare pattern equals the standard one is priced from the
                ' standard table. Unlike the branch above, its own tax-inclusion and rounding
                ' settings still apply.
                i_kok_kbn = 0
                s_TaxMnyTaxIncTaxExlPrsDiv = s_Kok_TaxMnyTaxIncTaxExlPrsDiv
                i_TaxMnyBknNumPrsDiv = i_Kok_TaxMnyBknNumPrsDiv
                'ヤマト標準以外の場合は、顧客契約料金とする
            Else
                ' i_kok_kbn 1 sends the fare lookup to Sub_Kok_Unchin and enables the multi-lot
                ' discount. With 0 the Sub_Waribiki discounts apply instead.
                i_kok_kbn = 1
                s_TaxMnyTaxIncTaxExlPrsDiv = s_Kok_TaxMnyTaxIncTaxExlPrsDiv
                i_TaxMnyBknNumPrsDiv = i_Kok_TaxMnyBknNumPrsDiv
            End If

            '画面表示項目（Dsp_）に設定
            i_Dsp_kok_kbn = i_kok_kbn
            s_Dsp_TaxMnyTaxIncTaxExlPrsDiv = s_TaxMnyTaxIncTaxExlPrsDiv
            i_Dsp_TaxMnyBknNumPrsDiv = i_TaxMnyBknNumPrsDiv
            ' The rounding code for the fee tax always comes from the customer, even when standard
            ' pricing was chosen.
            i_Dsp_daibiki_TaxMnyBknNumPrsDiv = i_Daibiki_TaxMnyBknNumPrsDiv

            'クリア
            i_Unchin_kei = 0
            i_fukurou_amn = 0
            i_Blk_Unchin_amn = 0

            '運賃の取得
            If i_kok_kbn = 0 Then
                'ヤマト標準料金計算
                i_rtn = Sub_Com_Unchin(i_Blk_Unchin_amn, s_Sum_hassou_ymd, s_Com_FarPtnNum, s_Mst_StdFeePdtCod, s_size_kbn, _
                                       s_Mst_H_ZneAllPfcCod, s_Mst_H_ZneZn2Cod, s_Mst_C_ZneAllPfcCod, s_Mst_C_ZneZn2Cod, s_todoke_jis_cd, s_Unchin_PdtCod, _
                                       s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            Else
                '顧客別料金計算
                i_rtn = Sub_Kok_Unchin(i_Blk_Unchin_amn, s_Sum_hassou_ymd, s_Kok_FarPtnNum, s_Mst_RlvFeePdtCod, s_size_kbn, _
                                       s_Mst_H_ZneAllPfcCod, s_Mst_H_ZneZn2Cod, s_Mst_C_ZneAllPfcCod, s_Mst_C_ZneZn2Cod, s_todoke_jis_cd, s_Unchin_PdtCod, _
                                       s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If

            ' Finding no fare in any lookup step is not treated as an error. The outputs,
            ' including the tax settings copied above, are zeroed again and 0 is returned, so
            ' callers must judge by the amounts rather than by the code.
            If i_rtn < 0 Then
                'クリア処理
                Sub_unchin_clr( _
                    i_Unchin_amn, _
                    i_fukurounchin_amn, _
                    i_Kihonryokin_amn, _
                    i_Warimashi_amn, _
                    i_horei_amn, _
                    i_Waribiki_amn, _
                    i_Yuubinsyokei_amn, _
                    i_Daibiki_hikikae_amn, _
                    i_chosei_amn, _
                    i_Sonota_amn, _
                    i_unchinshohizei_amn, _
                    i_Ryosyu_amn, _
                    i_Dsp_kok_kbn, _
                    s_Dsp_TaxMnyTaxIncTaxExlPrsDiv, _
                    i_Dsp_TaxMnyBknNumPrsDiv, _
                    i_Dsp_sTax_ritu, _
                    i_Dsp_daibiki_TaxMnyBknNumPrsDiv, _
                    i_Dsp_dibiki_sTax_ritu, _
                    s_Dsp_farPtnNum, _
                    s_Dsp_PdtCod, _
                    s_Dsp_ypkSizDiv, _
                    s_Dsp_H_ZneZn2Cod, _
                    s_Dsp_C_ZneZn2Cod, _
                    s_Dsp_avlJisCod, _
                    i_Dsp_Sonota_amn, _
                    i_Dsp_unchinshohizei_amn, _
                    i_Dsp_Ryosyu_amn)

                i_rtn = 0
                Exit Try
            End If

            '保冷
            i_Warimasi_goukei = 0
            i_horei_Warimasi = 0
            i_tudodai_WarimasiKin = 0

            ' Only the values "1" and "2" of s_horei_sbt add a surcharge; any other value leaves
            ' i_horei_Warimasi at 0.
            If s_horei_sbt = "1" Then
                '冷凍
                i_rtn = Sub_Warimasi(i_horei_Warimasi, s_Sum_hassou_ymd, "30", s_size_kbn, s_Unchin_PdtCod)
            ElseIf s_horei_sbt = "2" Then
                '冷蔵
                i_rtn = Sub_Warimasi(i_horei_Warimasi, s_Sum_hassou_ymd, "31", s_size_kbn, s_Unchin_PdtCod)
            End If

            '通過時間指定
            If s_tudodai_sbt <> "0" Then
                ' Any value other than "0" adds this surcharge. The empty product code means the
                ' "200" exemption in Sub_Warimasi never applies to it.
                i_rtn = Sub_Warimasi(i_tudodai_WarimasiKin, s_Sum_hassou_ymd, "36", s_size_kbn, "")
            End If

            '保冷＋通過時間指定割増
            i_Warimasi_goukei = i_horei_Warimasi + i_tudodai_WarimasiKin

            '運賃割増の計算
            i_Unchin_Warimasi = 0
            i_kakitome_Warimasi = 0
            i_honnin_Warimasi = 0
            i_over25kg_Warimasi = 0
            ' All three require a base fare above 0. VB And evaluates every operand; the result
            ' only gates the lookup. The security fee applies only for value "2" and needs a
            ' one-way shipment.
            If i_Blk_Unchin_amn > 0 And s_kakitome_security_sbt = "2" And s_oufuku_sbt = "0" Then
                i_rtn = Sub_Unchin_Warimasi(i_kakitome_Warimasi, s_Sum_hassou_ymd, s_Com_SpcialHdlCmsPtnNum, s_Kok_SpcialHdlCmsPtnNum, "31", s_size_kbn)
            End If
            ' The personal-delivery fee applies for any value other than "0", again only on
            ' one-way shipments.
            If i_Blk_Unchin_amn > 0 And s_honnin_sbt <> "0" And s_oufuku_sbt = "0" Then
                i_rtn = Sub_Unchin_Warimasi(i_honnin_Warimasi, s_Sum_hassou_ymd, s_Com_SpcialHdlCmsPtnNum, s_Kok_SpcialHdlCmsPtnNum, "41", s_size_kbn)
            End If
            ' The heavy-item fee has no round-trip condition, so it is charged on round trips as
            ' well.
            If i_Blk_Unchin_amn > 0 And s_over_25kg_kbn <> "0" Then
                i_rtn = Sub_Unchin_Warimasi(i_over25kg_Warimasi, s_Sum_hassou_ymd, s_Com_SpcialHdlCmsPtnNum, s_Kok_SpcialHdlCmsPtnNum, "51", s_size_kbn)
            End If

            '運賃割増額の算定 
            i_Unchin_Warimasi = i_kakitome_Warimasi + i_honnin_Warimasi + i_over25kg_Warimasi

            '複数口割 
            i_Waribiki_goukei = 0
            i_Warimasi_fukusu_unchin = 0
            i_Waribiki_hukubukuro_amn = 0
            i_Waribiki_tukusuwari = 0
            ' The discount needs at least two pieces and a multi-lot product code that is neither
            ' blank nor "000". Because And evaluates all operands, the Trim calls run even for
            ' standard pricing, so the code must not be Nothing here.
            If i_kok_kbn <> 0 And i_yuso_kosu >= 2 And s_Mst_MltLotDscPdtCod.Trim() <> "" And s_Mst_MltLotDscPdtCod.Trim() <> "000" Then
                i_rtn = Sub_Fukusu_Waribiki(i_Warimasi_fukusu_unchin, s_Sum_hassou_ymd, s_Kok_FarPtnNum, s_Mst_MltLotDscPdtCod, i_yuso_kosu)
                '倍にする
                If s_oufuku_sbt = "1" Then
                    ' A round trip doubles the tier amount so that both legs are discounted; a
                    ' tier of 100 becomes 200.
                    i_Warimasi_fukusu_unchin = i_Warimasi_fukusu_unchin * 2
                End If
            End If

            ' Each Sub_Waribiki call yields a pair. The first value is a fixed discount fee from
            ' the discount table; the second is the fare reduction produced by the table's rate.
            ' Only standard pricing gets these discounts.
            i_Waribiki_unchin = 0
            i_Waribiki_yupack_unchin = 0
            i_Waribiki_unchin2_amn = 0
            i_Waribiki_yupack_unchin2_amn = 0
            ' With contract pricing this whole block is skipped, and both chosen amounts stay 0.
            If i_kok_kbn = 0 Then
                '割引額の算定
                If s_motochaku_sbt <> "0" Or
                    s_leisure_kbn <> "0" Or
                    s_kukoriyo_kbn <> "0" Or
                    s_yupack_seisakuwari_kbn <> "0" Or
                    s_over_25kg_kbn <> "0" Then
                    ' With any of these flags set, only the combined product discount is tried.
                    ' The quantity pair stays 0 and so can never exceed it, so the comparison
                    ' below takes this result.
                    i_rtn = Sub_Waribiki(i_Waribiki_yupack_unchin, i_Waribiki_yupack_unchin2_amn, i_Blk_Unchin_amn, s_Sum_hassou_ymd, s_sashidashi_kbn, s_yupack_oufukuwari_kbn, "0", s_yupack_fukusuwari_kbn, s_yupack_doitsuwari_kbn, s_yupack_seisakuwari_kbn, i_yuso_kosu)
                Else
                    '数量割
                    i_rtn = Sub_Waribiki(i_Waribiki_unchin, i_Waribiki_unchin2_amn, i_Blk_Unchin_amn, s_Sum_hassou_ymd, "0", "0", s_yupack_suryowari_kbn, "0", "0", "0", 0)
                    ' The call just above builds a code with only the quantity digit set, for
                    ' example "0002000" for flag "2". This call builds the combined code from the
                    ' other flags. Both work on the undiscounted base fare, so their amounts are
                    ' alternatives, not stacked.
                    i_rtn = Sub_Waribiki(i_Waribiki_yupack_unchin, i_Waribiki_yupack_unchin2_amn, i_Blk_Unchin_amn, s_Sum_hassou_ymd, s_sashidashi_kbn, s_yupack_oufukuwari_kbn, "0", s_yupack_fukusuwari_kbn, s_yupack_doitsuwari_kbn, s_yupack_seisakuwari_kbn, i_yuso_kosu)
                End If

                '有利な方の割引を採用
                If i_Waribiki_unchin + i_Waribiki_unchin2_amn > i_Waribiki_yupack_unchin + i_Waribiki_yupack_unchin2_amn Then
                    ' The pair with the larger total wins, and ties go to the combined code. For
                    ' example, a quantity pair of 0 and 150 beats a combined pair of 50 and 80,
                    ' since 150 exceeds 130. The rate reduction is taken off the fare; the fixed
                    ' fee joins the discount total.
                    i_Waribiki_tukusuwari = i_Waribiki_unchin2_amn
                    i_Waribiki_hukubukuro_amn = i_Waribiki_unchin
                Else
                    ' The combined-code pair is the default, including when both calls found
                    ' nothing and both pairs are 0.
                    i_Waribiki_tukusuwari = i_Waribiki_yupack_unchin2_amn
                    i_Waribiki_hukubukuro_amn = i_Waribiki_yupack_unchin
                End If
            End If

            '割引額
            i_Waribiki_goukei = i_Warimasi_fukusu_unchin + i_Waribiki_hukubukuro_amn

            '代引額
            i_Daibiki_amn = 0
            ' A cash-on-delivery fee needs a positive goods amount and a flag other than "0". It
            ' uses the customer's special-handling pattern only, with no fallback to the standard
            ' pattern. A payment-condition value other than "0" or "1", blank included, skips the
            ' lookup and leaves the fee 0.
            If i_daibiki_shinadai_kingaku > 0 And s_daibiki_sbt <> "0" Then
                If s_Kok_PodCrcCndDiv = "0" Then
                    '現金
                    i_rtn = Sub_Daibiki(i_Daibiki_amn, s_Sum_hassou_ymd, s_Kok_SpcialHdlCmsPtnNum, _
                    "11", i_daibiki_shinadai_kingaku)
                ElseIf s_Kok_PodCrcCndDiv = "1" Then
                    'カード
                    i_rtn = Sub_Daibiki(i_Daibiki_amn, s_Sum_hassou_ymd, s_Kok_SpcialHdlCmsPtnNum, _
                    "12", i_daibiki_shinadai_kingaku)
                End If
            End If

            '消費税率
            If s_motochaku_sbt = "1" Or s_yupack_seisakuwari_kbn = "1" Then
                ' The tax division comes from the standard row under the same condition that
                ' forced standard pricing. In every other case the customer's division is used,
                ' including a customer priced from the standard table.
                i_sTax_ritu = Sub_Stax_ritu(s_Com_YpkTaxDiv, id_Mst_CspTaxRat)
            Else
                i_sTax_ritu = Sub_Stax_ritu(s_Kok_YpkTaxDiv, id_Mst_CspTaxRat)
            End If
            '代引額にセットする消費税金額を算定するための消費税率（単位１０００倍）
            i_dibiki_sTax_ritu = CInt(id_Mst_CspTaxRat * 1000)

            ' Rates from here on are percent times 1000, so 8 percent is 8000. The fee rate is
            ' taken straight from the master rate and never goes through the tax division codes.
            i_Dsp_sTax_ritu = i_sTax_ritu
            i_Dsp_dibiki_sTax_ritu = i_dibiki_sTax_ritu

            '運賃
            i_Unchin_kei = i_Blk_Unchin_amn + i_Unchin_Warimasi - i_Waribiki_tukusuwari

            ' i_Unchin_kei is the fare after the three fees and the rate-based discount. A round
            ' trip charges that same amount again for the return leg.
            If s_oufuku_sbt = "1" Then
                i_fukurou_amn = i_Unchin_kei
            End If

            '消費税の計算
            '運賃の消費税
            If s_TaxMnyTaxIncTaxExlPrsDiv <> "1" Then
                ' Tax division "1" treats the fare as tax-exclusive and adds tax on top with
                ' Sub_Exp_Stax. Surcharges, discounts and the fee are treated as tax-inclusive,
                ' and their tax is split out with Sub_Inp_Stax. With any other division these item
                ' taxes stay 0, and only the total tax is extracted further down.
                i_Unchin_Shouhizei_amn = 0
            Else
                ' Example with fare 1000, no return leg, rate 8000 and rounding code 0: (1000 ×
                ' 8000 + 50000) \ 100000 = 80.
                i_Unchin_Shouhizei_amn = Sub_Exp_Stax(i_Unchin_kei + i_fukurou_amn, i_TaxMnyBknNumPrsDiv, i_sTax_ritu)
            End If

            '割増金額、保冷割増金額の消費税の算定
            If s_TaxMnyTaxIncTaxExlPrsDiv <> "1" Then
                i_Warimasi_Shouhizei_amn = 0
                i_horei_Warimasi_Shouhizei_amn = 0
            Else
                ' The refrigeration tax is extracted separately as well as inside the combined
                ' surcharge, so i_horei_amn can report its net share.
                i_Warimasi_Shouhizei_amn = Sub_Inp_Stax(i_Warimasi_goukei, i_TaxMnyBknNumPrsDiv, i_sTax_ritu)
                i_horei_Warimasi_Shouhizei_amn = Sub_Inp_Stax(i_horei_Warimasi, i_TaxMnyBknNumPrsDiv, i_sTax_ritu)
            End If

            ' Net surcharge amounts, with the extracted tax removed, so the outputs show
            ' tax-exclusive figures.
            i_Warimasi_Zeinuki_amn = i_Warimasi_goukei - i_Warimasi_Shouhizei_amn
            i_horei_Zeinuki_amn = i_horei_Warimasi - i_horei_Warimasi_Shouhizei_amn

            '２倍にする場合は消費税も２倍する
            If s_oufuku_sbt = "1" Then
                ' Doubling comes after the per-leg tax split, so each leg keeps its own rounding.
                ' A 200 surcharge at rate 8000 with truncation carries tax 14, doubled to 28,
                ' whereas extracting from 400 would give 29. i_horei_Warimasi itself stays single;
                ' only its net and tax are doubled.
                i_Warimasi_goukei = i_Warimasi_goukei * 2
                i_Warimasi_Zeinuki_amn = i_Warimasi_Zeinuki_amn * 2
                i_Warimasi_Shouhizei_amn = i_Warimasi_Shouhizei_amn * 2
                i_horei_Zeinuki_amn = i_horei_Zeinuki_amn * 2
                i_horei_Warimasi_Shouhizei_amn = i_horei_Warimasi_Shouhizei_amn * 2
            End If

            '割引金額の消費税金額の算定
            If s_TaxMnyTaxIncTaxExlPrsDiv <> "1" Then
                i_Waribiki_Shouhizei_amn = 0
            Else
                ' The discount total (multi-lot plus fixed fee) is treated as tax-inclusive too.
                ' Its tax is netted against the item taxes in the adjustment below.
                i_Waribiki_Shouhizei_amn = Sub_Inp_Stax(i_Waribiki_goukei, i_TaxMnyBknNumPrsDiv, i_sTax_ritu)
            End If
            ' The net discount is what i_Waribiki_amn reports and what the totals subtract.
            i_Waribiki_Zeinuki_amn = i_Waribiki_goukei - i_Waribiki_Shouhizei_amn

            '代引額消費税金額の算定
            If s_TaxMnyTaxIncTaxExlPrsDiv <> "1" Then
                i_Daibiki_Shouhizei_amn = 0
            Else
                ' The fee tax uses the customer-derived rounding code (0 or 3) and the master
                ' rate, not the fare's rounding code or division rate.
                i_Daibiki_Shouhizei_amn = Sub_Inp_Stax(i_Daibiki_amn, i_Daibiki_TaxMnyBknNumPrsDiv, i_dibiki_sTax_ritu)
            End If

            i_DaibikiAamn = i_Daibiki_amn - i_Daibiki_Shouhizei_amn

            '端数調整額の算定
            If s_TaxMnyTaxIncTaxExlPrsDiv <> "1" Then
                ' The adjustment reconciles item-level rounding with the tax of the whole. It is
                ' the tax extracted from the tax-inclusive total minus the sum of the item taxes.
                i_fuzoku_chousei_amn = 0
            Else
                ' Worked case at rate 8000 with truncation: fare 1000 has tax 80, and a discount
                ' of 150 has tax 11. The total 1000 + 80 - 150 = 930 contains tax 68, and 68 - (80
                ' + 0 - 11) = -1.
                i_fuzoku_chousei_amn = i_Unchin_kei + i_fukurou_amn + i_Unchin_Shouhizei_amn + i_Warimasi_goukei - i_Waribiki_goukei
                '(税込額合計金額－税別額合計金額)－消費税をもとめる
                i_fuzoku_chousei_amn = Sub_Inp_Stax(i_fuzoku_chousei_amn, i_TaxMnyBknNumPrsDiv, i_sTax_ritu)
                ' The fee's tax is kept out of this reconciliation; only the fare, surcharge and
                ' discount taxes are compared.
                i_fuzoku_chousei_amn = i_fuzoku_chousei_amn - (i_Unchin_Shouhizei_amn + i_Warimasi_Shouhizei_amn - i_Waribiki_Shouhizei_amn)
            End If

            '料金項目として表示される場合
            i_ry_chousei = 0
            ' A negative gap becomes a positive adjustment line, 1 in the example above. A
            ' positive gap is instead taken off the tax total below.
            If i_fuzoku_chousei_amn < 0 Then
                i_ry_chousei = i_ry_chousei - i_fuzoku_chousei_amn
            End If

            '消費税等
            i_ry_unchinshohizei = 0
            ' Without division "1", the net of fare, return leg, surcharges and discounts is taken
            ' as tax-inclusive and its tax extracted. The fee tax added here is always 0, since it
            ' is only computed under division "1".
            If s_TaxMnyTaxIncTaxExlPrsDiv <> "1" Then
                i_ry_unchinshohizei = i_Unchin_kei + i_fukurou_amn + i_Warimasi_goukei - i_Waribiki_goukei
                i_ry_unchinshohizei = Sub_Inp_Stax(i_ry_unchinshohizei, i_TaxMnyBknNumPrsDiv, i_sTax_ritu)
                i_ry_unchinshohizei = i_ry_unchinshohizei + i_Daibiki_Shouhizei_amn
            Else
                ' With division "1", extraction runs on the total that includes the fare tax; in
                ' the example, 930 yields 68.
                i_ry_unchinshohizei = i_Unchin_kei + i_fukurou_amn + i_Unchin_Shouhizei_amn + i_Warimasi_goukei - i_Waribiki_goukei
                i_ry_unchinshohizei = Sub_Inp_Stax(i_ry_unchinshohizei, i_TaxMnyBknNumPrsDiv, i_sTax_ritu)
                i_ry_unchinshohizei = i_ry_unchinshohizei + i_Daibiki_Shouhizei_amn
                ' Subtracting a positive gap brings the reported tax down to exactly the sum of
                ' the item taxes; a negative gap has already gone into the adjustment line.
                If i_fuzoku_chousei_amn >= 0 Then
                    i_ry_unchinshohizei = i_ry_unchinshohizei - i_fuzoku_chousei_amn
                End If
            End If

            '導出項目を編集
            i_Unchin_amn = i_Unchin_kei
            i_fukurounchin_amn = i_fukurou_amn
            i_Warimashi_amn = i_Warimasi_Zeinuki_amn
            i_horei_amn = i_horei_Zeinuki_amn
            i_Waribiki_amn = i_Waribiki_Zeinuki_amn
            i_Daibiki_hikikae_amn = i_Daibiki_amn
            i_chosei_amn = i_ry_chousei
            i_unchinshohizei_amn = i_ry_unchinshohizei

            ' The display tax leaves out the fee's share, which i_unchinshohizei_amn includes.
            i_Dsp_unchinshohizei_amn = i_unchinshohizei_amn - i_Daibiki_Shouhizei_amn

            '料金項目設定
            If s_TaxMnyTaxIncTaxExlPrsDiv <> "1" Then
                ' Without division "1", the gross items already contain their tax, so the receipt
                ' total is their sum plus the fee; a lone fare of 1000 gives 1000.
                i_Ryosyu_amn = i_Unchin_amn + i_fukurounchin_amn + i_Warimashi_amn - i_Waribiki_amn + i_Daibiki_hikikae_amn
            Else
                ' With division "1", the total is the net items plus the adjustment plus the tax
                ' without the fee's share, since the gross fee already carries that share. For the
                ' example: 1000 - 139 + 1 + 68 = 930, equal to the tax-inclusive total.
                i_Ryosyu_amn = i_Unchin_amn + i_fukurounchin_amn + i_Warimashi_amn - i_Waribiki_amn + i_Daibiki_hikikae_amn + i_chosei_amn + i_unchinshohizei_amn - i_Daibiki_Shouhizei_amn
            End If

            '料金合計額
            If s_TaxMnyTaxIncTaxExlPrsDiv <> "1" Then
                ' Both branches subtract the fee in the same way, leaving only the shipping
                ' charges in the display total.
                i_Dsp_Ryosyu_amn = i_Ryosyu_amn - i_Daibiki_hikikae_amn
            Else
                i_Dsp_Ryosyu_amn = i_Ryosyu_amn - i_Daibiki_hikikae_amn
            End If

            '基本料金額
            i_Kihonryokin_amn = i_Unchin_amn + i_fukurounchin_amn

            '郵便小計金額
            i_Yuubinsyokei_amn = i_Kihonryokin_amn + i_Warimashi_amn - i_Waribiki_amn

            'その他金額
            i_Sonota_amn = i_Daibiki_hikikae_amn + i_chosei_amn

            ' The display figure is just the adjustment, because i_Sonota_amn also contains the
            ' fee.
            i_Dsp_Sonota_amn = i_Sonota_amn - i_Daibiki_hikikae_amn

            ' Reached only when every step ran, including lookups that found nothing and left
            ' their amounts at 0.
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0104")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Zeroes every amount and blanks every display string. Sum_All calls it on entry and again
    ''' when no fare is found, so both paths leave identical empty outputs.
    ''' </summary>
    Public Sub Sub_unchin_clr( _
        ByRef i_Unchin_amn As Integer, _
        ByRef i_fukurounchin_amn As Integer, _
        ByRef i_Kihonryokin_amn As Integer, _
        ByRef i_Warimashi_amn As Integer, _
        ByRef i_horei_amn As Integer, _
        ByRef i_Waribiki_amn As Integer, _
        ByRef i_Yuubinsyokei_amn As Integer, _
        ByRef i_Daibiki_hikikae_amn As Integer, _
        ByRef i_chosei_amn As Integer, _
        ByRef i_Sonota_amn As Integer, _
        ByRef i_unchinshohizei_amn As Integer, _
        ByRef i_Ryosyu_amn As Integer, _
        ByRef i_Dsp_kok_kbn As Integer, _
        ByRef s_Dsp_TaxMnyTaxIncTaxExlPrsDiv As String, _
        ByRef i_Dsp_TaxMnyBknNumPrsDiv As Integer, _
        ByRef i_Dsp_sTax_ritu As Integer, _
        ByRef i_Dsp_daibiki_TaxMnyBknNumPrsDiv As Integer, _
        ByRef i_Dsp_dibiki_sTax_ritu As Integer, _
        ByRef s_Dsp_farPtnNum As String, _
        ByRef s_Dsp_PdtCod As String, _
        ByRef s_Dsp_ypkSizDiv As String, _
        ByRef s_Dsp_H_ZneZn2Cod As String, _
        ByRef s_Dsp_C_ZneZn2Cod As String, _
        ByRef s_Dsp_avlJisCod As String, _
        ByRef i_Dsp_Sonota_amn As Integer, _
        ByRef i_Dsp_unchinshohizei_amn As Integer, _
        ByRef i_Dsp_Ryosyu_amn As Integer)
        '***********************************************************************************
        'メソッド名    ：Sub_unchin_clr
        '処理名　      ：内部パラメータの初期化
        'Returnパラメータ ：なし
        'その他        ：なし
        '***********************************************************************************
        Try
            i_Unchin_amn = 0
            i_fukurounchin_amn = 0
            i_Kihonryokin_amn = 0
            i_Warimashi_amn = 0
            i_horei_amn = 0
            i_Waribiki_amn = 0
            i_Yuubinsyokei_amn = 0
            i_Daibiki_hikikae_amn = 0
            i_chosei_amn = 0
            i_Sonota_amn = 0
            i_unchinshohizei_amn = 0
            i_Ryosyu_amn = 0

            i_Dsp_kok_kbn = 0
            s_Dsp_TaxMnyTaxIncTaxExlPrsDiv = ""
            i_Dsp_TaxMnyBknNumPrsDiv = 0
            i_Dsp_sTax_ritu = 0
            i_Dsp_daibiki_TaxMnyBknNumPrsDiv = 0
            i_Dsp_dibiki_sTax_ritu = 0
            s_Dsp_farPtnNum = ""
            s_Dsp_PdtCod = ""
            s_Dsp_ypkSizDiv = ""
            s_Dsp_H_ZneZn2Cod = ""
            s_Dsp_C_ZneZn2Cod = ""
            s_Dsp_avlJisCod = ""
            i_Dsp_Sonota_amn = 0
            i_Dsp_unchinshohizei_amn = 0
            i_Dsp_Ryosyu_amn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0105")
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Normalizes the ship date to eight digits for the master queries. Digits, full-width ones
    ''' included, are collected into up to three groups split by any other character. Month and day
    ''' groups are left-padded to two digits, a six-digit result gains "20" in front, and the result
    ''' is padded or cut to eight. An empty input yields today's date. The second parameter is ByRef
    ''' but only read.
    ''' </summary>
    Public Sub Sum_hassou_ymd_check(ByRef s_Sum_hassou_ymd As String, ByRef s_hassou_ymd As String)
        Dim wrk As Integer = 0
        Dim wrk2 As Integer = 0
        Dim s_y_m_d() As String
        If String.IsNullOrEmpty(s_hassou_ymd) <> True Then
            'パラメータが入っていたときの処理
            ReDim s_y_m_d(2)
            'カラムカウンタの初期化
            wrk2 = 0
            wrk = 0
            s_Sum_hassou_ymd = ""
            'パラメータからデータを取り出し
            wrk2 = 0
            s_y_m_d(wrk2) = ""
            ' Scans one character at a time. A run of several separators closes a group only once,
            ' because an empty group is never closed.
            While wrk < s_hassou_ymd.Length
                'データの切り出し
                If s_hassou_ymd.Substring(wrk, 1) >= "0" AndAlso s_hassou_ymd.Substring(wrk, 1) <= "9" Then
                    s_y_m_d(wrk2) += s_hassou_ymd.Substring(wrk, 1)
                ElseIf s_hassou_ymd.Substring(wrk, 1) = "０" Then
                    s_y_m_d(wrk2) += "0"
                ElseIf s_hassou_ymd.Substring(wrk, 1) = "１" Then
                    s_y_m_d(wrk2) += "1"
                ElseIf s_hassou_ymd.Substring(wrk, 1) = "２" Then
                    s_y_m_d(wrk2) += "2"
                ElseIf s_hassou_ymd.Substring(wrk, 1) = "３" Then
                    s_y_m_d(wrk2) += "3"
                ElseIf s_hassou_ymd.Substring(wrk, 1) = "４" Then
                    s_y_m_d(wrk2) += "4"
                ElseIf s_hassou_ymd.Substring(wrk, 1) = "５" Then
                    s_y_m_d(wrk2) += "5"
                ElseIf s_hassou_ymd.Substring(wrk, 1) = "６" Then
                    s_y_m_d(wrk2) += "6"
                ElseIf s_hassou_ymd.Substring(wrk, 1) = "７" Then
                    s_y_m_d(wrk2) += "7"
                ElseIf s_hassou_ymd.Substring(wrk, 1) = "８" Then
                    s_y_m_d(wrk2) += "8"
                ElseIf s_hassou_ymd.Substring(wrk, 1) = "９" Then
                    s_y_m_d(wrk2) += "9"
                Else
                    ' A non-digit closes a non-empty group. Once the third group is closed the
                    ' scan stops, so any trailing text is ignored.
                    If s_y_m_d(wrk2) <> "" Then
                        If wrk2 >= (s_y_m_d.Length - 1) Then
                            Exit While
                        End If
                        wrk2 += 1
                        s_y_m_d(wrk2) = ""
                    End If
                End If
                wrk += 1
            End While
            '月日は２桁に編集
            For wrk = 0 To wrk2
                If wrk >= 1 And wrk <= 2 Then
                    If s_y_m_d(wrk).Length > 0 Then
                        If s_y_m_d(wrk).Length < 2 Then
                            s_y_m_d(wrk) = s_y_m_d(wrk).PadLeft(2, "0"c)
                        End If
                    End If
                End If
                s_Sum_hassou_ymd += s_y_m_d(wrk)
            Next
            '切り出し結果でSQL検索パラメータ作成
            If s_Sum_hassou_ymd.Length = 6 Then
                s_Sum_hassou_ymd = "20" + s_Sum_hassou_ymd
            End If
            ' Input without separators is a single group, so eight digits pass through unchanged.
            ' Shorter input gains trailing zeros and longer input is cut to eight.
            s_Sum_hassou_ymd = s_Sum_hassou_ymd.PadRight(8, "0"c).Substring(0, 8)
        Else
            'パラメータが入っていなかったら、実行時日付を入れる
            Dim now As DateTime = DateTime.Now
            ' Year × 10000 + Month × 100 + Day packs today's parts into eight digits, the same
            ' shape as the parsed branch.
            s_Sum_hassou_ymd = (now.Year * 10000 + now.Month * 100 + now.Day).ToString()
        End If
    End Sub

    ''' <summary>
    ''' Validates the required inputs and fills defaults in place, since every parameter is ByRef.
    ''' Returns -1 when the enterprise, base or either department code is missing, or the sender JIS
    ''' parts, destination JIS code, cargo product code or size. Every optional flag that is null or
    ''' empty becomes "0".
    ''' </summary>
    Public Function Sum_Param_check(ByRef s_EntCod As String, _
                                    ByRef s_BEsCod As String, _
                                    ByRef s_Dep001Cod As String, _
                                    ByRef s_Dep002Cod As String, _
                                    ByRef s_sashidashi_ken_jis As String, _
                                    ByRef s_sashidashi_shiku_jis As String, _
                                    ByRef s_todoke_jis_cd As String, _
                                    ByRef s_kamotsushohin_cd As String, _
                                    ByRef s_motochaku_sbt As String, _
                                    ByRef s_oufuku_sbt As String, _
                                    ByRef s_daibiki_sbt As String, _
                                    ByRef s_tudodai_sbt As String, _
                                    ByRef s_horei_sbt As String, _
                                    ByRef s_kukoriyo_kbn As String, _
                                    ByRef s_leisure_kbn As String, _
                                    ByRef s_kakitome_security_sbt As String, _
                                    ByRef s_honnin_sbt As String, _
                                    ByRef s_over_25kg_kbn As String, _
                                    ByRef s_size_kbn As String, _
                                    ByRef i_yuso_kosu As Integer, _
                                    ByRef s_sashidashi_kbn As String, _
                                    ByRef s_yupack_oufukuwari_kbn As String, _
                                    ByRef s_yupack_suryowari_kbn As String, _
                                    ByRef s_yupack_fukusuwari_kbn As String, _
                                    ByRef s_yupack_doitsuwari_kbn As String, _
                                    ByRef s_yupack_seisakuwari_kbn As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sum_Param_check
        '処理名　      ：パラメータチェック処理
        'パラメータ　  ：s_sashidashi_ken_jis      (差出人住所（県コード、上）JIS)
        '              ：s_sashidashi_shiku_jis    (差出人住所（市区町村上３桁）JIS)
        '              ：s_todoke_jis_cd           (届先住所JISコード)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            ' The nested checks stop at the first empty code; all four are the keys of the
            ' customer settings read in Sub_Mast_select.
            If String.IsNullOrEmpty(s_EntCod) = False Then
                If String.IsNullOrEmpty(s_BEsCod) = False Then
                    If String.IsNullOrEmpty(s_Dep001Cod) = False Then
                        If String.IsNullOrEmpty(s_Dep002Cod) = False Then
                            'OK
                        Else
                            i_rtn = -1
                            Exit Try
                        End If
                    Else
                        i_rtn = -1
                        Exit Try
                    End If
                Else
                    i_rtn = -1
                    Exit Try
                End If
            Else
                i_rtn = -1
                Exit Try
            End If
            '差出人住所（県コード、上）JIS 
            If String.IsNullOrEmpty(s_sashidashi_ken_jis) = True OrElse _
                String.IsNullOrEmpty(s_sashidashi_shiku_jis) = True Then
                i_rtn = -1
                Exit Try
            End If
            '画面入力項目の桁あわせ
            If s_sashidashi_ken_jis.Length < 2 Then
                ' Short codes are padded with zeros on the right, so "1" becomes "10". Longer
                ' codes are kept whole and reach the area lookup as given.
                s_sashidashi_ken_jis = s_sashidashi_ken_jis.PadRight(2, "0"c).Substring(0, 2)
            End If

            If s_sashidashi_shiku_jis.Length < 3 Then
                s_sashidashi_shiku_jis = s_sashidashi_shiku_jis.PadRight(3, "0"c).Substring(0, 3)
            End If

            '届先住所JISコード
            If String.IsNullOrEmpty(s_todoke_jis_cd) = True Then
                i_rtn = -1
                Exit Try
            End If

            ' Padding to eight matters because the fare lookups take Substring(0, 8) and
            ' Substring(0, 5). Sub_Mast_select also takes the first two characters and the next
            ' three, and a shorter code would throw there.
            If s_todoke_jis_cd.Length < 8 Then
                s_todoke_jis_cd = s_todoke_jis_cd.PadRight(8, "0"c).Substring(0, 8)
            End If
            '貨物商品コード
            If String.IsNullOrEmpty(s_kamotsushohin_cd) = True Then
                i_rtn = -1
                Exit Try
            End If
            '元着区分
            If String.IsNullOrEmpty(s_motochaku_sbt) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_motochaku_sbt = "0"
            End If
            '往復区分
            If String.IsNullOrEmpty(s_oufuku_sbt) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_oufuku_sbt = "0"
            End If
            '代引き区分
            If String.IsNullOrEmpty(s_daibiki_sbt) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_daibiki_sbt = "0"
            End If
            ' s_tudodai_sbt defaults the same way; Sum_All adds the transit surcharge for any
            ' value other than "0".
            If String.IsNullOrEmpty(s_tudodai_sbt) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_tudodai_sbt = "0"
            End If
            '保冷区分
            If String.IsNullOrEmpty(s_horei_sbt) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_horei_sbt = "0"
            End If
            '空港利用区分
            If String.IsNullOrEmpty(s_kukoriyo_kbn) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_kukoriyo_kbn = "0"
            End If
            'レジャー区分
            If String.IsNullOrEmpty(s_leisure_kbn) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_leisure_kbn = "0"
            End If
            'かき留めセキュリティー区分
            If String.IsNullOrEmpty(s_kakitome_security_sbt) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_kakitome_security_sbt = "0"
            End If
            '本人確認区分
            If String.IsNullOrEmpty(s_honnin_sbt) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_honnin_sbt = "0"
            End If
            '２５ｋｇ超区分
            If String.IsNullOrEmpty(s_over_25kg_kbn) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_over_25kg_kbn = "0"
            End If
            'サイズ区分
            If String.IsNullOrEmpty(s_size_kbn) = True Then
                'パラメータにない場合はエラー
                Return -1
            End If
            '差出区分
            If String.IsNullOrEmpty(s_sashidashi_kbn) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_sashidashi_kbn = "0"
            End If
            '往復割区分
            If String.IsNullOrEmpty(s_yupack_oufukuwari_kbn) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_yupack_oufukuwari_kbn = "0"
            End If
            '数量割
            If String.IsNullOrEmpty(s_yupack_suryowari_kbn) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_yupack_suryowari_kbn = "0"
            End If
            '複数口割区分
            If String.IsNullOrEmpty(s_yupack_fukusuwari_kbn) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_yupack_fukusuwari_kbn = "0"
            End If
            '同一口割区分
            If String.IsNullOrEmpty(s_yupack_doitsuwari_kbn) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_yupack_doitsuwari_kbn = "0"
            End If
            '制作物割区分
            If String.IsNullOrEmpty(s_yupack_seisakuwari_kbn) = True Then
                'パラメータにない場合は、デフォルト値を代入
                s_yupack_seisakuwari_kbn = "0"
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0106")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Standard fare: tries the single standard product code through the ten-step lookup. It
    ''' records that code in s_Unchin_PdtCod, which Sub_Warimasi later checks. A blank product code
    ''' counts as not found, leaving i_rtn at its initial -1.
    ''' </summary>
    Public Function Sub_Com_Unchin(ByRef i_Unchin_amn As Integer, _
                                   ByVal s_hassou_ymd As String, _
                                   ByVal s_FarPtnNum As String, _
                                   ByVal s_PdtCod As String, _
                                   ByVal s_YpkSizDiv As String, _
                                   ByVal s_H_ZneAllPfcCod As String, _
                                   ByVal s_H_ZneZn2Cod As String, _
                                   ByVal s_C_ZneAllPfcCod As String, _
                                   ByVal s_C_ZneZn2Cod As String, _
                                   ByVal s_AvlJisCod As String, _
                                   ByRef s_Unchin_PdtCod As String, _
                                   ByRef s_Dsp_farPtnNum As String, _
                                   ByRef s_Dsp_PdtCod As String, _
                                   ByRef s_Dsp_ypkSizDiv As String, _
                                   ByRef s_Dsp_H_ZneZn2Cod As String, _
                                   ByRef s_Dsp_C_ZneZn2Cod As String, _
                                   ByRef s_Dsp_avlJisCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_Com_Unchin
        '処理名　      ：ヤマト標準運賃の取得
        'パラメータ　　：i_Unchin_amn         （運賃）
        '             　：s_hassou_ymd        （発送日）
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Dim s_workCod As String = ""
        Try
            i_rtn = -1
            s_workCod = ""
            ' Trim is used only for the test; the untrimmed code is what the query receives.
            If s_PdtCod.Trim() <> "" Then
                s_workCod = s_PdtCod
                i_rtn = Sub_Com_Unchin_T030CliYpkFareMst(i_Unchin_amn, s_hassou_ymd, s_FarPtnNum, s_workCod, s_YpkSizDiv, s_H_ZneAllPfcCod, s_H_ZneZn2Cod, s_C_ZneAllPfcCod, s_C_ZneZn2Cod, s_AvlJisCod, s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If

            ' On failure the amount and product code are reset. The display keys keep whatever
            ' they held, and Sum_All clears them.
            If i_rtn < 0 Then
                i_Unchin_amn = 0
                s_Unchin_PdtCod = ""
                i_rtn = -1
                Exit Try
            End If

            s_Unchin_PdtCod = s_workCod
            i_rtn = 0

        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0107")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Ten reads in a fixed order; the first hit wins. For each destination key the sender's
    ''' ZneAllPfc code is tried before its ZneZn2 code. Steps 1-4 pair arrival region "00" with the
    ''' destination JIS code, first all eight digits, then the first five plus "000". Steps 5-8 use
    ''' the destination zone codes with a zeroed JIS code, and steps 9-10 zero both. For destination
    ''' "12345678", steps 3 and 4 query "12345000".
    ''' </summary>
    Public Function Sub_Com_Unchin_T030CliYpkFareMst(ByRef i_Unchin_amn As Integer, _
                                   ByVal s_hassou_ymd As String, _
                                   ByVal s_FarPtnNum As String, _
                                   ByVal s_PdtCod As String, _
                                   ByVal s_YpkSizDiv As String, _
                                   ByVal s_H_ZneAllPfcCod As String, _
                                   ByVal s_H_ZneZn2Cod As String, _
                                   ByVal s_C_ZneAllPfcCod As String, _
                                   ByVal s_C_ZneZn2Cod As String, _
                                   ByVal s_AvlJisCod As String, _
                                   ByRef s_Dsp_farPtnNum As String, _
                                   ByRef s_Dsp_PdtCod As String, _
                                   ByRef s_Dsp_ypkSizDiv As String, _
                                   ByRef s_Dsp_H_ZneZn2Cod As String, _
                                   ByRef s_Dsp_C_ZneZn2Cod As String, _
                                   ByRef s_Dsp_avlJisCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_Com_Unchin_T030CliYpkFareMst
        '処理名　      ：ヤマト標準運賃の取得（T030CliYpkFareMst9）
        '               JISコード8桁、JISコード上5桁、全国、帯の順に検索する
        '返り値　　    ：i_Unchin_amn     （運賃額）
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            ' Substring(0, 8) needs at least eight characters, which Sum_Param_check's padding
            ' provides. An exception here only shows a message and returns -1.
            i_rtn = Sub_Com_Unchin_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneAllPfcCod, "00", s_AvlJisCod.Substring(0, 8), s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            If i_rtn < 0 Then
                i_rtn = Sub_Com_Unchin_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, "00", s_AvlJisCod.Substring(0, 8), s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Com_Unchin_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneAllPfcCod, "00", s_AvlJisCod.Substring(0, 5).PadRight(8, "0"c), s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Com_Unchin_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, "00", s_AvlJisCod.Substring(0, 5).PadRight(8, "0"c), s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            'ここから全国検索
            If i_rtn < 0 Then
                ' Steps 5 to 8 try each sender code against the destination's ZneAllPfc code
                ' first, then against its ZneZn2 code.
                i_rtn = Sub_Com_Unchin_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneAllPfcCod, s_C_ZneAllPfcCod, "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Com_Unchin_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, s_C_ZneAllPfcCod, "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Com_Unchin_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneAllPfcCod, s_C_ZneZn2Cod, "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Com_Unchin_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, s_C_ZneZn2Cod, "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If

            'ここから帯検索
            If i_rtn < 0 Then
                ' Last two steps: only the sender zone varies, with arrival and JIS both zeroed.
                i_rtn = Sub_Com_Unchin_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneAllPfcCod, "00", "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Com_Unchin_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, "00", "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If

            ' The amount is read from the table object after the cascade, which holds the row of
            ' the one read that succeeded, since no read follows a success.
            i_Unchin_amn = cT030CliYpkFareMst9.i_YpkFar

            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0108")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' One keyed read. Only on success are the keys copied into the display outputs, so after the
    ''' cascade they show which combination priced the shipment.
    ''' </summary>
    Public Function Sub_Com_Unchin_T030CliYpkFareMst9_read(ByVal s_hassou_ymd As String, _
                                   ByVal s_FarPtnNum As String, _
                                   ByVal s_PdtCod As String, _
                                   ByVal s_YpkSizDiv As String, _
                                   ByVal s_H_ZneZn2Cod As String, _
                                   ByVal s_C_ZneZn2Cod As String, _
                                   ByVal s_AvlJisCod As String, _
                                   ByRef s_Dsp_farPtnNum As String, _
                                   ByRef s_Dsp_PdtCod As String, _
                                   ByRef s_Dsp_ypkSizDiv As String, _
                                   ByRef s_Dsp_H_ZneZn2Cod As String, _
                                   ByRef s_Dsp_C_ZneZn2Cod As String, _
                                   ByRef s_Dsp_avlJisCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_Com_Unchin_T030CliYpkFareMst9_read
        '処理名　      ：ヤマト標準運賃の取得
        '                （T030CliYpkFareMst9）
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            i_rtn = Sub_T030CliYpkFareMst9_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, s_C_ZneZn2Cod, s_AvlJisCod)
            If i_rtn >= 0 Then
                s_Dsp_farPtnNum = s_FarPtnNum
                s_Dsp_PdtCod = s_PdtCod
                s_Dsp_ypkSizDiv = s_YpkSizDiv
                s_Dsp_H_ZneZn2Cod = s_H_ZneZn2Cod
                s_Dsp_C_ZneZn2Cod = s_C_ZneZn2Cod
                s_Dsp_avlJisCod = s_AvlJisCod
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0109")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Contract fare: tries up to five product codes from the cargo product master in index order,
    ''' each through the full ten-step lookup, skipping blank slots. s_workCod ends on the code that
    ''' succeeded, because no later slot is tried after a success, and that code becomes
    ''' s_Unchin_PdtCod.
    ''' </summary>
    Public Function Sub_Kok_Unchin(ByRef i_Unchin_amn As Integer, _
                                                        ByVal s_hassou_ymd As String, _
                                                        ByVal s_FarPtnNum As String, _
                                                        ByVal s_PdtCod() As String, _
                                                        ByVal s_YpkSizDiv As String, _
                                                        ByVal s_H_ZneAllPfcCod As String, _
                                                        ByVal s_H_ZneZn2Cod As String, _
                                                        ByVal s_C_ZneAllPfcCod As String, _
                                                        ByVal s_C_ZneZn2Cod As String, _
                                                        ByVal s_AvlJisCod As String, _
                                                        ByRef s_Unchin_PdtCod As String, _
                                                        ByRef s_Dsp_farPtnNum As String, _
                                                        ByRef s_Dsp_PdtCod As String, _
                                                        ByRef s_Dsp_ypkSizDiv As String, _
                                                        ByRef s_Dsp_H_ZneZn2Cod As String, _
                                                        ByRef s_Dsp_C_ZneZn2Cod As String, _
                                                        ByRef s_Dsp_avlJisCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_Kok_Unchin
        '処理名　      ：顧客別契約運賃の取得
        'パラメータ　　：i_Unchin_amn         （運賃）
        '             　：s_hassou_ymd        （発送日）
        '               商品コード(0)～(4)の順に、運賃が見つかるまで検索する
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Dim s_workCod As String = ""
        Try
            i_rtn = -1
            s_workCod = ""
            If s_PdtCod(0).Trim() <> "" Then
                s_workCod = s_PdtCod(0)
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst(i_Unchin_amn, s_hassou_ymd, s_FarPtnNum, s_workCod, s_YpkSizDiv, s_H_ZneAllPfcCod, s_H_ZneZn2Cod, s_C_ZneAllPfcCod, s_C_ZneZn2Cod, s_AvlJisCod, s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            ' And evaluates both sides, so every slot is trimmed even after a success; all five
            ' entries must be non-null.
            If i_rtn < 0 And s_PdtCod(1).Trim() <> "" Then
                s_workCod = s_PdtCod(1)
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst(i_Unchin_amn, s_hassou_ymd, s_FarPtnNum, s_workCod, s_YpkSizDiv, s_H_ZneAllPfcCod, s_H_ZneZn2Cod, s_C_ZneAllPfcCod, s_C_ZneZn2Cod, s_AvlJisCod, s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 And s_PdtCod(2).Trim() <> "" Then
                s_workCod = s_PdtCod(2)
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst(i_Unchin_amn, s_hassou_ymd, s_FarPtnNum, s_workCod, s_YpkSizDiv, s_H_ZneAllPfcCod, s_H_ZneZn2Cod, s_C_ZneAllPfcCod, s_C_ZneZn2Cod, s_AvlJisCod, s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 And s_PdtCod(3).Trim() <> "" Then
                s_workCod = s_PdtCod(3)
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst(i_Unchin_amn, s_hassou_ymd, s_FarPtnNum, s_workCod, s_YpkSizDiv, s_H_ZneAllPfcCod, s_H_ZneZn2Cod, s_C_ZneAllPfcCod, s_C_ZneZn2Cod, s_AvlJisCod, s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 And s_PdtCod(4).Trim() <> "" Then
                s_workCod = s_PdtCod(4)
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst(i_Unchin_amn, s_hassou_ymd, s_FarPtnNum, s_workCod, s_YpkSizDiv, s_H_ZneAllPfcCod, s_H_ZneZn2Cod, s_C_ZneAllPfcCod, s_C_ZneZn2Cod, s_AvlJisCod, s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            ' The amount and product code are reset when no slot finds a fare, including when all
            ' five slots are blank.
            If i_rtn < 0 Then
                i_Unchin_amn = 0
                s_Unchin_PdtCod = ""
                i_rtn = -1
                Exit Try
            End If

            s_Unchin_PdtCod = s_workCod
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0110")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' The same ten-step order as the standard lookup, run against the customer fare table object.
    ''' Sub_T030CliYpkFareMst_select has set that object's pattern and sender-zone keys for the
    ''' date.
    ''' </summary>
    Public Function Sub_Kok_Unchin_T030CliYpkFareMst(ByRef i_Unchin_amn As Integer, _
                                   ByVal s_hassou_ymd As String, _
                                   ByVal s_FarPtnNum As String, _
                                   ByVal s_PdtCod As String, _
                                   ByVal s_YpkSizDiv As String, _
                                   ByVal s_H_ZneAllPfcCod As String, _
                                   ByVal s_H_ZneZn2Cod As String, _
                                   ByVal s_C_ZneAllPfcCod As String, _
                                   ByVal s_C_ZneZn2Cod As String, _
                                   ByVal s_AvlJisCod As String, _
                                   ByRef s_Dsp_farPtnNum As String, _
                                   ByRef s_Dsp_PdtCod As String, _
                                   ByRef s_Dsp_ypkSizDiv As String, _
                                   ByRef s_Dsp_H_ZneZn2Cod As String, _
                                   ByRef s_Dsp_C_ZneZn2Cod As String, _
                                   ByRef s_Dsp_avlJisCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_Kok_Unchin_T030CliYpkFareMst
        '処理名　      ：顧客別契約運賃の取得（T030CliYpkFareMst）
        '               JISコード8桁、JISコード上5桁、全国、帯の順に検索する
        '返り値　　    ：i_Unchin_amn     （運賃額）
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneAllPfcCod, "00", s_AvlJisCod.Substring(0, 8), s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            If i_rtn < 0 Then
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, "00", s_AvlJisCod.Substring(0, 8), s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneAllPfcCod, "00", s_AvlJisCod.Substring(0, 5).PadRight(8, "0"c), s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, "00", s_AvlJisCod.Substring(0, 5).PadRight(8, "0"c), s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            'ここから全国検索
            If i_rtn < 0 Then
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneAllPfcCod, s_C_ZneAllPfcCod, "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, s_C_ZneAllPfcCod, "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneAllPfcCod, s_C_ZneZn2Cod, "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, s_C_ZneZn2Cod, "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            '帯検索
            If i_rtn < 0 Then
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneAllPfcCod, "00", "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If
            If i_rtn < 0 Then
                i_rtn = Sub_Kok_Unchin_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, "00", "00000000", s_Dsp_farPtnNum, s_Dsp_PdtCod, s_Dsp_ypkSizDiv, s_Dsp_H_ZneZn2Cod, s_Dsp_C_ZneZn2Cod, s_Dsp_avlJisCod)
            End If

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            ' As in the standard path, the amount comes from the table object left by the
            ' successful read.
            i_Unchin_amn = cT030CliYpkFareMst.i_YpkFar

            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0111")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' A single read, with the display keys copied on success just as in the standard counterpart.
    ''' </summary>
    Public Function Sub_Kok_Unchin_T030CliYpkFareMst_read(ByVal s_hassou_ymd As String, _
                                   ByVal s_FarPtnNum As String, _
                                   ByVal s_PdtCod As String, _
                                   ByVal s_YpkSizDiv As String, _
                                   ByVal s_H_ZneZn2Cod As String, _
                                   ByVal s_C_ZneZn2Cod As String, _
                                   ByVal s_AvlJisCod As String, _
                                   ByRef s_Dsp_farPtnNum As String, _
                                   ByRef s_Dsp_PdtCod As String, _
                                   ByRef s_Dsp_ypkSizDiv As String, _
                                   ByRef s_Dsp_H_ZneZn2Cod As String, _
                                   ByRef s_Dsp_C_ZneZn2Cod As String, _
                                   ByRef s_Dsp_avlJisCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_Kok_Unchin_T030CliYpkFareMst_read
        '処理名　      ：顧客別契約運賃の取得（T030CliYpkFareMst）
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            i_rtn = Sub_T030CliYpkFareMst_read(s_hassou_ymd, s_FarPtnNum, s_PdtCod, s_YpkSizDiv, s_H_ZneZn2Cod, s_C_ZneZn2Cod, s_AvlJisCod)
            If i_rtn >= 0 Then
                s_Dsp_farPtnNum = s_FarPtnNum
                s_Dsp_PdtCod = s_PdtCod
                s_Dsp_ypkSizDiv = s_YpkSizDiv
                s_Dsp_H_ZneZn2Cod = s_H_ZneZn2Cod
                s_Dsp_C_ZneZn2Cod = s_C_ZneZn2Cod
                s_Dsp_avlJisCod = s_AvlJisCod
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0112")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    '***********************************************************************************
    'メソッド名    ：Sub_Unchin_Warimasi
    '処理名　      ：運賃割増額の取得
    'パラメータ　　：i_Unchin_Warimasi    （運賃割増額）
    '             　：s_hassou_ymd        （発送日）
    '               顧客のパターンが標準と異なる場合は顧客、顧客の条件"000"、標準の順に検索する
    'Returnパラメータ ：0:正常
    '-1:エラー
    'その他        ：なし
    '***********************************************************************************
    Public Function Sub_Unchin_Warimasi(ByRef i_Unchin_Warimasi As Integer, _
      ByVal s_hassou_ymd As String, _
      ByVal s_ComSpcialHdlCmsPtnNum As String, _
      ByVal s_SpcialHdlCmsPtnNum As String, _
      ByVal s_SpcialHdlCmsDiv As String, _
      ByVal s_CmsCndDiv As String) As Integer
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            ' Condition codes are left-padded with zeros to seven characters, so size "60" is sent
            ' as "0000060" and "000" as "0000000". When the two patterns are equal only one read
            ' is made, so the default-condition step exists only for customer patterns.
            If s_SpcialHdlCmsPtnNum <> s_ComSpcialHdlCmsPtnNum Then
                i_rtn = Sub_Unchin_Warimasi_T030HistYpkCreditFeeMst(i_Unchin_Warimasi, s_hassou_ymd, s_SpcialHdlCmsPtnNum, s_SpcialHdlCmsDiv, s_CmsCndDiv.PadLeft(7, "0"c))
                If i_rtn < 0 Then
                    i_rtn = Sub_Unchin_Warimasi_T030HistYpkCreditFeeMst(i_Unchin_Warimasi, s_hassou_ymd, s_SpcialHdlCmsPtnNum, s_SpcialHdlCmsDiv, ("000").PadLeft(7, "0"c))
                End If
                If i_rtn < 0 Then
                    i_rtn = Sub_Unchin_Warimasi_T030HistYpkCreditFeeMst(i_Unchin_Warimasi, s_hassou_ymd, s_ComSpcialHdlCmsPtnNum, s_SpcialHdlCmsDiv, s_CmsCndDiv.PadLeft(7, "0"c))
                End If
            Else
                i_rtn = Sub_Unchin_Warimasi_T030HistYpkCreditFeeMst(i_Unchin_Warimasi, s_hassou_ymd, s_ComSpcialHdlCmsPtnNum, s_SpcialHdlCmsDiv, s_CmsCndDiv.PadLeft(7, "0"c))
            End If

            ' When no step finds a row, the fee stays 0 and -1 is returned. Sum_All ignores this
            ' code, so a missing fee simply adds nothing.
            If i_rtn < 0 Then
                i_Unchin_Warimasi = 0 '運賃割増額
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0113")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Sets pattern, fee division and condition, with the ship date as both start and end of the
    ''' validity window, reads one row, and returns its i_SpcialHdlCms as the fee. The
    ''' cash-on-delivery read uses the same table object, so each call overwrites the other's keys.
    ''' </summary>
    Public Function Sub_Unchin_Warimasi_T030HistYpkCreditFeeMst(ByRef i_Unchin_Warimasi As Integer, _
              ByVal s_hassou_ymd As String, _
              ByVal s_SpcialHdlCmsPtnNum As String, _
              ByVal s_SpcialHdlCmsDiv As String, _
              ByVal s_CmsCndDiv As String) As Integer
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            cT030HistYpkCreditFeeMst.s_SpcialHdlCmsPtnNum = s_SpcialHdlCmsPtnNum
            cT030HistYpkCreditFeeMst.s_SpcialHdlCmsDiv = s_SpcialHdlCmsDiv
            cT030HistYpkCreditFeeMst.s_CmsCndDiv = s_CmsCndDiv
            cT030HistYpkCreditFeeMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030HistYpkCreditFeeMst.s_RcdAplTmtYmd = s_hassou_ymd

            i_rtn = cT030HistYpkCreditFeeMst.SqlSelect_read()
            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If

            i_Unchin_Warimasi = cT030HistYpkCreditFeeMst.i_SpcialHdlCms '運賃割増額
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0114")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    '***********************************************************************************
    'メソッド名    ：Sub_Warimasi
    '処理名　      ：特殊取扱による割増額
    'パラメータ　　：i_Warimasi (割増額)
    'OKの場合、金額をセット
    'NGの場合、処理を抜ける
    'Returnパラメータ ：0:正常
    '-1:エラー
    'その他        ：なし
    '***********************************************************************************
    Public Function Sub_Warimasi(ByRef i_Warimasi As Integer, _
                                 ByVal s_hassou_ymd As String, _
                                 ByVal s_YpkSpcialHdlCod As String, _
                                 ByVal s_YpkSizDiv As String, _
                                 ByVal s_Unchin_PdtCod As String) As Integer
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            ' Fare product code "200" carries no surcharge, and success is returned without
            ' reading the table.
            If s_Unchin_PdtCod = "200" Then
                i_Warimasi = 0
                '正常終了
                i_rtn = 0
                Exit Try
            End If

            ' The row is chosen by special-handling code, size and date; the fare product code
            ' plays no part in the query.
            i_rtn = Sub_T050YpkXraFee_read(s_hassou_ymd, s_YpkSpcialHdlCod, s_YpkSizDiv)
            If i_rtn < 0 Then
                i_Warimasi = 0 'セットする割り増し金額
                i_rtn = -1
                Exit Try
            End If
            ' CInt rounds the stored fee to an integer, sending halves to the nearest even value.
            i_Warimasi = CInt(cT050YpkXraFee.id_YpkXraFee)    'セットする割り増し金額
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0115")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Picks the multi-lot amount for the piece count from parallel tier arrays of lower limits and
    ''' amounts, read for the pattern and product. Tiers with a lower limit of 0 are skipped. Each
    ''' tier whose limit the count reaches replaces the amount, and the first tier above the count
    ''' ends the scan. Example: limits 2, 5 and 10 with amounts 100, 200 and 300 give 200 for 6
    ''' pieces.
    ''' </summary>
    Public Function Sub_Fukusu_Waribiki(ByRef i_Waribiki_fukusu As Integer, _
                                 ByVal s_hassou_ymd As String, _
                                 ByVal s_FarPtnNum As String, _
                                 ByVal s_MltLotDscPdtCod As String, _
                                 ByVal i_yuso_kosu As Integer) As Integer
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Dim i_FukusuTmp As Integer = 0
        Dim ex_cnt As Integer = 0
        Try
            i_rtn = Sub_T030CliYpkPluraDiscntMst_read(s_hassou_ymd, s_FarPtnNum, s_MltLotDscPdtCod)
            If i_rtn < 0 Then
                i_Waribiki_fukusu = 0 '金額
                i_rtn = -1
                Exit Try
            End If
            i_FukusuTmp = 0
            For ex_cnt = 0 To cT030CliYpkPluraDiscntMst.i_LwrLmtDscAplICt.Length - 1
                If cT030CliYpkPluraDiscntMst.i_LwrLmtDscAplICt(ex_cnt) > 0 Then
                    If i_yuso_kosu >= cT030CliYpkPluraDiscntMst.i_LwrLmtDscAplICt(ex_cnt) Then
                        i_FukusuTmp = cT030CliYpkPluraDiscntMst.i_ICtDscMAt(ex_cnt)
                    ElseIf i_yuso_kosu < cT030CliYpkPluraDiscntMst.i_LwrLmtDscAplICt(ex_cnt) Then
                        Exit For
                    End If
                End If
            Next
            i_Waribiki_fukusu = i_FukusuTmp
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0116")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Builds the seven-character discount code and reads the discount fee row for it.
    ''' i_Waribiki_kin returns the row's fixed fee; i_Waribiki_unchin returns the fare minus the
    ''' fare after the row's rate. When no flag is set the built code is "0000000": both results are
    ''' 0 and -1 is returned, which Sum_All ignores.
    ''' </summary>
    Public Function Sub_Waribiki(ByRef i_Waribiki_kin As Integer, _
                                 ByRef i_Waribiki_unchin As Integer, _
                                 ByVal i_unchin As Integer, _
                                 ByVal s_hassou_ymd As String, _
                                 ByVal s_sashidashi_kbn As String, _
                                 ByVal s_yupack_oufukuwari_kbn As String, _
                                 ByVal s_yupack_suryowari_kbn As String, _
                                 ByVal s_yupack_fukusuwari_kbn As String, _
                                 ByVal s_yupack_doitsuwari_kbn As String, _
                                 ByVal s_yupack_seisakuwari_kbn As String, _
                                 ByVal i_yuso_kosu As Integer) As Integer
        '***********************************************************************************
        Dim i_YpkDscFee_amn As Integer = 0
        Dim i_rtn As Integer = 0
        Dim id_YpkDscRat As Long = 0
        Dim l_unchin As Long = 0
        Dim l_YpkDscFee_amn As Long = 0
        '
        Try
            '割引コードを作成し、割引料マスタを検索する
            '割り引き金額 適用外割引コード時は0になる
            Dim s_YpkDscPtnCod As String = "0000000"
            i_rtn = Sub_Waribiki_YpkDscPtnCod(s_YpkDscPtnCod, s_sashidashi_kbn, s_yupack_oufukuwari_kbn, s_yupack_suryowari_kbn, s_yupack_fukusuwari_kbn, s_yupack_doitsuwari_kbn, s_yupack_seisakuwari_kbn, i_yuso_kosu)
            If s_YpkDscPtnCod = "0000000" Then
                '割引対象なし
                i_Waribiki_kin = 0
                i_Waribiki_unchin = 0
                i_rtn = -1
                Exit Try
            End If
            ' A code with no row in the discount table behaves like no discount: both results are
            ' 0.
            i_rtn = Sub_T050YpkDscFee_read(s_hassou_ymd, s_YpkDscPtnCod)
            If i_rtn < 0 Then
                i_Waribiki_kin = 0
                i_Waribiki_unchin = 0
                i_rtn = -1
                Exit Try
            End If
            ' The fixed fee is returned even when the fare is 0; only the rate-based part needs a
            ' positive fare.
            i_Waribiki_kin = CInt(cT050YpkDscFee.id_YpkDscFee)
            i_YpkDscFee_amn = 0
            If i_unchin > 0 Then
                ' The rate is scaled by 100 against a base of 10000, so a stored rate of 10 gives
                ' 1000 and a factor of 9000/10000. Long arithmetic keeps the products within
                ' range.
                id_YpkDscRat = CLng(cT050YpkDscFee.id_YpkDscRat * 100)
                l_unchin = i_unchin

                ' With s_yupack_seisakuwari_kbn "0", the discounted fare is rounded half up to a
                ' multiple of 10: fare 1505 at rate 10 gives (1505 × 9000 + 50000) \ 100000 = 135,
                ' times 10 is 1350, a reduction of 155. Otherwise it is truncated: 1505 × 9000 \
                ' 10000 = 1354, a reduction of 151.
                If s_yupack_seisakuwari_kbn = "0" Then
                    l_YpkDscFee_amn = (i_unchin * (10000 - id_YpkDscRat) + 50000) \ 100000
                    l_YpkDscFee_amn = l_YpkDscFee_amn * 10
                Else
                    l_YpkDscFee_amn = (i_unchin * (10000 - id_YpkDscRat)) \ 10000
                    l_YpkDscFee_amn = l_YpkDscFee_amn
                End If

                i_YpkDscFee_amn = CInt(l_YpkDscFee_amn)
            End If
            ' The result is the amount taken off, not the discounted fare; Sum_All subtracts it
            ' from the base fare.
            i_Waribiki_unchin = i_unchin - i_YpkDscFee_amn
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0117")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Builds the discount code one character per position. The order is s_sashidashi_kbn,
    ''' s_yupack_oufukuwari_kbn, s_yupack_fukusuwari_kbn (only with two or more pieces),
    ''' s_yupack_suryowari_kbn, a fixed "0", s_yupack_doitsuwari_kbn and a fixed "0". A flag between
    ''' "1" and "9" contributes itself, anything else "0". Sender "1" plus multi-lot "1" on 3 pieces
    ''' gives "1010000".
    ''' </summary>
    Public Function Sub_Waribiki_YpkDscPtnCod(ByRef s_YpkDscPtnCod As String, ByVal s_sashidashi_kbn As String, ByVal s_yupack_oufukuwari_kbn As String, ByVal s_yupack_suryowari_kbn As String, ByVal s_yupack_fukusuwari_kbn As String, ByVal s_yupack_doitsuwari_kbn As String, ByVal s_yupack_seisakuwari_kbn As String, ByVal i_yuso_kosu As Integer) As Integer
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            '割引コード設定
            Dim s_workYpkDscPtnCod As String = ""
            '差出区分
            If s_sashidashi_kbn >= "1" And s_sashidashi_kbn <= "9" Then
                s_workYpkDscPtnCod += s_sashidashi_kbn
            Else
                s_workYpkDscPtnCod += "0"
            End If
            '往復割コード設定
            If s_yupack_oufukuwari_kbn >= "1" And s_yupack_oufukuwari_kbn <= "9" Then
                s_workYpkDscPtnCod += s_yupack_oufukuwari_kbn
            Else
                s_workYpkDscPtnCod += "0"
            End If
            '複数口割コード設定
            If s_yupack_fukusuwari_kbn >= "1" And s_yupack_fukusuwari_kbn <= "9" And i_yuso_kosu >= 2 Then
                ' The quantity-discount call in Sum_All passes 0 pieces, so this position is
                ' always "0" for that call.
                s_workYpkDscPtnCod += s_yupack_fukusuwari_kbn
            Else
                s_workYpkDscPtnCod += "0"
            End If

            '数量割コード設定
            If s_yupack_suryowari_kbn >= "1" And s_yupack_suryowari_kbn <= "9" Then
                s_workYpkDscPtnCod += s_yupack_suryowari_kbn
            Else
                s_workYpkDscPtnCod += "0"
            End If

            ' The fixed positions keep the code at seven characters, the length Sub_Waribiki
            ' compares against.
            s_workYpkDscPtnCod += "0"

            '同一口割コード設定
            If s_yupack_doitsuwari_kbn >= "1" And s_yupack_doitsuwari_kbn <= "9" Then
                s_workYpkDscPtnCod += s_yupack_doitsuwari_kbn
            Else
                s_workYpkDscPtnCod += "0"
            End If
            s_workYpkDscPtnCod += "0"
            s_YpkDscPtnCod = s_workYpkDscPtnCod
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0118")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Cash-on-delivery fee: the goods amount itself, left-padded to seven characters, is the
    ''' condition key, so 12345 is sent as "0012345". The returned code only affects Sum_All's
    ''' i_rtn, which is overwritten later.
    ''' </summary>
    Public Function Sub_Daibiki(ByRef i_Daibiki As Integer, _
                                ByVal s_hassou_ymd As String, _
                                ByVal s_SpcialHdlCmsPtnNum As String, _
                                ByVal s_SpcialHdlCmsDiv As String, _
                                ByVal i_daibiki_shinadai_kingaku As Integer) As Integer
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            Dim s_CmsCndDiv As Object
            ' Held in an Object, so the PadLeft call below is resolved at run time.
            s_CmsCndDiv = i_daibiki_shinadai_kingaku.ToString()

            i_rtn = Sub_Daibiki_T030HistYpkCreditFeeMst(i_Daibiki, s_hassou_ymd, s_SpcialHdlCmsPtnNum, s_SpcialHdlCmsDiv, s_CmsCndDiv.PadLeft(7, "0"))
            If i_rtn < 0 Then
                i_Daibiki = 0
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0119")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Same key setup as the surcharge read, but the row is fetched with SqlSelect_start instead of
    ''' SqlSelect_read; the fee is then taken from i_SpcialHdlCms.
    ''' </summary>
    Public Function Sub_Daibiki_T030HistYpkCreditFeeMst(ByRef i_Daibiki As Integer, _
              ByVal s_hassou_ymd As String, _
              ByVal s_SpcialHdlCmsPtnNum As String, _
              ByVal s_SpcialHdlCmsDiv As String, _
              ByVal s_CmsCndDiv As String) As Integer
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            cT030HistYpkCreditFeeMst.s_SpcialHdlCmsPtnNum = s_SpcialHdlCmsPtnNum
            cT030HistYpkCreditFeeMst.s_SpcialHdlCmsDiv = s_SpcialHdlCmsDiv
            cT030HistYpkCreditFeeMst.s_CmsCndDiv = s_CmsCndDiv
            cT030HistYpkCreditFeeMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030HistYpkCreditFeeMst.s_RcdAplTmtYmd = s_hassou_ymd

            i_rtn = cT030HistYpkCreditFeeMst.SqlSelect_start()
            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If

            i_Daibiki = cT030HistYpkCreditFeeMst.i_SpcialHdlCms '代引手数料
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0120")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    '***********************************************************************************
    'メソッド名    ：Sub_Stax_ritu
    '処理名　      ：消費税率
    'パラメータ　　：s_YpkTaxDiv      （料金計算消費税区分)
    'Returnパラメータ ：i_sTax_ritu   （消費税率 単位１０００倍）
    'その他        ：なし
    '***********************************************************************************
    Public Function Sub_Stax_ritu(ByVal s_YpkTaxDiv As String, ByVal id_TaxRat As Decimal) As Integer
        Dim i_sTax_ritu As Integer = 0
        Try
            '1)　料金計算消費税区分 (s_YpkTaxDiv)  により消費税率をセットする
            ' 値       		s_YpkTaxDiv       消費税率
            '1.　"00"	　→	※消費税なし
            '2.　"01"	　→	※消費税なし
            '3.　"07"	　→	※消費税なし
            '4.　"10"	　→	5%
            '5.　"20"	　→	3%
            '6.　"30"	　→	6%
            '7.　"31"	　→	7%
            '8.　"32"	　→	8%
            '9.　"33"	　→	9%
            '10. "34"   → 10%
            '11. "35"   → 11%
            '12. "36"   → 12%
            '13. "37"	 →	13%
            '14. "38"	 →	14%
            '15. "39"	 →	15%
            '16. "40"	 →	16%
            '17. "41"	 →	17%
            '18. "42"	 →	18%
            '19. "43"	 →	19%
            '20. "44"	 →	20%
            '上記にない場合は、パラメータの消費税率を適用

            Select Case s_YpkTaxDiv
                Case "00"
                    i_sTax_ritu = 0
                Case "01"
                    i_sTax_ritu = 0
                Case "07"
                    i_sTax_ritu = 0
                Case "10"
                    i_sTax_ritu = 5
                Case "20"
                    i_sTax_ritu = 3
                Case "30"
                    i_sTax_ritu = 6
                Case "31"
                    i_sTax_ritu = 7
                Case "32"
                    i_sTax_ritu = 8
                Case "33"
                    i_sTax_ritu = 9
                Case "34"
                    i_sTax_ritu = 10
                Case "35"
                    i_sTax_ritu = 11
                Case "36"
                    i_sTax_ritu = 12
                Case "37"
                    i_sTax_ritu = 13
                Case "38"
                    i_sTax_ritu = 14
                Case "39"
                    i_sTax_ritu = 15
                Case "40"
                    i_sTax_ritu = 16
                Case "41"
                    i_sTax_ritu = 17
                Case "42"
                    i_sTax_ritu = 18
                Case "43"
                    i_sTax_ritu = 19
                Case "44"
                    i_sTax_ritu = 20
                Case Else
                    i_sTax_ritu = -1
            End Select
            ' Known codes give a whole percent, scaled by 1000: "32" gives 8 and then 8000, and
            ' the three tax-free codes give 0. Any other code, blank included, falls back to the
            ' master rate, so 10 gives 10000. CInt rounds a fractional product to an integer.
            If i_sTax_ritu >= 0 Then
                'マスタの設定に基づき算定した率  単位１０００倍
                i_sTax_ritu = i_sTax_ritu * 1000
            Else
                '区分に該当しなければ、パラメータの消費税率 (単位１０００倍)
                i_sTax_ritu = CInt(id_TaxRat * 1000)
            End If
        Catch ex As System.Exception
            ' An exception yields rate 0, which makes both tax helpers return 0.
            MsgBox(ex.Message, , "例外発生0121")
            i_sTax_ritu = 0
        Finally

        End Try
        Return i_sTax_ritu
    End Function

    ''' <summary>
    ''' Tax on a tax-exclusive amount: amount × rate ÷ 100000, with the rate in percent × 1000.
    ''' Rounding code 0 adds 50000 before dividing (half up), 2 adds 99999 (up), and all others
    ''' truncate. At 8000, 1234 gives 98.72, so 99 with code 0 or 2 and 98 otherwise. Long
    ''' intermediates keep the product from overflowing.
    ''' </summary>
    Public Function Sub_Exp_Stax(ByVal i_Kin As Integer, _
                                 ByVal i_TaxMnyBknNumPrsDiv As Integer, _
                                 ByVal i_sTax_ritu As Integer) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_Exp_Stax
        '処理名　      ：税抜き金額から消費税計算
        'パラメータ　　：i_Kin                  (金額)
        '              ：i_TaxMnyBknNumPrsDiv   (消費税金額計算処理結果表示区分)
        '              ：i_sTax_ritu            (消費税率 単位１０００倍)
        'Returnパラメータ ：税抜金額に対する消費税
        'その他        ：なし
        '***********************************************************************************
        Dim wkluntyoutm As Long = 0
        Dim lnchntm As Long = 0
        Dim endkgktm As Long = 0

        Try
            ' A zero amount or zero rate returns 0 at once, so the tax-free codes never reach the
            ' division.
            If i_Kin = 0 OrElse i_sTax_ritu = 0 Then
                Return 0
            End If

            wkluntyoutm = 0
            lnchntm = i_Kin
            endkgktm = i_sTax_ritu
            Select Case i_TaxMnyBknNumPrsDiv
                ' The case labels are strings compared with an Integer; VB converts them, so codes
                ' 0 to 3 match numerically.
                Case "0"
                    '四捨五入
                    wkluntyoutm = (lnchntm * endkgktm + 50000) \ 100000
                Case "1"
                    '切捨て
                    wkluntyoutm = (lnchntm * endkgktm) \ 100000
                Case "2"
                    '切り上げ
                    wkluntyoutm = (lnchntm * endkgktm + 99999) \ 100000
                Case "3"
                    '切捨て
                    wkluntyoutm = (lnchntm * endkgktm) \ 100000
                Case Else
                    '切捨て
                    wkluntyoutm = (lnchntm * endkgktm) \ 100000
            End Select
            Sub_Exp_Stax = wkluntyoutm
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0122")
            Sub_Exp_Stax = 0
        Finally
        End Try
        Return Sub_Exp_Stax
    End Function

    ''' <summary>
    ''' Tax contained in a tax-inclusive amount: amount × rate ÷ (100000 + rate). At 8000 the
    ''' divisor is 108000, and 1000 contains 74.07. That truncates to 74 for codes 1, 3 and any
    ''' other, and rounds up to 75 for code 2.
    ''' </summary>
    Public Function Sub_Inp_Stax(ByVal i_Kin As Integer, _
                                 ByVal i_TaxMnyBknNumPrsDiv As Integer, _
                                 ByVal i_sTax_ritu As Integer) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_Inp_Stax
        '処理名　      ：税込み金額から消費税計算
        'パラメータ　　：i_Kin                  (金額)
        '              ：i_TaxMnyBknNumPrsDiv   (消費税金額計算処理結果表示区分)
        '              ：i_sTax_ritu            (消費税率 単位１０００倍)
        'Returnパラメータ ：税込金額からの消費税
        'その他        ：なし
        '***********************************************************************************
        Dim wkluntyoutm As Long = 0
        Dim lnchntm As Long = 0
        Dim endkgktm As Long = 0

        Try
            '消費税金額 ＝ 金額 × 消費税率 ÷（１ ＋ 消費税率）
            If i_Kin = 0 OrElse i_sTax_ritu = 0 Then
                Return 0
            End If

            wkluntyoutm = 0
            lnchntm = i_Kin
            endkgktm = i_sTax_ritu

            Select Case i_TaxMnyBknNumPrsDiv
                Case "0"
                    '四捨五入
                    wkluntyoutm = lnchntm * 10
                    wkluntyoutm = wkluntyoutm * endkgktm \ (endkgktm + 100000)
                    wkluntyoutm = wkluntyoutm + 5
                    wkluntyoutm = wkluntyoutm \ 10
                Case "1"
                    '切捨て
                    wkluntyoutm = lnchntm * endkgktm \ (endkgktm + 100000)
                Case "2"
                    '切り上げ
                    wkluntyoutm = lnchntm * endkgktm
                    ' Adding the divisor minus 1 before dividing rounds any remainder up.
                    wkluntyoutm = wkluntyoutm + (endkgktm + 100000) - 1
                    wkluntyoutm = wkluntyoutm \ (endkgktm + 100000)
                Case "3"
                    '切捨て
                    wkluntyoutm = lnchntm * endkgktm \ (endkgktm + 100000)
                Case Else
                    '切捨て
                    wkluntyoutm = lnchntm * endkgktm \ (endkgktm + 100000)
            End Select
            Sub_Inp_Stax = wkluntyoutm
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0123")
            Sub_Inp_Stax = 0
        Finally
        End Try
        Return Sub_Inp_Stax
    End Function


    ''' <summary>
    ''' Loads and caches every master value Sum_All needs. Bulk selections run only when the date
    ''' changes. Single reads then fill the s_Com_, s_Kok_, payment, tax rate, zone and product
    ''' fields, each guarded by the keys it depends on. A failing step returns its own code between
    ''' -101 and -120, or -1 on an exception, and the s_Blk_ keys keep their old values so the next
    ''' call retries.
    ''' </summary>
    Public Function Sub_Mast_select(ByVal s_hassou_ymd As String, _
                                    ByVal s_EntCod As String, _
                                    ByVal s_BEsCod As String, _
                                    ByVal s_Dep001Cod As String, _
                                    ByVal s_Dep002Cod As String, _
                                    ByVal s_sashidashi_ken_jis As String, _
                                    ByVal s_sashidashi_shiku_jis As String, _
                                    ByVal s_todoke_jis_cd As String, _
                                    ByVal s_kamotsushohin_cd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_Mast_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        '              ：s_EntCod          (エンタープライズコード)
        '              ：s_BEsCod          (ベースコード)
        '              ：s_Dep001Cod       (出荷場所)
        '              ：s_Dep002Cod       (出荷時所属コード)
        '              ：s_todoke_jis_cd   (届先住所JISコード)
        'Returnパラメータ ：0:正常
        '負:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            ' These eleven bulk selections share one condition and run in a fixed order. Each
            ' stores its result in the table's i_Select_sw, and the first failure aborts. They run
            ' before the keyed reads below, which use the same objects.
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT030CmnYpkFareCalcMst9.i_Select_sw = Sub_T030CmnYpkFareCalcMst9_select(s_hassou_ymd)
                If cT030CmnYpkFareCalcMst9.i_Select_sw < 0 Then
                    i_rtn = -101
                    Exit Try
                End If
            End If
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT030CmnYpkFareCalcMst.i_Select_sw = Sub_T030CmnYpkFareCalcMst_select(s_hassou_ymd)
                If cT030CmnYpkFareCalcMst.i_Select_sw < 0 Then
                    i_rtn = -102
                    Exit Try
                End If
            End If
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT030CmnDefpayCstmerMst.i_Select_sw = Sub_T030CmnDefpayCstmerMst_select(s_hassou_ymd)
                If cT030CmnDefpayCstmerMst.i_Select_sw < 0 Then
                    i_rtn = -103
                    Exit Try
                End If
            End If
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT030CmnSpayCstmerMst.i_Select_sw = Sub_T030CmnSpayCstmerMst_select(s_hassou_ymd)
                If cT030CmnSpayCstmerMst.i_Select_sw < 0 Then
                    i_rtn = -104
                    Exit Try
                End If
            End If
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT021ExciseRate.i_Select_sw = Sub_T021ExciseRate_select(s_hassou_ymd)
                If cT021ExciseRate.i_Select_sw < 0 Then
                    i_rtn = -105
                    Exit Try
                End If
            End If
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT021Area.i_Select_sw = Sub_T021Area_select(s_hassou_ymd)
                If cT021Area.i_Select_sw < 0 Then
                    i_rtn = -106
                    Exit Try
                End If
            End If
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT050YpkCgoPdt.i_Select_sw = Sub_T050YpkCgoPdt_select(s_hassou_ymd)
                If cT050YpkCgoPdt.i_Select_sw < 0 Then
                    i_rtn = -107
                    Exit Try
                End If
            End If
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT030HistYpkCreditFeeMst.i_Select_sw = Sub_T030HistYpkCreditFeeMst_select(s_hassou_ymd)
                If cT030HistYpkCreditFeeMst.i_Select_sw < 0 Then
                    i_rtn = -108
                    Exit Try
                End If
            End If
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT050YpkXraFee.i_Select_sw = Sub_T050YpkXraFee_select(s_hassou_ymd)
                If cT050YpkXraFee.i_Select_sw < 0 Then
                    i_rtn = -109
                    Exit Try
                End If
            End If
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT030CliYpkPluraDiscntMst.i_Select_sw = Sub_T030CliYpkPluraDiscntMst_select(s_hassou_ymd)
                If cT030CliYpkPluraDiscntMst.i_Select_sw < 0 Then
                    i_rtn = -110
                    Exit Try
                End If
            End If
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                'マスタの読込
                cT050YpkDscFee.i_Select_sw = Sub_T050YpkDscFee_select(s_hassou_ymd)
                If cT050YpkDscFee.i_Select_sw < 0 Then
                    i_rtn = -111
                    Exit Try
                End If
            End If

            'ヤマトの標準取得
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                ' Standard settings depend only on the date, so a new customer does not reload
                ' them.
                i_rtn = Sub_T030CmnYpkFareCalcMst9_get(s_hassou_ymd)
                If i_rtn < 0 Then
                    i_rtn = -112
                    Exit Try
                End If
                s_Com_FarPtnNum = cT030CmnYpkFareCalcMst9.s_FarPtnNum
                s_Com_SpcialHdlCmsPtnNum = cT030CmnYpkFareCalcMst9.s_SpcialHdlCmsPtnNum
                s_Com_YpkTaxDiv = cT030CmnYpkFareCalcMst9.s_YpkTaxDiv
                s_Com_TaxMnyTaxIncTaxExlPrsDiv = cT030CmnYpkFareCalcMst9.s_TaxMnyTaxIncTaxExlPrsDiv
                i_Com_TaxMnyBknNumPrsDiv = cT030CmnYpkFareCalcMst9.i_TaxMnyBknNumPrsDiv
            End If

            '顧客の標準取得
            If s_hassou_ymd <> s_Blk_hassou_ymd Or
                s_EntCod <> s_Blk_EntCod Or
                s_BEsCod <> s_Blk_BEsCod Or
                s_Dep001Cod <> s_Blk_Dep001Cod Or
                s_Dep002Cod <> s_Blk_Dep002Cod Then
                ' Customer settings depend on the date and all four customer codes; a changed
                ' department code alone reloads them.
                i_rtn = Sub_T030CmnYpkFareCalcMst_get(s_hassou_ymd, s_EntCod, s_BEsCod, s_Dep001Cod, s_Dep002Cod)
                If i_rtn < 0 Then
                    i_rtn = -113
                    Exit Try
                End If
                s_Kok_FarPtnNum = cT030CmnYpkFareCalcMst.s_FarPtnNum
                s_Kok_SpcialHdlCmsPtnNum = cT030CmnYpkFareCalcMst.s_SpcialHdlCmsPtnNum
                s_Kok_YpkTaxDiv = cT030CmnYpkFareCalcMst.s_YpkTaxDiv
                s_Kok_TaxMnyTaxIncTaxExlPrsDiv = cT030CmnYpkFareCalcMst.s_TaxMnyTaxIncTaxExlPrsDiv
                i_Kok_TaxMnyBknNumPrsDiv = cT030CmnYpkFareCalcMst.i_TaxMnyBknNumPrsDiv
                ' An Integer compared with "3": VB converts the string, so only rounding code 3
                ' keeps truncation for the fee tax, and every other code rounds half up.
                If i_Kok_TaxMnyBknNumPrsDiv <> "3" Then
                    i_Daibiki_TaxMnyBknNumPrsDiv = "0"
                Else
                    i_Daibiki_TaxMnyBknNumPrsDiv = "3"
                End If
            End If

            ' Payment terms depend on date, enterprise and base only, not on the department codes.
            If s_hassou_ymd <> s_Blk_hassou_ymd Or
                    s_EntCod <> s_Blk_EntCod Or
                    s_BEsCod <> s_Blk_BEsCod Then

                i_rtn = Sub_T030CmnDefpayCstmerMst_get(s_hassou_ymd, s_EntCod, s_BEsCod)

                If i_rtn >= 0 Then
                    ' Any of the three flags at "1" or above, compared as strings, rejects the
                    ' deferred-payment row with -114. The code is not returned; it sends the
                    ' lookup on to the other payer table.
                    If cT030CmnDefpayCstmerMst.s_UnclltBEsTrdHltFlg >= "1" Or _
                             cT030CmnDefpayCstmerMst.s_CdtExsBEsTrdHltFlg >= "1" Or _
                             cT030CmnDefpayCstmerMst.s_DPyDisAgrFlg >= "1" Then
                        i_rtn = -114
                    End If
                End If

                If i_rtn >= 0 Then
                    s_Kok_PodCrcUtlFlg = cT030CmnDefpayCstmerMst.s_PodCrcUtlFlg
                    s_Kok_PodCrcCndDiv = cT030CmnDefpayCstmerMst.s_PodCrcCndDiv
                    s_Kok_PodCrcCotDiv = cT030CmnDefpayCstmerMst.s_PodCrcCotDiv
                    s_Kok_PodMnyTrfMtdDiv = cT030CmnDefpayCstmerMst.s_PodMnyTrfMtdDiv
                Else
                    ' Fallback read. If it fails too, the four terms are blanked, which suppresses
                    ' the cash-on-delivery fee in Sum_All. Its negative code is discarded, because
                    ' the method sets 0 at the end.
                    i_rtn = Sub_T030CmnSpayCstmerMst_get(s_hassou_ymd, s_EntCod, s_BEsCod)
                    If i_rtn < 0 Then
                        s_Kok_PodCrcUtlFlg = ""
                        s_Kok_PodCrcCndDiv = ""
                        s_Kok_PodCrcCotDiv = ""
                        s_Kok_PodMnyTrfMtdDiv = ""
                    Else
                        s_Kok_PodCrcUtlFlg = cT030CmnSpayCstmerMst.s_PodCrcUtlFlg
                        s_Kok_PodCrcCndDiv = cT030CmnSpayCstmerMst.s_PodCrcCndDiv
                        s_Kok_PodCrcCotDiv = cT030CmnSpayCstmerMst.s_PodCrcCotDiv
                        s_Kok_PodMnyTrfMtdDiv = cT030CmnSpayCstmerMst.s_PodMnyTrfMtdDiv
                    End If
                End If
            End If

            '消費税データ読込み
            'データ検索 前回より実行日付が異なる場合、再度読込みを行う。
            If s_hassou_ymd <> s_Blk_hassou_ymd Then
                i_rtn = Sub_T021ExciseRate_read(s_hassou_ymd)
                If i_rtn < 0 Then
                    i_rtn = -115
                    Exit Try
                End If

                ' Rates below 1 are treated as fractions and multiplied by 100, so 0.08 becomes 8
                ' while a stored 8 stays 8.
                If cT021ExciseRate.id_CspTaxRat < 1 Then
                    id_Mst_CspTaxRat = cT021ExciseRate.id_CspTaxRat * 100
                Else
                    id_Mst_CspTaxRat = cT021ExciseRate.id_CspTaxRat
                End If
            End If

            '発送地域３帯データ取得
            If s_hassou_ymd <> s_Blk_hassou_ymd Or
                s_sashidashi_ken_jis <> s_Blk_sashidashi_ken_jis Or
                s_sashidashi_shiku_jis <> s_Blk_sashidashi_shiku_jis Then

                ' The sender area depends on the date and both sender JIS parts. Sub_T021Area_get
                ' retries with city code "000" when the exact pair is missing.
                i_rtn = Sub_T021Area_get(s_hassou_ymd, s_sashidashi_ken_jis, s_sashidashi_shiku_jis)
                If i_rtn < 0 Then
                    i_rtn = -116
                    Exit Try
                End If
                s_Mst_H_ZneAllPfcCod = cT021Area.s_ZneAllPfcCod
                s_Mst_H_ZneZn2Cod = cT021Area.s_ZneZn2Cod
            End If

            'ヤマト標準運賃マスタ取得
            If s_hassou_ymd <> s_Blk_hassou_ymd Or
                s_Mst_H_ZneAllPfcCod <> s_Blk_H_ZneAllPfcCod Or
                s_Mst_H_ZneZn2Cod <> s_Blk_H_ZneZn2Cod Then
                ' The standard fare table is reselected when the date or either sender zone
                ' differs from the cached ones. A new sender address in the same zones reuses the
                ' earlier selection.
                i_rtn = Sub_T030CliYpkFareMst9_select(s_hassou_ymd, s_Com_FarPtnNum, s_Mst_H_ZneAllPfcCod, s_Mst_H_ZneZn2Cod)
                If i_rtn < 0 Then
                    i_rtn = -117
                    Exit Try
                End If
            End If

            '顧客別運賃マスタ取得
            If s_Kok_FarPtnNum <> s_Com_FarPtnNum Then
                ' The contract fare selection is skipped when the customer uses the standard
                ' pattern, matching i_kok_kbn 0 in Sum_All. Otherwise it also reloads when the
                ' customer's pattern changes.
                If s_hassou_ymd <> s_Blk_hassou_ymd Or
                            s_Kok_FarPtnNum <> s_Blk_FarPtnNum Or
                            s_Mst_H_ZneAllPfcCod <> s_Blk_H_ZneAllPfcCod Or
                            s_Mst_H_ZneZn2Cod <> s_Blk_H_ZneZn2Cod Then
                    i_rtn = Sub_T030CliYpkFareMst_select(s_hassou_ymd, s_Kok_FarPtnNum, s_Mst_H_ZneAllPfcCod, s_Mst_H_ZneZn2Cod)
                    If i_rtn < 0 Then
                        i_rtn = -118
                        Exit Try
                    End If
                End If
            End If

            '貨物商品コードの読込
            If s_hassou_ymd <> s_Blk_hassou_ymd Or
                s_kamotsushohin_cd <> s_Blk_kamotsushohin_cd Then

                i_rtn = Sub_T050YpkCgoPdt_get(s_hassou_ymd, s_kamotsushohin_cd)
                If i_rtn < 0 Then
                    i_rtn = -119
                    Exit Try
                End If
                ' The cargo product row supplies the five contract product codes, the standard
                ' product code and the multi-lot code.
                s_Mst_RlvFeePdtCod = cT050YpkCgoPdt.s_RlvFeePdtCod
                s_Mst_StdFeePdtCod = cT050YpkCgoPdt.s_StdFeePdtCod
                s_Mst_MltLotDscPdtCod = cT050YpkCgoPdt.s_MltLotDscPdtCod
            End If

            '届先住所より地域読込(JIS)
            If s_hassou_ymd <> s_Blk_hassou_ymd Or
                s_todoke_jis_cd <> s_Blk_todoke_jis_cd Then
                ' The destination area uses the first two characters and the next three of the
                ' padded destination JIS code. Afterwards cT021Area holds the destination row; the
                ' sender zones were already copied into fields above.
                i_rtn = Sub_T021Area_get(s_hassou_ymd, s_todoke_jis_cd.Substring(0, 2), s_todoke_jis_cd.Substring(2, 3))
                If i_rtn < 0 Then
                    i_rtn = -120
                    Exit Try
                End If
                s_Mst_C_ZneAllPfcCod = cT021Area.s_ZneAllPfcCod
                s_Mst_C_ZneZn2Cod = cT021Area.s_ZneZn2Cod
            End If

            'ブレークデータの更新
            s_Blk_hassou_ymd = s_hassou_ymd
            s_Blk_EntCod = s_EntCod
            s_Blk_BEsCod = s_BEsCod
            s_Blk_Dep001Cod = s_Dep001Cod
            s_Blk_Dep002Cod = s_Dep002Cod
            s_Blk_sashidashi_ken_jis = s_sashidashi_ken_jis
            s_Blk_sashidashi_shiku_jis = s_sashidashi_shiku_jis
            s_Blk_FarPtnNum = s_Kok_FarPtnNum
            s_Blk_H_ZneAllPfcCod = s_Mst_H_ZneAllPfcCod
            s_Blk_H_ZneZn2Cod = s_Mst_H_ZneZn2Cod
            s_Blk_kamotsushohin_cd = s_kamotsushohin_cd
            s_Blk_todoke_jis_cd = s_todoke_jis_cd

            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0124")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Bulk selection of the standard fare settings for the date, using the fixed customer key
    ''' values set below; Sub_T030CmnYpkFareCalcMst9_get reads a row with the same keys.
    ''' </summary>
    Public Function Sub_T030CmnYpkFareCalcMst9_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CmnYpkFareCalcMst9_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            'マスタの読込
            cT030CmnYpkFareCalcMst9.s_EntCod = "0000000000"
            cT030CmnYpkFareCalcMst9.s_BEsCod = "000000"
            cT030CmnYpkFareCalcMst9.s_Dep001Cod = "0000000000"
            cT030CmnYpkFareCalcMst9.s_Dep002Cod = "000000"
            cT030CmnYpkFareCalcMst9.s_RcdAplSttYmd = s_hassou_ymd
            cT030CmnYpkFareCalcMst9.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CmnYpkFareCalcMst9.SqlSelect()
            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0125")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Reads the standard settings row. The caller copies its pattern numbers, tax division and
    ''' rounding code into the s_Com_ fields.
    ''' </summary>
    Public Function Sub_T030CmnYpkFareCalcMst9_get(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CmnYpkFareCalcMst9_get
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            'マスタの読込
            cT030CmnYpkFareCalcMst9.s_EntCod = "0000000000"
            cT030CmnYpkFareCalcMst9.s_BEsCod = "000000"
            cT030CmnYpkFareCalcMst9.s_Dep001Cod = "0000000000"
            cT030CmnYpkFareCalcMst9.s_Dep002Cod = "000000"
            cT030CmnYpkFareCalcMst9.s_RcdAplSttYmd = s_hassou_ymd
            cT030CmnYpkFareCalcMst9.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CmnYpkFareCalcMst9.SqlSelect_read()
            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0126")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Bulk selection for the date only; Sub_T030CmnYpkFareCalcMst_get sets the customer keys
    ''' later.
    ''' </summary>
    Public Function Sub_T030CmnYpkFareCalcMst_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CmnYpkFareCalcMst_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            'マスタの読込
            cT030CmnYpkFareCalcMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030CmnYpkFareCalcMst.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CmnYpkFareCalcMst.SqlSelect()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0127")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Reads the customer's fare calculation row by all four codes and the date; Sub_Mast_select
    ''' copies its fields into the s_Kok_ fields.
    ''' </summary>
    Public Function Sub_T030CmnYpkFareCalcMst_get(ByVal s_hassou_ymd As String, _
                                           ByVal s_EntCod As String, _
                                           ByVal s_BEsCod As String, _
                                           ByVal s_Dep001Cod As String, _
                                           ByVal s_Dep002Cod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CmnYpkFareCalcMst_get
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        '              ：s_EntCod          (エンタープライズコード)
        '              ：s_BEsCod          (ベースコード)
        '              ：s_Dep001Cod       (出荷場所)
        '              ：s_Dep002Cod       (出荷時所属コード)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            'マスタの読込
            cT030CmnYpkFareCalcMst.s_EntCod = s_EntCod
            cT030CmnYpkFareCalcMst.s_BEsCod = s_BEsCod
            cT030CmnYpkFareCalcMst.s_Dep001Cod = s_Dep001Cod
            cT030CmnYpkFareCalcMst.s_Dep002Cod = s_Dep002Cod
            cT030CmnYpkFareCalcMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030CmnYpkFareCalcMst.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CmnYpkFareCalcMst.SqlSelect_read()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0128")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function
    ''' <summary>
    ''' Date-only bulk selection of deferred-payment customer data.
    ''' </summary>
    Public Function Sub_T030CmnDefpayCstmerMst_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CmnDefpayCstmerMst_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            'マスタの読込
            cT030CmnDefpayCstmerMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030CmnDefpayCstmerMst.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CmnDefpayCstmerMst.SqlSelect()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0129")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function
    ''' <summary>
    ''' Keyed read by enterprise, base and date. The caller checks its three flags before taking the
    ''' payment terms.
    ''' </summary>
    Public Function Sub_T030CmnDefpayCstmerMst_get(ByVal s_hassou_ymd As String, _
                                                   ByVal s_EntCod As String, _
                                                   ByVal s_BEsCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CmnDefpayCstmerMst_get
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        '              ：s_EntCod          (エンタープライズコード)
        '              ：s_BEsCod          (ベースコード)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            'マスタの読込

            cT030CmnDefpayCstmerMst.s_EntCod = s_EntCod
            cT030CmnDefpayCstmerMst.s_BEsCod = s_BEsCod
            cT030CmnDefpayCstmerMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030CmnDefpayCstmerMst.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CmnDefpayCstmerMst.SqlSelect_read()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If

            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0130")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function
    ''' <summary>
    ''' Date-only bulk selection of the fallback payer table.
    ''' </summary>
    Public Function Sub_T030CmnSpayCstmerMst_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CmnSpayCstmerMst_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            'マスタの読込
            cT030CmnSpayCstmerMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030CmnSpayCstmerMst.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CmnSpayCstmerMst.SqlSelect()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0131")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function
    ''' <summary>
    ''' Keyed read used only when the deferred-payment row is missing or rejected.
    ''' </summary>
    Public Function Sub_T030CmnSpayCstmerMst_get(ByVal s_hassou_ymd As String, _
                                                   ByVal s_EntCod As String, _
                                                   ByVal s_BEsCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CmnSpayCstmerMst_get
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        '              ：s_EntCod          (エンタープライズコード)
        '              ：s_BEsCod          (ベースコード)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            'マスタの読込

            cT030CmnSpayCstmerMst.s_EntCod = s_EntCod
            cT030CmnSpayCstmerMst.s_BEsCod = s_BEsCod
            cT030CmnSpayCstmerMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030CmnSpayCstmerMst.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CmnSpayCstmerMst.SqlSelect_read()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If

            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0132")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Date-only bulk selection of tax rate rows.
    ''' </summary>
    Public Function Sub_T021ExciseRate_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T021ExciseRate_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            'マスタの読込
            cT021ExciseRate.s_RcdAplSttYmd = s_hassou_ymd
            cT021ExciseRate.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT021ExciseRate.SqlSelect()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0133")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Reads the tax rate valid on the date. Sub_Mast_select converts id_CspTaxRat to a percent
    ''' afterwards.
    ''' </summary>
    Public Function Sub_T021ExciseRate_read(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T021ExciseRate_read
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            cT021ExciseRate.s_RcdAplSttYmd = s_hassou_ymd
            cT021ExciseRate.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT021ExciseRate.SqlSelect_read()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0134")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Date-only bulk selection of area rows.
    ''' </summary>
    Public Function Sub_T021Area_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T021Area_select
        'パラメータ　  ：s_hassou_ymd          (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            cT021Area.s_RcdAplSttYmd = s_hassou_ymd
            cT021Area.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT021Area.SqlSelect()
            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0135")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function
    ''' <summary>
    ''' Reads the zone codes for a prefecture and city code pair, retrying with city code "000" on
    ''' the same prefecture when missing. It serves both the sender and the destination lookup, so
    ''' the object's fields reflect whichever ran last.
    ''' </summary>
    Public Function Sub_T021Area_get(ByVal s_hassou_ymd As String, _
                                     ByVal s_sashidashi_ken_jis As String, _
                                     ByVal s_sashidashi_shiku_jis As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T021Area_get
        'パラメータ　  ：s_hassou_ymd          (実行期日)
        '              ：s_sashidashi_ken_jis  (県コード)
        '              ：s_sashidashi_shiku_jis(市区町村コード)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            i_rtn = 0
            cT021Area.s_AllPfcCod = s_sashidashi_ken_jis
            cT021Area.s_CtyDivWadTwnVlgCod = s_sashidashi_shiku_jis
            cT021Area.s_RcdAplSttYmd = s_hassou_ymd
            cT021Area.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT021Area.SqlSelect_read()
            If i_rtn < 0 Then
                ' The fallback changes only the city key on the object; the prefecture key and
                ' dates from the first attempt are reused.
                cT021Area.s_CtyDivWadTwnVlgCod = "000"
                i_rtn = cT021Area.SqlSelect_read()
            End If
            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If

            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0136")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Date-only bulk selection of cargo product rows.
    ''' </summary>
    Public Function Sub_T050YpkCgoPdt_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T050YpkCgoPdt_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            'マスタの読込

            cT050YpkCgoPdt.s_RcdAplSttYmd = s_hassou_ymd
            cT050YpkCgoPdt.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT050YpkCgoPdt.SqlSelect()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0137")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function
    ''' <summary>
    ''' Reads one cargo product by its code for the date.
    ''' </summary>
    Public Function Sub_T050YpkCgoPdt_get(ByVal s_hassou_ymd As String, ByVal s_kamotsushohin_cd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T050YpkCgoPdt_get
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        '              ：s_kamotsushohin_cd(貨物商品コード)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            i_rtn = 0

            'マスタの読込
            cT050YpkCgoPdt.s_RcdAplSttYmd = s_hassou_ymd
            cT050YpkCgoPdt.s_RcdAplTmtYmd = s_hassou_ymd
            cT050YpkCgoPdt.s_YpkCgoPdtCod = s_kamotsushohin_cd
            i_rtn = cT050YpkCgoPdt.SqlSelect_read()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0138")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function
    ''' <summary>
    ''' Selects the standard fare rows for one pattern and pair of sender zone codes, storing the
    ''' result in i_Select_sw. Sub_T030CliYpkFareMst9_read later narrows by product, size, regions
    ''' and JIS code.
    ''' </summary>
    Public Function Sub_T030CliYpkFareMst9_select(ByVal s_hassou_ymd As String, _
                                                 ByVal s_FarPtnNum As String, _
                                                 ByVal s_ZneAllPfcCod As String, _
                                                 ByVal s_ZneZn2Cod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CliYpkFareMst9_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            i_rtn = 0

            'マスタの読込
            cT030CliYpkFareMst9.s_FarPtnNum = s_FarPtnNum
            cT030CliYpkFareMst9.s_ZneAllPfcCod = s_ZneAllPfcCod
            cT030CliYpkFareMst9.s_ZneZn2Cod = s_ZneZn2Cod
            cT030CliYpkFareMst9.s_RcdAplSttYmd = s_hassou_ymd
            cT030CliYpkFareMst9.s_RcdAplTmtYmd = s_hassou_ymd
            cT030CliYpkFareMst9.i_Select_sw = cT030CliYpkFareMst9.SqlSelect()

            If cT030CliYpkFareMst9.i_Select_sw < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0139")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function
    ''' <summary>
    ''' One keyed fare read. As in every read here, the ship date is both the start and the end of
    ''' the validity window.
    ''' </summary>
    Public Function Sub_T030CliYpkFareMst9_read(ByVal s_hassou_ymd As String, _
                                                ByVal s_FarPtnNum As String, _
                                                ByVal s_PdtCod As String, _
                                                ByVal s_YpkSizDiv As String, _
                                                ByVal s_DptRgnCod As String, _
                                                ByVal s_ArvRgnCod As String, _
                                                ByVal s_AvlJisCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CliYpkFareMst9_read
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            'マスタの読込
            cT030CliYpkFareMst9.s_FarPtnNum = s_FarPtnNum
            cT030CliYpkFareMst9.s_PdtCod = s_PdtCod
            cT030CliYpkFareMst9.s_YpkSizDiv = s_YpkSizDiv
            cT030CliYpkFareMst9.s_DptRgnCod = s_DptRgnCod
            cT030CliYpkFareMst9.s_ArvRgnCod = s_ArvRgnCod
            cT030CliYpkFareMst9.s_AvlJisCod = s_AvlJisCod
            cT030CliYpkFareMst9.s_RcdAplSttYmd = s_hassou_ymd
            cT030CliYpkFareMst9.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CliYpkFareMst9.SqlSelect_read()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0140")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Contract counterpart of Sub_T030CliYpkFareMst9_select, working on the customer fare table
    ''' object.
    ''' </summary>
    Public Function Sub_T030CliYpkFareMst_select(ByVal s_hassou_ymd As String, _
                                                 ByVal s_FarPtnNum As String, _
                                                 ByVal s_ZneAllPfcCod As String, _
                                                 ByVal s_ZneZn2Cod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CliYpkFareMst_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            'マスタの読込
            cT030CliYpkFareMst.s_FarPtnNum = s_FarPtnNum
            cT030CliYpkFareMst.s_ZneAllPfcCod = s_ZneAllPfcCod
            cT030CliYpkFareMst.s_ZneZn2Cod = s_ZneZn2Cod
            cT030CliYpkFareMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030CliYpkFareMst.s_RcdAplTmtYmd = s_hassou_ymd
            cT030CliYpkFareMst.i_Select_sw = cT030CliYpkFareMst.SqlSelect()

            If cT030CliYpkFareMst.i_Select_sw < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0141")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function
    ''' <summary>
    ''' Contract counterpart of the keyed standard fare read.
    ''' </summary>
    Public Function Sub_T030CliYpkFareMst_read(ByVal s_hassou_ymd As String, _
                                                ByVal s_FarPtnNum As String, _
                                                ByVal s_PdtCod As String, _
                                                ByVal s_YpkSizDiv As String, _
                                                ByVal s_DptRgnCod As String, _
                                                ByVal s_ArvRgnCod As String, _
                                                ByVal s_AvlJisCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CliYpkFareMst_read
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            'マスタの読込
            cT030CliYpkFareMst.s_FarPtnNum = s_FarPtnNum
            cT030CliYpkFareMst.s_PdtCod = s_PdtCod
            cT030CliYpkFareMst.s_YpkSizDiv = s_YpkSizDiv
            cT030CliYpkFareMst.s_DptRgnCod = s_DptRgnCod
            cT030CliYpkFareMst.s_ArvRgnCod = s_ArvRgnCod
            cT030CliYpkFareMst.s_AvlJisCod = s_AvlJisCod
            cT030CliYpkFareMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030CliYpkFareMst.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CliYpkFareMst.SqlSelect_read()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0142")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Date-only bulk selection of special-handling fee rows, used for the fare fees and the
    ''' cash-on-delivery fee alike.
    ''' </summary>
    Public Function Sub_T030HistYpkCreditFeeMst_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030HistYpkCreditFeeMst_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            'マスタの読込
            cT030HistYpkCreditFeeMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030HistYpkCreditFeeMst.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030HistYpkCreditFeeMst.SqlSelect()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0143")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    Public Function Sub_T050YpkXraFee_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T050YpkXraFee_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:例外エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            'マスタの読込
            cT050YpkXraFee.s_RcdAplSttYmd = s_hassou_ymd
            cT050YpkXraFee.s_RcdAplTmtYmd = s_hassou_ymd
            ' The SqlSelect result is overwritten with 0, so only an exception makes this return a
            ' negative value.
            i_rtn = cT050YpkXraFee.SqlSelect()
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0144")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Reads the surcharge for one special-handling code and size.
    ''' </summary>
    Public Function Sub_T050YpkXraFee_read(ByVal s_hassou_ymd As String, _
                                           ByVal s_YpkSpcialHdlCod As String, _
                                           ByVal s_YpkSizDiv As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T050YpkXraFee_read
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            'マスタの読込

            cT050YpkXraFee.s_YpkSpcialHdlCod = s_YpkSpcialHdlCod
            cT050YpkXraFee.s_YpkSizDiv = s_YpkSizDiv
            cT050YpkXraFee.s_RcdAplSttYmd = s_hassou_ymd
            cT050YpkXraFee.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT050YpkXraFee.SqlSelect_read()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0145")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Date-only bulk selection of multi-lot discount rows.
    ''' </summary>
    Public Function Sub_T030CliYpkPluraDiscntMst_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CliYpkPluraDiscntMst_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            'マスタの読込
            cT030CliYpkPluraDiscntMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030CliYpkPluraDiscntMst.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT030CliYpkPluraDiscntMst.SqlSelect()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0146")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    ''' <summary>
    ''' Reads the tier arrays for a pattern and multi-lot product code, which Sub_Fukusu_Waribiki
    ''' then scans.
    ''' </summary>
    Public Function Sub_T030CliYpkPluraDiscntMst_read(ByVal s_hassou_ymd As String, _
                            ByVal s_FarPtnNum As String, _
                            ByVal s_PdtCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T030CliYpkPluraDiscntMst_read
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            'マスタの読込
            cT030CliYpkPluraDiscntMst.s_FarPtnNum = s_FarPtnNum
            cT030CliYpkPluraDiscntMst.s_PdtCod = s_PdtCod
            cT030CliYpkPluraDiscntMst.s_RcdAplSttYmd = s_hassou_ymd
            cT030CliYpkPluraDiscntMst.s_RcdAplTmtYmd = s_hassou_ymd

            i_rtn = cT030CliYpkPluraDiscntMst.SqlSelect_read()


            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0147")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    Public Function Sub_T050YpkDscFee_select(ByVal s_hassou_ymd As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T050YpkDscFee_select
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:例外エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0

        Try
            'マスタの読込
            cT050YpkDscFee.s_RcdAplSttYmd = s_hassou_ymd
            cT050YpkDscFee.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT050YpkDscFee.SqlSelect()
            ' As with the surcharge table, the selection result is replaced by 0.
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0148")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function
    ''' <summary>
    ''' Reads the fixed fee and rate for one discount code.
    ''' </summary>
    Public Function Sub_T050YpkDscFee_read(ByVal s_hassou_ymd As String, _
                                            ByVal s_YpkDscPtnCod As String) As Integer
        '***********************************************************************************
        'メソッド名    ：Sub_T050YpkDscFee_read
        'パラメータ　  ：s_hassou_ymd      (実行期日)
        'Returnパラメータ ：0:正常
        '-1:エラー
        'その他        ：なし
        '***********************************************************************************
        Dim i_rtn As Integer = 0
        Try
            'マスタの読込

            cT050YpkDscFee.s_YpkDscPtnCod = s_YpkDscPtnCod
            cT050YpkDscFee.s_RcdAplSttYmd = s_hassou_ymd
            cT050YpkDscFee.s_RcdAplTmtYmd = s_hassou_ymd
            i_rtn = cT050YpkDscFee.SqlSelect_read()

            If i_rtn < 0 Then
                i_rtn = -1
                Exit Try
            End If
            i_rtn = 0
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0149")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

    '***********************************************************************************
    'クラス名      ：cPAKSUM
    '処理名　      ：ファイナル処理
    '機能概要　    ：オブジェクトのクローズ
    'パラメータ　  ：なし
    'Returnパラメータ ：0:正常
    '-1:例外エラー
    'その他        ：なし
    '***********************************************************************************
    Public Function FIN() As Integer
        ' Everything is released through close. Afterwards the table fields are Nothing, so a
        ' later Sum fails inside its handler and returns -1.
        Dim i_rtn As Integer = 0
        Try
            i_rtn = close()
        Catch ex As System.Exception
            MsgBox(ex.Message, , "例外発生0150")
            i_rtn = -1 '例外エラー
        Finally

        End Try
        Return i_rtn
    End Function

End Class
End Namespace
