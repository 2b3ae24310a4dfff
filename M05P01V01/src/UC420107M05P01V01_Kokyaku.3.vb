' Sets up the customer entry panel on load. Each input control and its paired counterpart go into
' m_Controls, tab order is arranged, the drop-down lists are filled and length limits are set.
' Three dictionaries are then built, each keyed by the same 44 column names in the same order.
' dataControlMap holds the short input boxes, with several boxes for split values.
' dataControlFixMap holds one counterpart per key: a combo box for coded fields and a wide text
' box otherwise. dataControlLblMap holds the caption label, so one column name reaches a field's
' inputs, counterpart and label.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity


Partial Public Class UC420107M05P01V01_Kokyaku
    Inherits UC420107M05P01V01_Base

    ''' <summary>
    ''' Runs as the handler for MyBase.Load and does its steps strictly in order. No step is wrapped
    ''' in a Try, so an exception anywhere stops the handler at that point and leaves the later
    ''' steps undone. For example, a failing print-number query leaves no length limits and no maps.
    ''' </summary>
    Private Sub UC420107M05P01V01_Kokyaku_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The With block lets the map section below write .dataControlMap and .txtKokyakuGoiraiSbt
        ' as members of Me. The earlier sections spell out Me explicitly, which refers to the same
        ' object.
        With Me
            ' コントロールリストに追加
            ' 依頼主
            m_Controls.Add(Me.txtKokyakuGoiraiSbt)              '依頼主_依頼主区分
            ' Controls are added as pairs, each short input box immediately followed by its
            ' counterpart. The list order therefore follows the field order used by every later
            ' section, and anything that walks m_Controls sees them in this order.
            m_Controls.Add(Me.cmbKokyakuGoiraiSbt)              '依頼主_依頼主区分
            m_Controls.Add(Me.txtKokyakuOtodokeSbt)             '依頼主_郵便物等のお届け先区分
            m_Controls.Add(Me.cmbKokyakuOtodokeSbt)             '依頼主_郵便物等のお届け先区分
            m_Controls.Add(Me.txtKokyakuSyukaSbt)               '依頼主_集荷依頼時の連絡先区分
            m_Controls.Add(Me.cmbKokyakuSyukaSbt)               '依頼主_集荷依頼時の連絡先区分
            ' For free-text fields the counterpart is a second text box with the Fix suffix rather
            ' than a combo box. The same pattern repeats for names, addresses, notes and
            ' identifiers.
            m_Controls.Add(Me.txtKokyaku1Nm)                    '依頼主_名称１_低コスト名称
            m_Controls.Add(Me.txtKokyaku1NmFix)                 '依頼主_名称１_低コスト名称
            m_Controls.Add(Me.txtKokyaku2Nm)                    '依頼主_名称２_プラス作業所名
            m_Controls.Add(Me.txtKokyaku2NmFix)                 '依頼主_名称２_プラス作業所名
            m_Controls.Add(Me.txtKokyakukana1Kn)                '依頼主_名称１カナ
            m_Controls.Add(Me.txtKokyakukana1KnFix)             '依頼主_名称１カナ
            m_Controls.Add(Me.txtKokyakukana2Kn)                '依頼主_名称２カナ
            m_Controls.Add(Me.txtKokyakukana2KnFix)             '依頼主_名称２カナ
            m_Controls.Add(Me.txtKeishoKbn)                     '依頼主_敬称
            ' The title counterpart is a combo box whose name begins with cmbtxt. That exact name
            ' is used again in the drop-down fill and in dataControlFixMap, so a rename has to
            ' cover all three places.
            m_Controls.Add(Me.cmbtxtKeishoKbn)                  '依頼主_敬称
            m_Controls.Add(Me.txtKokyakuAdr1)                   '依頼主_住所１_低コスト住所
            m_Controls.Add(Me.txtKokyakuAdr1Fix)                '依頼主_住所１_低コスト住所
            m_Controls.Add(Me.txtKokyakuAdr2)                   '依頼主_住所２
            m_Controls.Add(Me.txtKokyakuAdr2Fix)                '依頼主_住所２
            m_Controls.Add(Me.txtKokyakuAdr3)                   '依頼主_住所３
            m_Controls.Add(Me.txtKokyakuAdr3Fix)                '依頼主_住所３
            ' The telephone value is split across three input boxes but has a single counterpart,
            ' txtKokyakuTelFix. The fax uses the same three-to-one shape, and the postal code a
            ' two-to-one shape.
            m_Controls.Add(Me.txtKokyakuTel_1)                  '依頼主_TEL
            m_Controls.Add(Me.txtKokyakuTel_2)                  '依頼主_TEL
            m_Controls.Add(Me.txtKokyakuTel_3)                  '依頼主_TEL
            m_Controls.Add(Me.txtKokyakuTelFix)                 '依頼主_TEL
            m_Controls.Add(Me.txtKokyakuZip_1)                  '依頼主_郵便番号
            m_Controls.Add(Me.txtKokyakuZip_2)                  '依頼主_郵便番号
            m_Controls.Add(Me.txtKokyakuZipFix)                 '依頼主_郵便番号
            ' txtKokyakuIntel is a separate single-box field with its own column key,
            ' kokyaku_intel, independent of the two postal-code boxes above it.
            m_Controls.Add(Me.txtKokyakuIntel)                  '依頼主_郵便番号
            m_Controls.Add(Me.txtKokyakuIntelFix)               '依頼主_郵便番号
            m_Controls.Add(Me.txtKokyakuFax_1)                  '依頼主_FAX
            m_Controls.Add(Me.txtKokyakuFax_2)                  '依頼主_FAX
            m_Controls.Add(Me.txtKokyakuFax_3)                  '依頼主_FAX
            m_Controls.Add(Me.txtKokyakuFaxFix)                 '依頼主_FAX
            m_Controls.Add(Me.txtKokyakuJis)                    '依頼主_JIS
            m_Controls.Add(Me.txtKokyakuJisFix)                 '依頼主_JIS
            m_Controls.Add(Me.txtkiji1)                         '依頼主_記事１
            m_Controls.Add(Me.txtkiji1Fix)                      '依頼主_記事１
            m_Controls.Add(Me.txtKiji2)                         '依頼主_記事２
            ' The kiji2 counterpart is named txttxtKiji2Fix. This exact name is also used when its
            ' length limit is set and when it is entered in dataControlFixMap.
            m_Controls.Add(Me.txttxtKiji2Fix)                   '依頼主_記事２
            m_Controls.Add(Me.txtYubinSbt)                      '依頼主_郵便物種別
            m_Controls.Add(Me.cmbYubinSbt)                      '依頼主_郵便物種別
            m_Controls.Add(Me.txtHoreiSbt)                      '依頼主_法令種別
            m_Controls.Add(Me.cmbHoreiSbt)                      '依頼主_法令種別
            m_Controls.Add(Me.txtMotochakuSbt)                  '依頼主_元着区分
            m_Controls.Add(Me.cmbMotochakuSbt)                  '依頼主_元着区分
            m_Controls.Add(Me.txtPrintNo)                       '依頼主_プリントNo
            ' The print-number combo box is the only one that gets an item list built from a
            ' database query below, on top of its SetItems(True) call.
            m_Controls.Add(Me.cmbPrintNo)                       '依頼主_プリントNo
            m_Controls.Add(Me.txtMail1Adr)                      '依頼主_メールアドレス
            m_Controls.Add(Me.txtMail1AdrFix)                   '依頼主_メールアドレス
            m_Controls.Add(Me.txtKokyakuKeyCd)                  '依頼主_キー
            m_Controls.Add(Me.txtKokyakuKeyCdFix)               '依頼主_キー
            m_Controls.Add(Me.txtTodokemailKbn)                 '依頼主_お届けメール区分
            m_Controls.Add(Me.cmbTodokemailKbn)                 '依頼主_お届けメール区分
            m_Controls.Add(Me.txtHaitatsumailKbn)               '依頼主_配達メール区分
            m_Controls.Add(Me.cmbHaitatsumailKbn)               '依頼主_配達メール区分
            m_Controls.Add(Me.txtSaihaitatsumailKbn)            '依頼主_再配達メール区分
            m_Controls.Add(Me.cmbSaihaitatsumailKbn)            '依頼主_再配達メール区分
            m_Controls.Add(Me.txtNiokurishijiKbn)               '依頼主_荷送人指示区分
            m_Controls.Add(Me.cmbNiokurishijiKbn)               '依頼主_荷送人指示区分
            m_Controls.Add(Me.txtHaitatsujikanKbn)              '依頼主_配達時間帯区分
            m_Controls.Add(Me.cmbHaitatsujikanKbn)              '依頼主_配達時間帯区分
            m_Controls.Add(Me.txtSyukajikanKbn)                 '依頼主_集荷時間区分
            m_Controls.Add(Me.cmbSyukajikanKbn)                 '依頼主_集荷時間区分
            m_Controls.Add(Me.txtHaitatsudomeKbn)               '依頼主_配達留置希望区分
            m_Controls.Add(Me.cmbHaitatsudomeKbn)               '依頼主_配達留置希望区分
            m_Controls.Add(Me.txtKyokudomeKbn)                  '依頼主_局留置希望区分
            m_Controls.Add(Me.cmbKyokudomeKbn)                  '依頼主_局留置希望区分
            ' saki_com_member_id and saki_login_user_id follow the text-box pattern, so their
            ' counterparts are wide Fix boxes, not combo boxes.
            m_Controls.Add(Me.txtSakiComMemberId)               '依頼主_作業所お問い合わせ番号
            m_Controls.Add(Me.txtSakiComMemberIdFix)            '依頼主_作業所お問い合わせ番号
            m_Controls.Add(Me.txtSakiLoginUserId)               '依頼主_塊名
            m_Controls.Add(Me.txtSakiLoginUserIdFix)            '依頼主_塊名
            ' The ten note fields are added pairwise in numeric order, 01 through 10, and every
            ' section that follows repeats that order.
            m_Controls.Add(Me.txtKokyakuBiko01)                 '依頼主_備考１
            m_Controls.Add(Me.txtKokyakuBiko01Fix)              '依頼主_備考１
            m_Controls.Add(Me.txtKokyakuBiko02)                 '依頼主_備考２
            m_Controls.Add(Me.txtKokyakuBiko02Fix)              '依頼主_備考２
            m_Controls.Add(Me.txtKokyakuBiko03)                 '依頼主_備考３
            m_Controls.Add(Me.txtKokyakuBiko03Fix)              '依頼主_備考３
            m_Controls.Add(Me.txtKokyakuBiko04)                 '依頼主_備考４
            m_Controls.Add(Me.txtKokyakuBiko04Fix)              '依頼主_備考４
            m_Controls.Add(Me.txtKokyakuBiko05)                 '依頼主_備考５
            m_Controls.Add(Me.txtKokyakuBiko05Fix)              '依頼主_備考５
            m_Controls.Add(Me.txtKokyakuBiko06)                 '依頼主_備考６
            m_Controls.Add(Me.txtKokyakuBiko06Fix)              '依頼主_備考６
            m_Controls.Add(Me.txtKokyakuBiko07)                 '依頼主_備考７
            m_Controls.Add(Me.txtKokyakuBiko07Fix)              '依頼主_備考７
            m_Controls.Add(Me.txtKokyakuBiko08)                 '依頼主_備考８
            m_Controls.Add(Me.txtKokyakuBiko08Fix)              '依頼主_備考８
            m_Controls.Add(Me.txtKokyakuBiko09)                 '依頼主_備考９
            m_Controls.Add(Me.txtKokyakuBiko09Fix)              '依頼主_備考９
            m_Controls.Add(Me.txtKokyakuBiko10)                 '依頼主_備考１０
            ' This is the last pair. The handler adds 49 input boxes (44 fields, with TEL and FAX
            ' counting three boxes each and ZIP two) plus 44 counterparts, 93 controls in all,
            ' before SortTabIndex is called.
            m_Controls.Add(Me.txtKokyakuBiko10Fix)              '依頼主_備考１０
            ' TabIndex制御
            Call Me.SortTabIndex()

            ' ドロップダウン設定
            Me.cmbKokyakuGoiraiSbt.SetItems(True)
            ' Each combo box except the delivery-time one is filled with SetItems(True). The
            ' print-number combo is filled this way too and then gets a second SetItems call with
            ' a hand-built item list.
            Me.cmbKokyakuOtodokeSbt.SetItems(True)
            Me.cmbKokyakuSyukaSbt.SetItems(True)
            Me.cmbtxtKeishoKbn.SetItems(True)
            Me.cmbYubinSbt.SetItems(True)
            Me.cmbHoreiSbt.SetItems(True)
            Me.cmbMotochakuSbt.SetItems(True)
            ' This first fill of cmbPrintNo is followed later by SetItems(oItems), whose list is
            ' built from the database rows read below.
            Me.cmbPrintNo.SetItems(True)

            ' Builds the print-number item list by hand: a blank first entry, then one entry per
            ' row returned by the query.
            Dim oItems As New DropDownItems
            ' The first entry has a Nothing key and empty display text, so it sits ahead of every
            ' database row. A query returning two rows gives a list of three entries.
            oItems.Add(Nothing, String.Empty)

            ' SelectPrintNoDropDownItems is called on T070PrtLblCnfMst itself, not on an instance.
            ' The loop below requires the returned table to have the columns comprint_no and
            ' report_type_nm, since DataRow's string indexer throws when a column name is absent.
            Dim data As DataTable = T070PrtLblCnfMst.SelectPrintNoDropDownItems()
            ' Rows are added in the order the table returns them, so any ordering of these entries
            ' comes from the query, not from this loop. An empty table leaves only the blank
            ' entry.
            For Each row As DataRow In data.Rows
                ' comprint_no becomes the item key. ToString turns a DBNull value into an empty
                ' string, so a null number yields an empty-string key rather than the Nothing key
                ' of the blank entry.
                Dim key As String = row("comprint_no").ToString()
                ' report_type_nm becomes the text shown for that key. A row with comprint_no 3
                ' adds the pair key "3" and that row's report_type_nm text.
                Dim value As String = row("report_type_nm").ToString()
                oItems.Add(key, value)
            Next
            ' The finished list goes to the combo through the SetItems overload that takes a
            ' DropDownItems, only after every row has been read.
            Me.cmbPrintNo.SetItems(oItems)
            ' The DataTable is disposed once its values have been copied out as strings into
            ' oItems; nothing after this line reads data.
            data.Dispose()


            ' These combo boxes, and the last two in this group, use the same plain SetItems(True)
            ' call as the first group.
            Me.cmbTodokemailKbn.SetItems(True)
            Me.cmbHaitatsumailKbn.SetItems(True)
            Me.cmbSaihaitatsumailKbn.SetItems(True)
            Me.cmbNiokurishijiKbn.SetItems(True)
            ' Only the delivery-time combo is filled through SetItems_SysCodSort. Besides True it
            ' receives a second argument, a text fragment starting with OR on syscode1, and the
            ' quoted value inside uses full-width parentheses and is passed exactly as written.
            Me.cmbHaitatsujikanKbn.SetItems_SysCodSort(True, "OR syscode1 = '配達時間帯区分（郵便）表示用'")
            Me.cmbSyukajikanKbn.SetItems(True)
            Me.cmbHaitatsudomeKbn.SetItems(True)
            Me.cmbKyokudomeKbn.SetItems(True)
            ' 最大桁数設定
            Me.txtKokyakuGoiraiSbt.MaxLength = 4          '依頼主_依頼主区分
            ' Every short input box gets MaxLength 4, including the split TEL, ZIP and FAX pieces.
            ' No combo box gets a length limit anywhere in this handler.
            Me.txtKokyakuOtodokeSbt.MaxLength = 4         '依頼主_郵便物等のお届け先区分
            Me.txtKokyakuSyukaSbt.MaxLength = 4           '依頼主_集荷依頼時の連絡先区分
            ' Free-text inputs such as names get the same limit of 4 as the coded fields. Their
            ' Fix counterparts further down allow 100, a 25-fold difference between an input and
            ' its counterpart.
            Me.txtKokyaku1Nm.MaxLength = 4                '依頼主_名称１_低コスト名称
            Me.txtKokyaku2Nm.MaxLength = 4                '依頼主_名称２_プラス作業所名
            Me.txtKokyakukana1Kn.MaxLength = 4            '依頼主_名称１カナ
            Me.txtKokyakukana2Kn.MaxLength = 4            '依頼主_名称２カナ
            Me.txtKeishoKbn.MaxLength = 4                 '依頼主_敬称
            Me.txtKokyakuAdr1.MaxLength = 4               '依頼主_住所１_低コスト住所
            Me.txtKokyakuAdr2.MaxLength = 4               '依頼主_住所２
            Me.txtKokyakuAdr3.MaxLength = 4               '依頼主_住所３
            ' With three pieces of at most 4 characters each, a telephone number typed here can
            ' reach 12 characters, against 100 allowed in txtKokyakuTelFix.
            Me.txtKokyakuTel_1.MaxLength = 4              '依頼主_TEL
            Me.txtKokyakuTel_2.MaxLength = 4              '依頼主_TEL
            Me.txtKokyakuTel_3.MaxLength = 4              '依頼主_TEL
            ' The postal code's two pieces allow at most 8 characters together.
            Me.txtKokyakuZip_1.MaxLength = 4              '依頼主_郵便番号
            Me.txtKokyakuZip_2.MaxLength = 4              '依頼主_郵便番号
            Me.txtKokyakuIntel.MaxLength = 4              '依頼主_郵便番号
            ' The fax pieces mirror the TEL pieces: three boxes of 4 characters, up to 12 in
            ' total.
            Me.txtKokyakuFax_1.MaxLength = 4              '依頼主_FAX
            Me.txtKokyakuFax_2.MaxLength = 4              '依頼主_FAX
            Me.txtKokyakuFax_3.MaxLength = 4              '依頼主_FAX
            Me.txtKokyakuJis.MaxLength = 4                '依頼主_JIS
            Me.txtkiji1.MaxLength = 4                     '依頼主_記事１
            Me.txtKiji2.MaxLength = 4                     '依頼主_記事２
            Me.txtYubinSbt.MaxLength = 4                  '依頼主_郵便物種別
            Me.txtHoreiSbt.MaxLength = 4                  '依頼主_法令種別
            Me.txtMotochakuSbt.MaxLength = 4              '依頼主_元着区分
            ' txtPrintNo is limited to 4 characters, while cmbPrintNo, whose keys come from
            ' comprint_no, receives no length limit here.
            Me.txtPrintNo.MaxLength = 4                   '依頼主_プリントNo
            Me.txtMail1Adr.MaxLength = 4                  '依頼主_メールアドレス
            Me.txtKokyakuKeyCd.MaxLength = 4              '依頼主_キー
            Me.txtTodokemailKbn.MaxLength = 4             '依頼主_お届けメール区分
            Me.txtHaitatsumailKbn.MaxLength = 4           '依頼主_配達メール区分
            Me.txtSaihaitatsumailKbn.MaxLength = 4        '依頼主_再配達メール区分
            Me.txtNiokurishijiKbn.MaxLength = 4           '依頼主_荷送人指示区分
            Me.txtHaitatsujikanKbn.MaxLength = 4          '依頼主_配達時間帯区分
            Me.txtSyukajikanKbn.MaxLength = 4             '依頼主_集荷時間区分
            Me.txtHaitatsudomeKbn.MaxLength = 4           '依頼主_配達留置希望区分
            Me.txtKyokudomeKbn.MaxLength = 4              '依頼主_局留置希望区分
            Me.txtSakiComMemberId.MaxLength = 4           '依頼主_作業所お問い合わせ番号
            Me.txtSakiLoginUserId.MaxLength = 4           '依頼主_塊名
            ' Notes 01 to 10 keep the same 4-character limit on their input boxes.
            Me.txtKokyakuBiko01.MaxLength = 4             '依頼主_備考１
            Me.txtKokyakuBiko02.MaxLength = 4             '依頼主_備考２
            Me.txtKokyakuBiko03.MaxLength = 4             '依頼主_備考３
            Me.txtKokyakuBiko04.MaxLength = 4             '依頼主_備考４
            Me.txtKokyakuBiko05.MaxLength = 4             '依頼主_備考５
            Me.txtKokyakuBiko06.MaxLength = 4             '依頼主_備考６
            Me.txtKokyakuBiko07.MaxLength = 4             '依頼主_備考７
            Me.txtKokyakuBiko08.MaxLength = 4             '依頼主_備考８
            Me.txtKokyakuBiko09.MaxLength = 4             '依頼主_備考９
            Me.txtKokyakuBiko10.MaxLength = 4             '依頼主_備考１０
            ' From here the limit is 100 and applies only to the Fix text boxes. The 16
            ' counterparts that are combo boxes are skipped, so this block sets 28 controls rather
            ' than 44.
            Me.txtKokyaku1NmFix.MaxLength = 100           '依頼主_名称１_低コスト名称
            Me.txtKokyaku2NmFix.MaxLength = 100           '依頼主_名称２_プラス作業所名
            Me.txtKokyakukana1KnFix.MaxLength = 100       '依頼主_名称１カナ
            Me.txtKokyakukana2KnFix.MaxLength = 100       '依頼主_名称２カナ
            Me.txtKokyakuAdr1Fix.MaxLength = 100          '依頼主_住所１_低コスト住所
            Me.txtKokyakuAdr2Fix.MaxLength = 100          '依頼主_住所２
            Me.txtKokyakuAdr3Fix.MaxLength = 100          '依頼主_住所３
            ' The single TEL counterpart allows 100 characters, far more than the 12 that the
            ' three TEL input boxes hold together.
            Me.txtKokyakuTelFix.MaxLength = 100           '依頼主_TEL
            Me.txtKokyakuZipFix.MaxLength = 100           '依頼主_郵便番号
            Me.txtKokyakuIntelFix.MaxLength = 100         '依頼主_郵便番号
            Me.txtKokyakuFaxFix.MaxLength = 100           '依頼主_FAX
            Me.txtKokyakuJisFix.MaxLength = 100           '依頼主_JIS
            Me.txtkiji1Fix.MaxLength = 100                '依頼主_記事１
            Me.txttxtKiji2Fix.MaxLength = 100             '依頼主_記事２
            Me.txtMail1AdrFix.MaxLength = 100             '依頼主_メールアドレス
            Me.txtKokyakuKeyCdFix.MaxLength = 100         '依頼主_キー
            Me.txtSakiComMemberIdFix.MaxLength = 100      '依頼主_作業所お問い合わせ番号
            Me.txtSakiLoginUserIdFix.MaxLength = 100      '依頼主_塊名
            Me.txtKokyakuBiko01Fix.MaxLength = 100        '依頼主_備考１
            Me.txtKokyakuBiko02Fix.MaxLength = 100        '依頼主_備考２
            Me.txtKokyakuBiko03Fix.MaxLength = 100        '依頼主_備考３
            Me.txtKokyakuBiko04Fix.MaxLength = 100        '依頼主_備考４
            Me.txtKokyakuBiko05Fix.MaxLength = 100        '依頼主_備考５
            Me.txtKokyakuBiko06Fix.MaxLength = 100        '依頼主_備考６
            Me.txtKokyakuBiko07Fix.MaxLength = 100        '依頼主_備考７
            Me.txtKokyakuBiko08Fix.MaxLength = 100        '依頼主_備考８
            Me.txtKokyakuBiko09Fix.MaxLength = 100        '依頼主_備考９
            Me.txtKokyakuBiko10Fix.MaxLength = 100        '依頼主_備考１０

            ' 入力コントロールをデータソースにマッピング
            ' DB主キーマッピング
            .dataControlMap = New Dictionary(Of String, List(Of IControlEx))()
            ' 複数項目による主キー項目
            ' 依頼主
            .dataControlMap.Add("kokyaku_goirai_sbt", New List(Of IControlEx) From {                  '依頼主_依頼主区分
                .txtKokyakuGoiraiSbt})
            ' dataControlMap was just recreated with New, so it holds only the entries added from
            ' here on. Every value is a list, even for single-box fields, so single-box and
            ' multi-box fields share one value type.
            .dataControlMap.Add("kokyaku_otodoke_sbt", New List(Of IControlEx) From {                '依頼主_郵便物等のお届け先区分
                .txtKokyakuOtodokeSbt})
            ' Dictionary.Add throws ArgumentException for a key that is already present. A new
            ' field therefore needs a column key not used above, or Load stops at that line with
            ' the remaining maps unbuilt.
            .dataControlMap.Add("kokyaku_syuka_sbt", New List(Of IControlEx) From {                  '依頼主_集荷依頼時の連絡先区分
                .txtKokyakuSyukaSbt})
            .dataControlMap.Add("kokyaku1_nm", New List(Of IControlEx) From {                        '依頼主_名称１_低コスト名称
                .txtKokyaku1Nm})
            .dataControlMap.Add("kokyaku2_nm", New List(Of IControlEx) From {                        '依頼主_名称２_プラス作業所名
                .txtKokyaku2Nm})
            .dataControlMap.Add("kokyakukana1_kn", New List(Of IControlEx) From {                    '依頼主_名称１カナ
                .txtKokyakukana1Kn})
            .dataControlMap.Add("kokyakukana2_kn", New List(Of IControlEx) From {                    '依頼主_名称２カナ
                .txtKokyakukana2Kn})
            .dataControlMap.Add("keisho_kbn", New List(Of IControlEx) From {                         '依頼主_敬称
                .txtKeishoKbn})
            .dataControlMap.Add("kokyaku_adr1", New List(Of IControlEx) From {                       '依頼主_住所１_低コスト住所
                .txtKokyakuAdr1})
            .dataControlMap.Add("kokyaku_adr2", New List(Of IControlEx) From {                       '依頼主_住所２
                .txtKokyakuAdr2})
            .dataControlMap.Add("kokyaku_adr3", New List(Of IControlEx) From {                       '依頼主_住所３
                .txtKokyakuAdr3})
            ' The TEL key maps to three boxes in the fixed order _1, _2, _3, and the list keeps
            ' that order for anything that reads it.
            .dataControlMap.Add("kokyaku_tel", New List(Of IControlEx) From {                        '依頼主_TEL
                .txtKokyakuTel_1,
                .txtKokyakuTel_2,
                .txtKokyakuTel_3})
            ' The ZIP key holds two boxes, _1 then _2, taking at most 8 characters in total.
            .dataControlMap.Add("kokyaku_zip", New List(Of IControlEx) From {                        '依頼主_郵便番号
                .txtKokyakuZip_1,
                .txtKokyakuZip_2})
            ' kokyaku_intel is its own key with one box, separate from kokyaku_zip.
            .dataControlMap.Add("kokyaku_intel", New List(Of IControlEx) From {                      '依頼主_郵便番号
                .txtKokyakuIntel})
            ' FAX, like TEL, maps to three boxes in order _1, _2, _3. TEL, ZIP and FAX are the
            ' only keys whose list has more than one entry.
            .dataControlMap.Add("kokyaku_fax", New List(Of IControlEx) From {                        '依頼主_FAX
                .txtKokyakuFax_1,
                .txtKokyakuFax_2,
                .txtKokyakuFax_3})
            .dataControlMap.Add("kokyaku_jis", New List(Of IControlEx) From {                        '依頼主_JIS
                .txtKokyakuJis})
            .dataControlMap.Add("kiji1", New List(Of IControlEx) From {                              '依頼主_記事１
                .txtkiji1})
            .dataControlMap.Add("kiji2", New List(Of IControlEx) From {                              '依頼主_記事２
                .txtKiji2})
            .dataControlMap.Add("yubin_sbt", New List(Of IControlEx) From {                          '依頼主_郵便物種別
                .txtYubinSbt})
            .dataControlMap.Add("horei_sbt", New List(Of IControlEx) From {                          '依頼主_法令種別
                .txtHoreiSbt})
            .dataControlMap.Add("motochaku_sbt", New List(Of IControlEx) From {                      '依頼主_元着区分
                .txtMotochakuSbt})
            ' print_no maps to the txtPrintNo input box. Its combo counterpart, filled from the
            ' database above, is attached under the same key in dataControlFixMap.
            .dataControlMap.Add("print_no", New List(Of IControlEx) From {                           '依頼主_プリントNo
                .txtPrintNo})
            .dataControlMap.Add("mail1_adr", New List(Of IControlEx) From {                          '依頼主_メールアドレス
                .txtMail1Adr})
            .dataControlMap.Add("kokyaku_key_cd", New List(Of IControlEx) From {                     '依頼主_キー
                .txtKokyakuKeyCd})
            .dataControlMap.Add("todokemail_kbn", New List(Of IControlEx) From {                     '依頼主_お届けメール区分
                .txtTodokemailKbn})
            .dataControlMap.Add("haitatsumail_kbn", New List(Of IControlEx) From {                   '依頼主_配達メール区分
                .txtHaitatsumailKbn})
            .dataControlMap.Add("saihaitatsumail_kbn", New List(Of IControlEx) From {                '依頼主_再配達メール区分
                .txtSaihaitatsumailKbn})
            .dataControlMap.Add("niokurishiji_kbn", New List(Of IControlEx) From {                   '依頼主_荷送人指示区分
                .txtNiokurishijiKbn})
            .dataControlMap.Add("haitatsujikan_kbn", New List(Of IControlEx) From {                  '依頼主_配達時間帯区分
                .txtHaitatsujikanKbn})
            .dataControlMap.Add("syukajikan_kbn", New List(Of IControlEx) From {                     '依頼主_集荷時間区分
                .txtSyukajikanKbn})
            .dataControlMap.Add("haitatsudome_kbn", New List(Of IControlEx) From {                   '依頼主_配達留置希望区分
                .txtHaitatsudomeKbn})
            .dataControlMap.Add("kyokudome_kbn", New List(Of IControlEx) From {                      '依頼主_局留置希望区分
                .txtKyokudomeKbn})
            .dataControlMap.Add("saki_com_member_id", New List(Of IControlEx) From {                 '依頼主_作業所お問い合わせ番号
                .txtSakiComMemberId})
            .dataControlMap.Add("saki_login_user_id", New List(Of IControlEx) From {                 '依頼主_塊名
                .txtSakiLoginUserId})
            .dataControlMap.Add("kokyaku_biko01", New List(Of IControlEx) From {                     '依頼主_備考１
                .txtKokyakuBiko01})
            .dataControlMap.Add("kokyaku_biko02", New List(Of IControlEx) From {                     '依頼主_備考２
                .txtKokyakuBiko02})
            .dataControlMap.Add("kokyaku_biko03", New List(Of IControlEx) From {                     '依頼主_備考３
                .txtKokyakuBiko03})
            .dataControlMap.Add("kokyaku_biko04", New List(Of IControlEx) From {                     '依頼主_備考４
                .txtKokyakuBiko04})
            .dataControlMap.Add("kokyaku_biko05", New List(Of IControlEx) From {                     '依頼主_備考５
                .txtKokyakuBiko05})
            .dataControlMap.Add("kokyaku_biko06", New List(Of IControlEx) From {                     '依頼主_備考６
                .txtKokyakuBiko06})
            .dataControlMap.Add("kokyaku_biko07", New List(Of IControlEx) From {                     '依頼主_備考７
                .txtKokyakuBiko07})
            .dataControlMap.Add("kokyaku_biko08", New List(Of IControlEx) From {                     '依頼主_備考８
                .txtKokyakuBiko08})
            ' The notes close this map. After kokyaku_biko10 it holds 44 keys, whose lists contain
            ' 49 boxes in all, the same boxes added to m_Controls.
            .dataControlMap.Add("kokyaku_biko09", New List(Of IControlEx) From {                     '依頼主_備考９
                .txtKokyakuBiko09})
            .dataControlMap.Add("kokyaku_biko10", New List(Of IControlEx) From {                     '依頼主_備考１０
                .txtKokyakuBiko10})

            ' 入力コントロールをデータソースにマッピング()
            .dataControlFixMap = New Dictionary(Of String, IControlEx)()
            ' 依頼主
            .dataControlFixMap.Add("kokyaku_goirai_sbt", Me.cmbKokyakuGoiraiSbt)                    '依頼主_依頼主区分
            ' dataControlFixMap pairs each of the same 44 keys with exactly one control: the combo
            ' box for coded fields and the Fix text box for the rest. Unlike dataControlMap, its
            ' values are single controls, not lists.
            .dataControlFixMap.Add("kokyaku_otodoke_sbt", Me.cmbKokyakuOtodokeSbt)                  '依頼主_郵便物等のお届け先区分
            .dataControlFixMap.Add("kokyaku_syuka_sbt", Me.cmbKokyakuSyukaSbt)                      '依頼主_集荷依頼時の連絡先区分
            ' kokyaku1_nm switches to the text-box pattern. Its counterpart is txtKokyaku1NmFix,
            ' the box given a 100-character limit above.
            .dataControlFixMap.Add("kokyaku1_nm", Me.txtKokyaku1NmFix)                              '依頼主_名称１_低コスト名称
            .dataControlFixMap.Add("kokyaku2_nm", Me.txtKokyaku2NmFix)                              '依頼主_名称２_プラス作業所名
            .dataControlFixMap.Add("kokyakukana1_kn", Me.txtKokyakukana1KnFix)                      '依頼主_名称１カナ
            .dataControlFixMap.Add("kokyakukana2_kn", Me.txtKokyakukana2KnFix)                      '依頼主_名称２カナ
            ' The title key maps to cmbtxtKeishoKbn, the combo box filled by SetItems earlier,
            ' despite the txt in its name.
            .dataControlFixMap.Add("keisho_kbn", Me.cmbtxtKeishoKbn)                                '依頼主_敬称
            .dataControlFixMap.Add("kokyaku_adr1", Me.txtKokyakuAdr1Fix)                            '依頼主_住所１_低コスト住所
            .dataControlFixMap.Add("kokyaku_adr2", Me.txtKokyakuAdr2Fix)                            '依頼主_住所２
            .dataControlFixMap.Add("kokyaku_adr3", Me.txtKokyakuAdr3Fix)                            '依頼主_住所３
            ' One counterpart stands for the whole telephone number. Where dataControlMap lists
            ' three boxes for kokyaku_tel, this map holds one wide box, and the same goes for
            ' kokyaku_zip and kokyaku_fax.
            .dataControlFixMap.Add("kokyaku_tel", Me.txtKokyakuTelFix)                              '依頼主_TEL
            .dataControlFixMap.Add("kokyaku_zip", Me.txtKokyakuZipFix)                              '依頼主_郵便番号
            .dataControlFixMap.Add("kokyaku_intel", Me.txtKokyakuIntelFix)                          '依頼主_郵便番号
            .dataControlFixMap.Add("kokyaku_fax", Me.txtKokyakuFaxFix)                              '依頼主_FAX
            .dataControlFixMap.Add("kokyaku_jis", Me.txtKokyakuJisFix)                              '依頼主_JIS
            .dataControlFixMap.Add("kiji1", Me.txtkiji1Fix)                                         '依頼主_記事１
            .dataControlFixMap.Add("kiji2", Me.txttxtKiji2Fix)                                      '依頼主_記事２
            .dataControlFixMap.Add("yubin_sbt", Me.cmbYubinSbt)                                     '依頼主_郵便物種別
            .dataControlFixMap.Add("horei_sbt", Me.cmbHoreiSbt)                                     '依頼主_法令種別
            .dataControlFixMap.Add("motochaku_sbt", Me.cmbMotochakuSbt)                             '依頼主_元着区分
            ' print_no maps to cmbPrintNo, whose item keys were built from the comprint_no column
            ' and whose shown texts came from report_type_nm.
            .dataControlFixMap.Add("print_no", Me.cmbPrintNo)                                       '依頼主_プリントNo
            .dataControlFixMap.Add("mail1_adr", Me.txtMail1AdrFix)                                  '依頼主_メールアドレス
            .dataControlFixMap.Add("kokyaku_key_cd", Me.txtKokyakuKeyCdFix)                         '依頼主_キー
            .dataControlFixMap.Add("todokemail_kbn", Me.cmbTodokemailKbn)                           '依頼主_お届けメール区分
            .dataControlFixMap.Add("haitatsumail_kbn", Me.cmbHaitatsumailKbn)                       '依頼主_配達メール区分
            .dataControlFixMap.Add("saihaitatsumail_kbn", Me.cmbSaihaitatsumailKbn)                 '依頼主_再配達メール区分
            .dataControlFixMap.Add("niokurishiji_kbn", Me.cmbNiokurishijiKbn)                       '依頼主_荷送人指示区分
            ' haitatsujikan_kbn maps to the one combo filled through SetItems_SysCodSort.
            .dataControlFixMap.Add("haitatsujikan_kbn", Me.cmbHaitatsujikanKbn)                     '依頼主_配達時間帯区分
            .dataControlFixMap.Add("syukajikan_kbn", Me.cmbSyukajikanKbn)                           '依頼主_集荷時間区分
            .dataControlFixMap.Add("haitatsudome_kbn", Me.cmbHaitatsudomeKbn)                       '依頼主_配達留置希望区分
            .dataControlFixMap.Add("kyokudome_kbn", Me.cmbKyokudomeKbn)                             '依頼主_局留置希望区分
            .dataControlFixMap.Add("saki_com_member_id", Me.txtSakiComMemberIdFix)                  '依頼主_作業所お問い合わせ番号
            .dataControlFixMap.Add("saki_login_user_id", Me.txtSakiLoginUserIdFix)                  '依頼主_塊名
            ' The ten notes map to their Fix boxes in the same 01 to 10 order as every other
            ' section.
            .dataControlFixMap.Add("kokyaku_biko01", Me.txtKokyakuBiko01Fix)                        '依頼主_備考１
            .dataControlFixMap.Add("kokyaku_biko02", Me.txtKokyakuBiko02Fix)                        '依頼主_備考２
            .dataControlFixMap.Add("kokyaku_biko03", Me.txtKokyakuBiko03Fix)                        '依頼主_備考３
            .dataControlFixMap.Add("kokyaku_biko04", Me.txtKokyakuBiko04Fix)                        '依頼主_備考４
            .dataControlFixMap.Add("kokyaku_biko05", Me.txtKokyakuBiko05Fix)                        '依頼主_備考５
            .dataControlFixMap.Add("kokyaku_biko06", Me.txtKokyakuBiko06Fix)                        '依頼主_備考６
            .dataControlFixMap.Add("kokyaku_biko07", Me.txtKokyakuBiko07Fix)                        '依頼主_備考７
            .dataControlFixMap.Add("kokyaku_biko08", Me.txtKokyakuBiko08Fix)                        '依頼主_備考８
            .dataControlFixMap.Add("kokyaku_biko09", Me.txtKokyakuBiko09Fix)                        '依頼主_備考９
            .dataControlFixMap.Add("kokyaku_biko10", Me.txtKokyakuBiko10Fix)                        '依頼主_備考１０

            '項目名とラベルコントロールのマッピング
            .dataControlLblMap = New Dictionary(Of String, IControlEx)()
            ' 依頼主
            .dataControlLblMap.Add("kokyaku_goirai_sbt", Me.lblKokyakuGoiraiSbt)                    '依頼主_依頼主区分
            ' dataControlLblMap links each of the 44 keys to one caption label. The labels are
            ' typed as IControlEx as well, so one interface covers inputs, counterparts and labels
            ' alike.
            .dataControlLblMap.Add("kokyaku_otodoke_sbt", Me.lblKokyakuOtodokeSbt)                  '依頼主_郵便物等のお届け先区分
            .dataControlLblMap.Add("kokyaku_syuka_sbt", Me.lblKokyakuSyukaSbt)                      '依頼主_集荷依頼時の連絡先区分
            .dataControlLblMap.Add("kokyaku1_nm", Me.lblKokyaku1Nm)                                 '依頼主_名称１_低コスト名称
            .dataControlLblMap.Add("kokyaku2_nm", Me.lblKokyaku2Nm)                                 '依頼主_名称２_プラス作業所名
            .dataControlLblMap.Add("kokyakukana1_kn", Me.lblKokyakukana1Kn)                         '依頼主_名称１カナ
            .dataControlLblMap.Add("kokyakukana2_kn", Me.lblKokyakukana2Kn)                         '依頼主_名称２カナ
            .dataControlLblMap.Add("keisho_kbn", Me.lblKeishoKbn)                                   '依頼主_敬称
            .dataControlLblMap.Add("kokyaku_adr1", Me.lblKokyakuAdr1)                               '依頼主_住所１_低コスト住所
            .dataControlLblMap.Add("kokyaku_adr2", Me.lblKokyakuAdr2)                               '依頼主_住所２
            .dataControlLblMap.Add("kokyaku_adr3", Me.lblKokyakuAdr3)                               '依頼主_住所３
            ' The TEL, ZIP and FAX keys each get a single label, even though their inputs are
            ' split across several boxes.
            .dataControlLblMap.Add("kokyaku_tel", Me.lblKokyakuTel)                                 '依頼主_TEL
            .dataControlLblMap.Add("kokyaku_zip", Me.lblKokyakuZip)                                 '依頼主_郵便番号
            .dataControlLblMap.Add("kokyaku_intel", Me.lblKokyakuIntel)                             '依頼主_郵便番号
            .dataControlLblMap.Add("kokyaku_fax", Me.lblKokyakuFax)                                 '依頼主_FAX
            .dataControlLblMap.Add("kokyaku_jis", Me.lblKokyakuJis)                                 '依頼主_JIS
            .dataControlLblMap.Add("kiji1", Me.lblkiji1)                                            '依頼主_記事１
            .dataControlLblMap.Add("kiji2", Me.lblkiji2)                                            '依頼主_記事２
            .dataControlLblMap.Add("yubin_sbt", Me.lblYubinSbt)                                     '依頼主_郵便物種別
            .dataControlLblMap.Add("horei_sbt", Me.lblHoreiSbt)                                     '依頼主_法令種別
            .dataControlLblMap.Add("motochaku_sbt", Me.lblMotochakuSbt)                             '依頼主_元着区分
            ' With this entry the key print_no reaches txtPrintNo, cmbPrintNo and lblPrintNo
            ' across the three maps.
            .dataControlLblMap.Add("print_no", Me.lblPrintNo)                                       '依頼主_プリントNo
            .dataControlLblMap.Add("mail1_adr", Me.lblMail1Adr)                                     '依頼主_メールアドレス
            .dataControlLblMap.Add("kokyaku_key_cd", Me.lblKokyakuKeyCd)                            '依頼主_キー
            .dataControlLblMap.Add("todokemail_kbn", Me.lblTodokemailKbn)                           '依頼主_お届けメール区分
            .dataControlLblMap.Add("haitatsumail_kbn", Me.lblHaitatsumailKbn)                       '依頼主_配達メール区分
            .dataControlLblMap.Add("saihaitatsumail_kbn", Me.lblSaihaitatsumailKbn)                 '依頼主_再配達メール区分
            .dataControlLblMap.Add("niokurishiji_kbn", Me.lblNiokurishijiKbn)                       '依頼主_荷送人指示区分
            .dataControlLblMap.Add("haitatsujikan_kbn", Me.lblHaitatsujikanKbn)                     '依頼主_配達時間帯区分
            .dataControlLblMap.Add("syukajikan_kbn", Me.lblSyukajikanKbn)                           '依頼主_集荷時間区分
            .dataControlLblMap.Add("haitatsudome_kbn", Me.lblHaitatsudomeKbn)                       '依頼主_配達留置希望区分
            .dataControlLblMap.Add("kyokudome_kbn", Me.lblKyokudomeKbn)                             '依頼主_局留置希望区分
            .dataControlLblMap.Add("saki_com_member_id", Me.lblSakiComMemberId)                     '依頼主_作業所お問い合わせ番号
            .dataControlLblMap.Add("saki_login_user_id", Me.lblSakiLoginUserId)                     '依頼主_塊名
            .dataControlLblMap.Add("kokyaku_biko01", Me.lblKokyakuBiko01)                           '依頼主_備考１
            .dataControlLblMap.Add("kokyaku_biko02", Me.lblKokyakuBiko02)                           '依頼主_備考２
            .dataControlLblMap.Add("kokyaku_biko03", Me.lblKokyakuBiko03)                           '依頼主_備考３
            .dataControlLblMap.Add("kokyaku_biko04", Me.lblKokyakuBiko04)                           '依頼主_備考４
            .dataControlLblMap.Add("kokyaku_biko05", Me.lblKokyakuBiko05)                           '依頼主_備考５
            .dataControlLblMap.Add("kokyaku_biko06", Me.lblKokyakuBiko06)                           '依頼主_備考６
            .dataControlLblMap.Add("kokyaku_biko07", Me.lblKokyakuBiko07)                           '依頼主_備考７
            .dataControlLblMap.Add("kokyaku_biko08", Me.lblKokyakuBiko08)                           '依頼主_備考８
            .dataControlLblMap.Add("kokyaku_biko09", Me.lblKokyakuBiko09)                           '依頼主_備考９
            ' kokyaku_biko10 is the last key, and all three maps now hold the same 44 keys. A
            ' field added to only one map would not be found by its key in the other two.
            .dataControlLblMap.Add("kokyaku_biko10", Me.lblKokyakuBiko10)                           '依頼主_備考１０

        End With

    End Sub

End Class
