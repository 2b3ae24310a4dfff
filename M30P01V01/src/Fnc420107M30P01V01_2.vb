''' <summary>機能サービスプログラム</summary>
Public Class Fnc420107M30P01V01_2

    ''' <summary>
    ''' The form whose controls every method here reads and changes. It is set only by the
    ''' constructor and is never checked for Nothing, so constructing with Nothing makes any later
    ''' method call throw a NullReferenceException.
    ''' </summary>
    Private m_form As Frm420107M30P01V01_2

    Public Sub New(ByVal argForm As Frm420107M30P01V01_2)
        ' Only the reference is kept. No control is touched until SetGroupStatus or
        ' SetTemplateViewFont is called.
        m_form = argForm
    End Sub

    Public Sub SetControlStatus(ByVal ProcessMode As Integer)
    End Sub

    ''' <summary>
    ''' グループの使用可否を設定する
    ''' </summary>
    Public Sub SetGroupStatus(ByVal argGroup As Integer)
        ' Group 1 is the template-choosing state and group 2 the editing state. There is no Case
        ' Else, so any other value, such as 0 or 3, leaves every control exactly as it was.
        Select Case argGroup
            Case 1  '新規登録・・・
                m_form.cmbTemplate.Enabled = True
                m_form.btnNewTemplate.Enabled = True
                ' Focus comes after the Enabled assignment on the line above because a disabled
                ' control cannot take focus.
                m_form.cmbTemplate.Focus()
                ' While a template is being chosen, delete, clear and submit are all off. Group 2
                ' is the only path here that turns any of them back on.
                m_form.btnDelete.Enabled = False
                m_form.btnClear.Enabled = False
                m_form.btnSubmit.Enabled = False
            Case 2  '編集
                ' Editing locks both ways of changing the template, which reverses the first two
                ' assignments of group 1.
                m_form.cmbTemplate.Enabled = False
                m_form.btnNewTemplate.Enabled = False
                '登録時の場合以外 有効
                If m_form.btnDelete.Parameter = "B" Then
                    '初期登録時の場合 削除登録を選択できない　2012.03.11
                    m_form.btnDelete.Enabled = False
                    ' Submit is disabled together with delete, so when Parameter is "B" the only
                    ' button left usable in this group is Clear.
                    m_form.btnSubmit.Enabled = False
                Else
                    ' Any Parameter other than "B", including an empty one, enables both delete
                    ' and submit.
                    m_form.btnDelete.Enabled = True
                    m_form.btnSubmit.Enabled = True
                End If
                ' Clear is enabled in group 2 whatever the Parameter holds.
                m_form.btnClear.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' ナビゲーションボタンの使用可否を設定する
    ''' </summary>
    ''' <param name="AllCnt">現在の件数</param>
    ''' <param name="NowPage">現在の所属するPage</param>
    Public Sub SetNavigationStatus(ByVal AllCnt As Integer, ByVal NowPage As Integer)
    End Sub
    ''' <summary>
    ''' テンプレートロード
    ''' </summary>
    ''' <param name="ProductRow">商品行</param>
    Public Sub SetTemplateViewFont(ByVal ProductRow As LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer.HeadRow)
        ' The two fonts are created on the first call and shared by every button below. FontR marks
        ' a field with no preset value; FontB, bold italic at the same size, marks one that has a preset.
        Static FontR As New System.Drawing.Font("MS UI Gothic", 9.0!)
        ' The method is not Shared, so each instance of this class holds its own pair of Static
        ' fonts, created on that instance's first call and reused afterwards.
        Static FontB As New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)

        ' Every block below follows one rule: a button gets FontB when its row field is non-empty
        ' and FontR otherwise. The fonts are reassigned on each call, so loading another row
        ' resets buttons whose fields are now empty.
        With m_form.Ucl420107M30P01V01_Keep_011
            ' VB string comparison treats Nothing as equal to String.Empty, so a field holding
            ' Nothing also falls to the FontR branch.
            If ProductRow.haisoyoteidd_ymd <> String.Empty Then
                .btnHaisoyoteidd_ymd.Font = FontB
            Else
                .btnHaisoyoteidd_ymd.Font = FontR
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_02_011
            '郵便種別
            If ProductRow.yubin_sbt <> String.Empty Then
                .btnYubin_sbt.Font = FontB
            Else
                .btnYubin_sbt.Font = FontR
            End If
            ' Each field in this block is tested on its own. For example, a row with only print_no
            ' filled makes btnPrint_no bold and leaves the other four buttons regular.
            If ProductRow.print_no <> String.Empty Then
                .btnPrint_no.Font = FontB
            Else
                .btnPrint_no.Font = FontR
            End If
            If ProductRow.daibiki_sbt <> String.Empty Then
                .btnDaibiki_sbt.Font = FontB
            Else
                .btnDaibiki_sbt.Font = FontR
            End If
            If ProductRow.kakitome_security_sbt <> String.Empty Then
                .btnKakitome_security_sbt.Font = FontB
            Else
                .btnKakitome_security_sbt.Font = FontR
            End If
            If ProductRow.songaiyosyo_amn <> String.Empty Then
                .btnSongaiyosyo_amn.Font = FontB
            Else
                .btnSongaiyosyo_amn.Font = FontR
            End If
        End With


        With m_form.Ucl420107M30P01V01_Keep_031
            ' Amount fields are compared as strings, so a value such as "0" is non-empty and still
            ' gets FontB.
            If ProductRow.daibiki_shinadai_kingaku <> String.Empty Then
                .btnDaibiki_shinadai_kingaku.Font = FontB
            Else
                .btnDaibiki_shinadai_kingaku.Font = FontR
            End If
            If ProductRow.daibiki_shinashohizei_kingaku <> String.Empty Then
                .btnDaibiki_shinashohizei_kingaku.Font = FontB
            Else
                .btnDaibiki_shinashohizei_kingaku.Font = FontR
            End If
        End With


        With m_form.Ucl420107M30P01V01_Keep_04_011
            '配送先顧客
            If ProductRow.todoke_kokyaku_zip <> String.Empty Then
                .btnTodoke_kokyaku_zip.Font = FontB
            Else
                .btnTodoke_kokyaku_zip.Font = FontR
            End If
            ' One button stands for three address fields and turns bold when any one of them is
            ' filled. For example, adr1 and adr2 empty with adr3 set gives FontB.
            If ProductRow.todoke_kokyaku_adr1 <> String.Empty Or ProductRow.todoke_kokyaku_adr2 <> String.Empty Or ProductRow.todoke_kokyaku_adr3 <> String.Empty Then
                .btnTodoke_kokyaku_adr.Font = FontB
            Else
                .btnTodoke_kokyaku_adr.Font = FontR
            End If
            ' The name button turns bold when either of the two name fields is set. It only stays
            ' regular when both are empty.
            If ProductRow.todoke_kokyaku1_nm <> String.Empty Or ProductRow.todoke_kokyaku2_nm <> String.Empty Then
                .btnTodoke_kokyaku_nm.Font = FontB
            Else
                .btnTodoke_kokyaku_nm.Font = FontR
            End If
            If ProductRow.todoke_keisho_kbn <> String.Empty Then
                .btnTodoke_keisho_kbn.Font = FontB
            Else
                .btnTodoke_keisho_kbn.Font = FontR
            End If
            If ProductRow.todoke_kokyaku_key_cd <> String.Empty Then
                .btnTodoke_kokyaku_key_cd.Font = FontB
            Else
                .btnTodoke_kokyaku_key_cd.Font = FontR
            End If
            If ProductRow.todoke_kokyaku_tel <> String.Empty Then
                .btnTodoke_kokyaku_tel.Font = FontB
            Else
                .btnTodoke_kokyaku_tel.Font = FontR
            End If
            If ProductRow.todoke_mail1_adr <> String.Empty Then
                .btnTodoke_mail1_adr.Font = FontB
            Else
                .btnTodoke_mail1_adr.Font = FontR
            End If
            If ProductRow.todoke_kyokudome_kbn <> String.Empty Then
                .btnTodoke_kyokudome_kbn.Font = FontB
            Else
                .btnTodoke_kyokudome_kbn.Font = FontR
            End If

            If ProductRow.todoke_kyokudome_shiten_nm <> String.Empty Then
                .btnTodoke_kyokudome_zip.Font = FontB
            Else
                .btnTodoke_kyokudome_zip.Font = FontR
            End If

        End With

        '===================================================================================
        'ご依頼主　
        '===================================================================================
        With m_form.Ucl420107M30P01V01_Keep_05_011
            ' The requester block applies the same per-field rule as the delivery block, including
            ' the any-of-three address test and the either-of-two name test.
            If ProductRow.goirai_riyo_doitsu_kbn <> String.Empty Then
                .btnGoirai_riyo_doitsu_kbn.Font = FontB
            Else
                .btnGoirai_riyo_doitsu_kbn.Font = FontR
            End If
            If ProductRow.goirai_kokyaku_zip <> String.Empty Then
                .btnGoirai_kokyaku_zip.Font = FontB
            Else
                .btnGoirai_kokyaku_zip.Font = FontR
            End If
            If ProductRow.goirai_kokyaku_adr1 <> String.Empty Or ProductRow.goirai_kokyaku_adr2 <> String.Empty Or ProductRow.goirai_kokyaku_adr3 <> String.Empty Then
                .btnGoirai_kokyaku_adr.Font = FontB
            Else
                .btnGoirai_kokyaku_adr.Font = FontR
            End If
            If ProductRow.goirai_kokyaku1_nm <> String.Empty Or ProductRow.goirai_kokyaku2_nm <> String.Empty Then
                .btnGoirai_kokyaku_nm.Font = FontB
            Else
                .btnGoirai_kokyaku_nm.Font = FontR
            End If
            If ProductRow.goirai_keisho_kbn <> String.Empty Then
                .btngoirai_keisho_kbn.Font = FontB
            Else
                .btngoirai_keisho_kbn.Font = FontR
            End If
            If ProductRow.goirai_kokyaku_key_cd <> String.Empty Then
                .btnGoirai_kokyaku_key_cd.Font = FontB
            Else
                .btnGoirai_kokyaku_key_cd.Font = FontR
            End If
            If ProductRow.goirai_kokyaku_tel <> String.Empty Then
                .btnGoirai_kokyaku_tel.Font = FontB
            Else
                .btnGoirai_kokyaku_tel.Font = FontR
            End If
            If ProductRow.goirai_mail1_adr <> String.Empty Then
                .btnGoirai_mail1_adr.Font = FontB
            Else
                .btnGoirai_mail1_adr.Font = FontR
            End If

            ' Unlike the delivery block, the requester block checks a second mail field with its
            ' own button.
            If ProductRow.goirai_mail2_adr <> String.Empty Then
                .btnGoirai_mail2_adr.Font = FontB
            Else
                .btnGoirai_mail2_adr.Font = FontR
            End If

            If ProductRow.goirai_todokemail_kbn <> String.Empty Then
                .btnGoirai_todokemail_kbn.Font = FontB
            Else
                .btnGoirai_todokemail_kbn.Font = FontR
            End If

        End With

        '===================================================================================
        'EMS標準情報
        '===================================================================================
        With m_form.Ucl420107M30P01V01_Keep_07_011
            ' With no detail rows, the product name button gets the regular font. Only the first detail
            ' row is checked, and DirectCast throws if that item is not a T070TplDpcPlnTrxBDw.
            If ProductRow.Detail.Count > 0 Then
                ' Only item 0 decides the font. If the first detail row has an empty shohin_nm and
                ' the second row has one filled, btnShohin_nm still gets FontR.
                If DirectCast(ProductRow.Detail.Item(0), LabelPrintClient.Z01I01V01.Entity.T070TplDpcPlnTrxBDw).m_Detail.shohin_nm <> String.Empty Then
                    .btnShohin_nm.Font = FontB
                Else
                    .btnShohin_nm.Font = FontR
                End If
            Else
                .btnShohin_nm.Font = FontR
            End If

            If ProductRow.jyuchu_no <> String.Empty Then
                .btnJyuchu_no.Font = FontB
            Else
                .btnJyuchu_no.Font = FontR
            End If

            If ProductRow.Shohin_jyuryo_amn <> String.Empty Then
                .btnShohin_jyuryo_amn.Font = FontB
            Else
                .btnShohin_jyuryo_amn.Font = FontR
            End If

            ' Button and field names differ from here to the end of this block. size_kbn drives
            ' btnAtsusa_kbn.
            If ProductRow.size_kbn <> String.Empty Then
                .btnAtsusa_kbn.Font = FontB
            Else
                .btnAtsusa_kbn.Font = FontR
            End If

            ' The spare column field_yobi03 drives btnTeikeigaiKikakugai_Flg.
            If ProductRow.field_yobi03 <> String.Empty Then
                .btnTeikeigaiKikakugai_Flg.Font = FontB
            Else
                .btnTeikeigaiKikakugai_Flg.Font = FontR
            End If
            ' The spare column field_yobi07 drives BtnOrderYmd, which is the only button in this
            ' method spelled with a capital B.
            If ProductRow.field_yobi07 <> String.Empty Then
                .BtnOrderYmd.Font = FontB
            Else
                .BtnOrderYmd.Font = FontR
            End If
        End With
        '===================================================================================
        '指定事項
        '===================================================================================
        With m_form.Ucl420107M30P01V01_Keep_08_011
            ' The delivery-instruction type, date and zone each control their own button.
            If ProductRow.haitatsushitei_sbt <> String.Empty Then
                .btnHaitatsushitei_sbt.Font = FontB
            Else
                .btnHaitatsushitei_sbt.Font = FontR
            End If
            If ProductRow.haitatsushitei_ymd <> String.Empty Then
                .btnHaitatsushitei_ymd.Font = FontB
            Else
                .btnHaitatsushitei_ymd.Font = FontR
            End If

            If ProductRow.haitatsushitei_zon_kbn <> String.Empty Then
                .btnHaitatsushitei_zon_kbn.Font = FontB
            Else
                .btnHaitatsushitei_zon_kbn.Font = FontR
            End If

            ' The cvs_hanbetsu_cd field drives btnShiteibasyo_flg, so that button turns bold when
            ' the code is filled.
            If ProductRow.cvs_hanbetsu_cd <> String.Empty Then
                .btnShiteibasyo_flg.Font = FontB
            Else
                .btnShiteibasyo_flg.Font = FontR
            End If

        End With

        '===================================================================================
        '作成者
        '===================================================================================
        With m_form.Ucl420107M30P01V01_Keep_09_011
        End With

    End Sub

End Class
