' Prepares the product-detail panel when it loads. It first registers every input control with the
' inherited m_Controls collection and only then calls SortTabIndex, so the tab order is set after
' the collection is complete. Next it fills the dropdowns and caps the length of the text boxes.
' Last, it builds three dictionaries that share the same 29 data keys: dataControlMap for input
' controls, dataControlFixMap for alternative controls and dataControlLblMap for labels. Any code
' that looks up a data item by key gets its input, alternative and label control from these three
' maps together.
Partial Class UC420107M05P01V01_Shohin
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    ''' <summary>
    ''' Runs from the base control's Load event. Everything below depends on the designer-created
    ''' controls already existing, which is true by the time Load fires.
    ''' </summary>
    Private Sub UC420107M05P01V01_Shohin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Controls are added in pairs. A short input box comes first and is followed by its
        ' counterpart, which is either a "Fix" text box or a dropdown.
        Me.m_Controls.Add(Me.txtShohinCd)
        Me.m_Controls.Add(Me.txtShohinCdFix)
        Me.m_Controls.Add(Me.txtShohinNm)
        Me.m_Controls.Add(Me.txtShohinNmFix)
        Me.m_Controls.Add(Me.txtShohinKn)
        Me.m_Controls.Add(Me.txtShohinKnFix)
        ' The size item pairs its text box with a dropdown rather than a Fix text box. This
        ' matches the dropdown that dataControlFixMap stores under "size_kbn".
        Me.m_Controls.Add(Me.txtSizeKbn)
        Me.m_Controls.Add(Me.cmbSizeKbn)
        Me.m_Controls.Add(Me.txtShohinSuryo)
        Me.m_Controls.Add(Me.txtShohinSuryoFix)
        Me.m_Controls.Add(Me.txtShohinJyuryo)
        Me.m_Controls.Add(Me.txtShohinJyuryoFix)
        Me.m_Controls.Add(Me.txtShohinTanka)
        Me.m_Controls.Add(Me.txtShohinTankaFix)
        ' The tax-rate controls start with a capital letter (Txt/Drp/Lbl), unlike the others.
        ' Search for them by these exact names.
        Me.m_Controls.Add(Me.TxtTaxRateKbn)
        Me.m_Controls.Add(Me.DrpTaxRateKbn)

        ' The second group holds the coded type items, each paired with a dropdown. After them
        ' come the two transport counts, the two recipient identifiers and ten remark fields, each
        ' paired with a Fix text box.
        Me.m_Controls.Add(Me.txtHoreiSbt)
        Me.m_Controls.Add(Me.cmbHoreiSbt)
        Me.m_Controls.Add(Me.txtKakitomeSecuritySbt)
        Me.m_Controls.Add(Me.cmbKakitomeSecuritySbt)
        Me.m_Controls.Add(Me.txtWaremonoKbn)
        Me.m_Controls.Add(Me.cmbWaremonoKbn)
        Me.m_Controls.Add(Me.txtNamamonoKbn)
        Me.m_Controls.Add(Me.cmbNamamonoKbn)
        Me.m_Controls.Add(Me.txtBinruiKbn)
        Me.m_Controls.Add(Me.cmbBinruiKbn)
        Me.m_Controls.Add(Me.txtSakasamaNgKbn)
        Me.m_Controls.Add(Me.cmbSakasamaNgKbn)
        Me.m_Controls.Add(Me.txtShitadumiNgKbn)
        Me.m_Controls.Add(Me.cmbShitadumiNgKbn)
        Me.m_Controls.Add(Me.txtTransShohinSuryo)
        Me.m_Controls.Add(Me.txtTransShohinSuryoFix)
        Me.m_Controls.Add(Me.txtTransYusoKosu)
        Me.m_Controls.Add(Me.txtTransYusoKosuFix)
        Me.m_Controls.Add(Me.txtSakiComMemberId)
        Me.m_Controls.Add(Me.txtSakiComMemberIdFix)
        Me.m_Controls.Add(Me.txtSakiLoginUserId)
        Me.m_Controls.Add(Me.txtSakiLoginUserIdFix)
        Me.m_Controls.Add(Me.txtShohinBiko01)
        Me.m_Controls.Add(Me.txtShohinBiko01Fix)
        Me.m_Controls.Add(Me.txtShohinBiko02)
        Me.m_Controls.Add(Me.txtShohinBiko02Fix)
        Me.m_Controls.Add(Me.txtShohinBiko03)
        Me.m_Controls.Add(Me.txtShohinBiko03Fix)
        Me.m_Controls.Add(Me.txtShohinBiko04)
        Me.m_Controls.Add(Me.txtShohinBiko04Fix)
        Me.m_Controls.Add(Me.txtShohinBiko05)
        Me.m_Controls.Add(Me.txtShohinBiko05Fix)
        Me.m_Controls.Add(Me.txtShohinBiko06)
        Me.m_Controls.Add(Me.txtShohinBiko06Fix)
        Me.m_Controls.Add(Me.txtShohinBiko07)
        Me.m_Controls.Add(Me.txtShohinBiko07Fix)
        Me.m_Controls.Add(Me.txtShohinBiko08)
        Me.m_Controls.Add(Me.txtShohinBiko08Fix)
        Me.m_Controls.Add(Me.txtShohinBiko09)
        Me.m_Controls.Add(Me.txtShohinBiko09Fix)
        Me.m_Controls.Add(Me.txtShohinBiko10)
        Me.m_Controls.Add(Me.txtShohinBiko10Fix)

        ' 項目のタブ移動順序を設定する
        Me.SortTabIndex()

        ' ドロップダウンの内容を設定する
        Me.cmbSizeKbn.SetItems_SysCodSort(True, "OR syscode1 = '商品厚さ区分'")
        ' These dropdowns load through SetItems with True. The size and tax-rate dropdowns use
        ' SetItems_SysCodSort instead.
        Me.cmbHoreiSbt.SetItems(True)
        Me.cmbKakitomeSecuritySbt.SetItems(True)
        Me.cmbWaremonoKbn.SetItems(True)
        Me.cmbNamamonoKbn.SetItems(True)
        Me.cmbBinruiKbn.SetItems(True)
        Me.cmbSakasamaNgKbn.SetItems(True)
        Me.cmbShitadumiNgKbn.SetItems(True)
        ' This uses the same sorted loader as the size dropdown but passes no extra condition. The
        ' size dropdown alone appends an OR clause on syscode1 to widen the codes it lists.
        Me.DrpTaxRateKbn.SetItems_SysCodSort(True, "")

        ' Each short input box listed here gets a cap of 4 characters. An existing value longer
        ' than that can still be set through code, but the user cannot type past the cap.
        Me.txtShohinCd.MaxLength = 4
        Me.txtShohinNm.MaxLength = 4
        Me.txtShohinKn.MaxLength = 4
        Me.txtSizeKbn.MaxLength = 4
        Me.txtShohinSuryo.MaxLength = 4
        Me.txtShohinJyuryo.MaxLength = 4
        Me.txtShohinTanka.MaxLength = 4
        Me.txtHoreiSbt.MaxLength = 4
        Me.txtKakitomeSecuritySbt.MaxLength = 4
        Me.txtWaremonoKbn.MaxLength = 4
        Me.txtNamamonoKbn.MaxLength = 4
        Me.txtBinruiKbn.MaxLength = 4
        Me.txtSakasamaNgKbn.MaxLength = 4
        Me.txtShitadumiNgKbn.MaxLength = 4
        Me.txtTransShohinSuryo.MaxLength = 4
        Me.txtTransYusoKosu.MaxLength = 4
        Me.txtSakiComMemberId.MaxLength = 4
        Me.txtSakiLoginUserId.MaxLength = 4
        Me.txtShohinBiko01.MaxLength = 4
        Me.txtShohinBiko02.MaxLength = 4
        Me.txtShohinBiko03.MaxLength = 4
        Me.txtShohinBiko04.MaxLength = 4
        Me.txtShohinBiko05.MaxLength = 4
        Me.txtShohinBiko06.MaxLength = 4
        Me.txtShohinBiko07.MaxLength = 4
        Me.txtShohinBiko08.MaxLength = 4
        Me.txtShohinBiko09.MaxLength = 4
        Me.txtShohinBiko10.MaxLength = 4


        ' Only the Fix text boxes get the longer cap of 100. The dropdown counterparts are not
        ' given a length, because their values come from the loaded item lists.
        Me.txtShohinCdFix.MaxLength = 100
        Me.txtShohinNmFix.MaxLength = 100
        Me.txtShohinKnFix.MaxLength = 100
        Me.txtShohinSuryoFix.MaxLength = 100
        Me.txtShohinJyuryoFix.MaxLength = 100
        Me.txtShohinTankaFix.MaxLength = 100
        Me.txtTransShohinSuryoFix.MaxLength = 100
        Me.txtTransYusoKosuFix.MaxLength = 100
        Me.txtSakiComMemberIdFix.MaxLength = 100
        Me.txtSakiLoginUserIdFix.MaxLength = 100
        Me.txtShohinBiko01Fix.MaxLength = 100
        Me.txtShohinBiko02Fix.MaxLength = 100
        Me.txtShohinBiko03Fix.MaxLength = 100
        Me.txtShohinBiko04Fix.MaxLength = 100
        Me.txtShohinBiko05Fix.MaxLength = 100
        Me.txtShohinBiko06Fix.MaxLength = 100
        Me.txtShohinBiko07Fix.MaxLength = 100
        Me.txtShohinBiko08Fix.MaxLength = 100
        Me.txtShohinBiko09Fix.MaxLength = 100
        Me.txtShohinBiko10Fix.MaxLength = 100

        ' 再設定項目の設定
        Me.dataControlMap = New Dictionary(Of String, List(Of Z01I01V01.Controls.IControlEx))
        ' 発行伝票情報（商品）
        Me.dataControlMap.Add("shohin_cd", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinCd})
        ' Each key maps to a List, so one data item could drive several input controls. Here every
        ' list holds exactly one control. Dictionary.Add throws on a duplicate key, so each key
        ' must appear only once in this map.
        Me.dataControlMap.Add("shohin_nm", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinNm})
        Me.dataControlMap.Add("shohin_kn", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinKn})
        Me.dataControlMap.Add("size_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtSizeKbn})
        Me.dataControlMap.Add("shohin_suryo", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinSuryo})
        Me.dataControlMap.Add("shohin_jyuryo", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinJyuryo})
        Me.dataControlMap.Add("shohin_tanka", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinTanka})
        ' The key is lowercase snake case, while the control uses capital-T naming. The key, not
        ' the control name, is what the three maps must agree on.
        Me.dataControlMap.Add("tax_rate_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {Me.TxtTaxRateKbn})
        Me.dataControlMap.Add("horei_sbt", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtHoreiSbt})
        Me.dataControlMap.Add("kakitome_security_sbt", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtKakitomeSecuritySbt})
        Me.dataControlMap.Add("waremono_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtWaremonoKbn})
        Me.dataControlMap.Add("namamono_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtNamamonoKbn})
        Me.dataControlMap.Add("binrui_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtBinruiKbn})
        Me.dataControlMap.Add("sakasama_ng_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtSakasamaNgKbn})
        Me.dataControlMap.Add("shitadumi_ng_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShitadumiNgKbn})
        Me.dataControlMap.Add("trans_shohin_suryo", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtTransShohinSuryo})
        Me.dataControlMap.Add("trans_yuso_kosu", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtTransYusoKosu})
        ' The key is spelled "saki_commember_id", while the controls are named SakiComMemberId.
        ' Dictionary string keys compare case-sensitively and exactly by default, so lookups must
        ' use this spelling.
        Me.dataControlMap.Add("saki_commember_id", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtSakiComMemberId})
        Me.dataControlMap.Add("saki_login_user_id", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtSakiLoginUserId})
        Me.dataControlMap.Add("shohin_biko01", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinBiko01})
        Me.dataControlMap.Add("shohin_biko02", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinBiko02})
        Me.dataControlMap.Add("shohin_biko03", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinBiko03})
        Me.dataControlMap.Add("shohin_biko04", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinBiko04})
        Me.dataControlMap.Add("shohin_biko05", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinBiko05})
        Me.dataControlMap.Add("shohin_biko06", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinBiko06})
        Me.dataControlMap.Add("shohin_biko07", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinBiko07})
        Me.dataControlMap.Add("shohin_biko08", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinBiko08})
        Me.dataControlMap.Add("shohin_biko09", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinBiko09})
        Me.dataControlMap.Add("shohin_biko10", New List(Of Z01I01V01.Controls.IControlEx) From {Me.txtShohinBiko10})

        ' This map pairs each key with a single alternative control. Free-text items point to
        ' their Fix text box, and coded items (size, tax rate, and the type items from horei_sbt
        ' through shitadumi_ng_kbn) point to their dropdown. For example, "size_kbn" resolves to
        ' txtSizeKbn in dataControlMap, to cmbSizeKbn here and to lblSizeKbn in the label map.
        Me.dataControlFixMap = New Dictionary(Of String, Z01I01V01.Controls.IControlEx)
        ' The keys are added in the same order as in dataControlMap. A new data item needs an
        ' entry in all three maps, or a lookup by that key in the map that lacks it will throw
        ' KeyNotFoundException.
        Me.dataControlFixMap.Add("shohin_cd", Me.txtShohinCdFix)
        Me.dataControlFixMap.Add("shohin_nm", Me.txtShohinNmFix)
        Me.dataControlFixMap.Add("shohin_kn", Me.txtShohinKnFix)
        ' Storing a dropdown here under the same interface type as the Fix text boxes lets code
        ' treat both kinds through IControlEx. That code does not need to know which kind it has.
        Me.dataControlFixMap.Add("size_kbn", Me.cmbSizeKbn)
        Me.dataControlFixMap.Add("shohin_suryo", Me.txtShohinSuryoFix)
        Me.dataControlFixMap.Add("shohin_jyuryo", Me.txtShohinJyuryoFix)
        Me.dataControlFixMap.Add("shohin_tanka", Me.txtShohinTankaFix)
        Me.dataControlFixMap.Add("tax_rate_kbn", Me.DrpTaxRateKbn)
        Me.dataControlFixMap.Add("horei_sbt", Me.cmbHoreiSbt)
        Me.dataControlFixMap.Add("kakitome_security_sbt", Me.cmbKakitomeSecuritySbt)
        Me.dataControlFixMap.Add("waremono_kbn", Me.cmbWaremonoKbn)
        Me.dataControlFixMap.Add("namamono_kbn", Me.cmbNamamonoKbn)
        Me.dataControlFixMap.Add("binrui_kbn", Me.cmbBinruiKbn)
        Me.dataControlFixMap.Add("sakasama_ng_kbn", Me.cmbSakasamaNgKbn)
        Me.dataControlFixMap.Add("shitadumi_ng_kbn", Me.cmbShitadumiNgKbn)
        Me.dataControlFixMap.Add("trans_shohin_suryo", Me.txtTransShohinSuryoFix)
        Me.dataControlFixMap.Add("trans_yuso_kosu", Me.txtTransYusoKosuFix)
        Me.dataControlFixMap.Add("saki_commember_id", Me.txtSakiComMemberIdFix)
        Me.dataControlFixMap.Add("saki_login_user_id", Me.txtSakiLoginUserIdFix)
        Me.dataControlFixMap.Add("shohin_biko01", Me.txtShohinBiko01Fix)
        Me.dataControlFixMap.Add("shohin_biko02", Me.txtShohinBiko02Fix)
        Me.dataControlFixMap.Add("shohin_biko03", Me.txtShohinBiko03Fix)
        Me.dataControlFixMap.Add("shohin_biko04", Me.txtShohinBiko04Fix)
        Me.dataControlFixMap.Add("shohin_biko05", Me.txtShohinBiko05Fix)
        Me.dataControlFixMap.Add("shohin_biko06", Me.txtShohinBiko06Fix)
        Me.dataControlFixMap.Add("shohin_biko07", Me.txtShohinBiko07Fix)
        Me.dataControlFixMap.Add("shohin_biko08", Me.txtShohinBiko08Fix)
        Me.dataControlFixMap.Add("shohin_biko09", Me.txtShohinBiko09Fix)
        Me.dataControlFixMap.Add("shohin_biko10", Me.txtShohinBiko10Fix)


        ' The label map completes the triple for each key. The label controls are added to no
        ' collection here, so they take no part in the m_Controls registration done earlier.
        Me.dataControlLblMap = New Dictionary(Of String, Z01I01V01.Controls.IControlEx)
        ' Each map is created fresh with New before entries are added. If Load ran again, Add
        ' would not collide with keys from an earlier run.
        Me.dataControlLblMap.Add("shohin_cd", Me.lblShohinCd)
        Me.dataControlLblMap.Add("shohin_nm", Me.lblShohinNm)
        Me.dataControlLblMap.Add("shohin_kn", Me.lblShohinKn)
        Me.dataControlLblMap.Add("size_kbn", Me.lblSizeKbn)
        Me.dataControlLblMap.Add("shohin_suryo", Me.lblShohinSuryo)
        Me.dataControlLblMap.Add("shohin_jyuryo", Me.lblShohinJyuryo)
        Me.dataControlLblMap.Add("shohin_tanka", Me.lblShohinTanka)
        Me.dataControlLblMap.Add("tax_rate_kbn", Me.LblTaxRateKbn)
        Me.dataControlLblMap.Add("horei_sbt", Me.lblHoreiSbt)
        Me.dataControlLblMap.Add("kakitome_security_sbt", Me.lblKakitomeSecuritySbt)
        Me.dataControlLblMap.Add("waremono_kbn", Me.lblWaremonoKbn)
        Me.dataControlLblMap.Add("namamono_kbn", Me.lblNamamonoKbn)
        Me.dataControlLblMap.Add("binrui_kbn", Me.lblBinruiKbn)
        Me.dataControlLblMap.Add("sakasama_ng_kbn", Me.lblSakasamaNgKbn)
        Me.dataControlLblMap.Add("shitadumi_ng_kbn", Me.lblShitadumiNgKbn)
        Me.dataControlLblMap.Add("trans_shohin_suryo", Me.lblTransShohinSuryo)
        Me.dataControlLblMap.Add("trans_yuso_kosu", Me.lblTransYusoKosu)
        Me.dataControlLblMap.Add("saki_commember_id", Me.lblSakiComMemberId)
        Me.dataControlLblMap.Add("saki_login_user_id", Me.lblSakiLoginUserId)
        ' The ten remark fields follow the numbered pattern shohin_biko01 through shohin_biko10.
        ' Each uses a matching control and label, the same as in the other two maps.
        Me.dataControlLblMap.Add("shohin_biko01", Me.lblShohinBiko01)
        Me.dataControlLblMap.Add("shohin_biko02", Me.lblShohinBiko02)
        Me.dataControlLblMap.Add("shohin_biko03", Me.lblShohinBiko03)
        Me.dataControlLblMap.Add("shohin_biko04", Me.lblShohinBiko04)
        Me.dataControlLblMap.Add("shohin_biko05", Me.lblShohinBiko05)
        Me.dataControlLblMap.Add("shohin_biko06", Me.lblShohinBiko06)
        Me.dataControlLblMap.Add("shohin_biko07", Me.lblShohinBiko07)
        Me.dataControlLblMap.Add("shohin_biko08", Me.lblShohinBiko08)
        Me.dataControlLblMap.Add("shohin_biko09", Me.lblShohinBiko09)
        ' This is the last of the 29 label entries. Each map now holds the same 29 keys, from
        ' shohin_cd through shohin_biko10.
        Me.dataControlLblMap.Add("shohin_biko10", Me.lblShohinBiko10)

    End Sub

End Class
