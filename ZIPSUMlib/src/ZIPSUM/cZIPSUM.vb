' Computes the postage for one item. It normalizes the ship date and the parameters, then looks up
' the base fare, delivery-designation surcharge, registered-mail fee and cash-on-delivery fee in
' the postage rate master. The amounts go back through ByRef outputs, together with a subtotal and
' a receipt total. The caller must run INIT first, which opens the connection and creates the
' lookup object, then call Sum once per item and close at the end. Every rate query goes through
' one shared T999ZIPSUM_Class instance: Sub_T999ZIPSUM_start writes the search keys into its
' fields and runs the query, and each caller reads the rates back from those fields straight away.
' The date-level select runs only when the ship date differs from the one cached in
' s_Blk_hassou_ymd.
Imports priralor.DBCtl
Namespace ZIPSUM
Public Class cZIPSUM


    ''' <summary>
    ''' Connection created in INIT and handed to the lookup object; close shuts it and sets it back
    ''' to Nothing.
    ''' </summary>
    Private dbc As DbClass = Nothing
    ''' <summary>
    ''' Single lookup object shared by every rate query. Its fields carry search keys in and rates
    ''' out, so each result must be read before the next Sub_T999ZIPSUM_start call overwrites them.
    ''' </summary>
    Private cT999ZIPSUM As T999ZIPSUM_Class = Nothing
    ''' <summary>
    ''' Ship date (yyyymmdd) whose rate block was last loaded by Sub_T999ZIPSUM_select. INIT resets
    ''' it to empty, so the first Sum after INIT always runs the date query.
    ''' </summary>
    Private s_Blk_hassou_ymd As String = ""


    ''' <summary>
    ''' Construction opens nothing. INIT must run before Sum, because Sum and its helpers use the
    ''' dbc and cT999ZIPSUM fields that INIT creates.
    ''' </summary>
    Public Sub New()

    End Sub


    '初期処理
    Public Function INIT() As Integer

        ' Failures are shown in a message box and INIT returns -1. If this fails, dbc or cT999ZIPSUM stays
        ' Nothing, and a later Sum lands in its exception handler and returns -1.
        Try

            ' DBコネクション確立
            dbc = New DbClass
            ' T999 選択クラス
            cT999ZIPSUM = New T999ZIPSUM_Class(dbc)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生001")
            Return -1
        End Try

        'キーリセット
        s_Blk_hassou_ymd = ""

    End Function

    '終了処理
    Public Function close() As Integer

        ' Releases the lookup object before the connection it was built on. Each field is set to
        ' Nothing after closing, so a second call does nothing. There is no Return, so the
        ' function yields the Integer default 0, even after an exception.
        Try

            If cT999ZIPSUM IsNot Nothing Then
                cT999ZIPSUM.close()
                cT999ZIPSUM = Nothing
            End If

            ' DBコネクションクローズ
            If dbc IsNot Nothing Then
                dbc.close()
                dbc = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生002")

        Finally
        End Try

    End Function

    ''' <summary>
    ''' Returns the status of the base-fare lookup, or -1 on a parameter error or exception. The
    ''' statuses of the surcharge, registered and COD lookups go into i_RtnSts_P and do not change
    ''' the return value; a failed one only leaves its amount at zero. All outputs are zeroed first,
    ''' so every early exit leaves zeros rather than the caller's old values.
    ''' </summary>
    Public Function Sum(ByVal hassou_ymd As String _
                      , ByVal com_member_id As String _
                      , ByVal com_pc_id As String _
                      , ByVal login_group_id As String _
                      , ByVal login_user_id As String _
                      , ByVal yubin_sbt As String _
                      , ByVal yumail_spsiyo_kbn As String _
                      , ByVal kakitome_security_sbt As String _
                      , ByVal haitatsushitei_sbt As String _
                      , ByVal daibiki_sbt As String _
                      , ByVal atsusa_sbt As String _
                      , ByVal teikeigaikikakugai_flg As String _
                      , ByVal haiten_area As String _
                      , ByVal haitatsushitei_yobi_sbt As String _
                      , ByVal jigyoshoshishobako_kbn As String _
                      , ByVal songaiyosyo_amn As Integer _
                      , ByVal shohin_jyuryo_amn As Integer _
                      , ByVal daibiki_shinadai_kingaku As Integer _
                      , ByRef unchin_amn As Integer _
                      , ByRef kihonryokin_amn As Integer _
                      , ByRef warimashi_amn As Integer _
                      , ByRef sokutatsushitei_amn As Integer _
                      , ByRef waribiki_amn As Integer _
                      , ByRef yuubinsyokei_amn As Integer _
                      , ByRef kakitome_amn As Integer _
                      , ByRef daibiki_hikikae_amn As Integer _
                      , ByRef sonota_amn As Integer _
                      , ByRef ryosyu_amn As Integer _
                      , ByRef sikiichi_jyuryo_amn As Integer _
                       ) As Integer


        Dim i_RtnSts As Integer = 0     '例外フラグ
        ' Holds statuses that only decide an early exit or are discarded; i_RtnSts alone is
        ' returned.
        Dim i_RtnSts_P As Integer = 0   '例外フラグ（Param）
        Dim s_Sum_hassou_ymd As String = "" '正規化した発送年月日
        ' Two key sets are built. The s_Com_* set comes from Sub_com_member with code "0" and is
        ' used for the surcharge, registered and COD lookups. The s_* set comes from the caller's
        ' yumail_spsiyo_kbn and is used only for the base fare.
        Dim s_Com_com_member_id As String = "" '正規化した契約IDユーザID
        Dim s_Com_com_pc_id As String = ""
        Dim s_Com_login_group_id As String = ""
        Dim s_Com_login_user_id As String = ""
        Dim s_Com_member_id As String = "" '正規化した契約IDユーザID
        Dim s_Com_pc_id As String = ""
        Dim s_Login_group_id As String = ""
        Dim s_Login_user_id As String = ""
        Dim i_unchin_amn As Integer = 0
        Dim i_warimashi_amn As Integer = 0
        Dim i_sokutatsushitei_amn As Integer = 0
        Dim i_waribiki_amn As Integer = 0
        Dim i_kakitome_amn As Integer = 0
        Dim i_daibiki_hikikae_amn As Integer = 0


        Try
            '■初期化===============================================

            i_RtnSts = 0
            i_unchin_amn = 0
            i_warimashi_amn = 0
            i_sokutatsushitei_amn = 0
            i_waribiki_amn = 0
            i_kakitome_amn = 0
            i_daibiki_hikikae_amn = 0

            '返却項目の初期化
            Sum_Clear(unchin_amn _
                      , kihonryokin_amn _
                      , warimashi_amn _
                      , sokutatsushitei_amn _
                      , waribiki_amn _
                      , yuubinsyokei_amn _
                      , kakitome_amn _
                      , daibiki_hikikae_amn _
                      , sonota_amn _
                      , ryosyu_amn _
                      , sikiichi_jyuryo_amn)

            '発送年月日編集
            Call Sum_hassou_ymd_check(s_Sum_hassou_ymd _
                                  , hassou_ymd)

            '■項目チェック=============================================
            i_RtnSts_P = Sum_Param_check(com_member_id _
                                   , com_pc_id _
                                   , login_group_id _
                                   , login_user_id _
                                   , yubin_sbt _
                                   , yumail_spsiyo_kbn _
                                   , kakitome_security_sbt _
                                   , haitatsushitei_sbt _
                                   , daibiki_sbt _
                                   , atsusa_sbt _
                                   , teikeigaikikakugai_flg _
                                   , haiten_area _
                                    , haitatsushitei_yobi_sbt _
                                    , jigyoshoshishobako_kbn _
                                   )

            ' Only an empty yubin_sbt makes the check fail. The other empty codes are replaced by
            ' "0" in Sum's own parameters, because they are passed ByRef, so every later step sees
            ' "0" instead of an empty string.
            If i_RtnSts_P < 0 Then
                i_RtnSts = -1
                GoTo endstep
            End If

            ' A weight of zero or less ends with status 0 and all amounts zero. The exception is
            ' yubin_sbt "9", which alone goes on to pricing without a weight.
            If shohin_jyuryo_amn <= 0 Then
                If yubin_sbt <> "9" Then
                    i_RtnSts = 0
                    GoTo endstep
                End If
            End If

            '■データ抽出: 指定発送日で 
            '   郵便料金マスタテーブル(T999ZIPSUM) から抽出する
            i_RtnSts = Sub_T999ZIPSUM_select(s_Sum_hassou_ymd)

            '■データ抽出: 指定計算対象料金(運賃)
            '   郵便料金マスタ(T999ZIPSUM)から抽出する
            Call Sub_com_member(yumail_spsiyo_kbn _
                               , com_member_id _
                               , com_pc_id _
                               , login_group_id _
                               , login_user_id _
                               , s_Com_member_id _
                               , s_Com_pc_id _
                               , s_Login_group_id _
                               , s_Login_user_id)


            ' Passing "0" always yields the Z-filled placeholder keys, whatever IDs the caller
            ' gave.
            Call Sub_com_member("0" _
                               , com_member_id _
                               , com_pc_id _
                               , login_group_id _
                               , login_user_id _
                               , s_Com_com_member_id _
                               , s_Com_com_pc_id _
                               , s_Com_login_group_id _
                               , s_Com_login_user_id)

            ' This assignment replaces the status of the date select, so Sum's result reflects the
            ' base-fare lookup.
            i_RtnSts = Sub_sum_unchin(s_Sum_hassou_ymd _
                           , s_Com_member_id _
                           , s_Com_pc_id _
                           , s_Login_group_id _
                           , s_Login_user_id _
                           , yubin_sbt _
                           , yumail_spsiyo_kbn _
                           , haiten_area _
                           , shohin_jyuryo_amn _
                           , atsusa_sbt _
                           , teikeigaikikakugai_flg _
                           , i_unchin_amn _
                           , sikiichi_jyuryo_amn)

            ' The base fare fills both unchin_amn and kihonryokin_amn. When the lookup fails, both
            ' are 0, because Sub_sum_unchin zeroes its output.
            unchin_amn = i_unchin_amn
            kihonryokin_amn = i_unchin_amn

            '■データ抽出: 指定計算対象料金(割増)
            '   郵便料金マスタ(t999zipsum)から抽出する
            i_RtnSts_P = Sub_sum_warimashi(s_Sum_hassou_ymd _
                           , s_Com_com_member_id _
                           , s_Com_com_pc_id _
                           , s_Com_login_group_id _
                           , s_Com_login_user_id _
                           , yubin_sbt _
                           , yumail_spsiyo_kbn _
                           , haitatsushitei_sbt _
                           , haitatsushitei_yobi_sbt _
                           , jigyoshoshishobako_kbn _
                           , shohin_jyuryo_amn _
                           , i_warimashi_amn _
                           , i_sokutatsushitei_amn _
                           , teikeigaikikakugai_flg)

            ' sokutatsushitei_amn is only reported; it is not added to the subtotal below, where
            ' only the surcharge enters. Example: base 100 and surcharge 30 give yuubinsyokei_amn
            ' 130.
            warimashi_amn = i_warimashi_amn
            sokutatsushitei_amn = i_sokutatsushitei_amn

            '■データ抽出: 指定計算対象料金(割引)
            '   料金ができた後に求める
            i_waribiki_amn = 0

            '郵便小計と休日、時間指定料金の算出
            '料金ができた後で 割引額 は今のところ０
            yuubinsyokei_amn = kihonryokin_amn + i_warimashi_amn - i_waribiki_amn

            '■データ抽出: 指定計算対象料金(書留)
            '   郵便料金マスタ(T999ZIPSUM)から抽出する  

            i_RtnSts_P = Sub_sum_kakitome(s_Sum_hassou_ymd _
                           , s_Com_com_member_id _
                           , s_Com_com_pc_id _
                           , s_Com_login_group_id _
                           , s_Com_login_user_id _
                           , yubin_sbt _
                           , yumail_spsiyo_kbn _
                           , kakitome_security_sbt _
                           , songaiyosyo_amn _
                           , shohin_jyuryo_amn _
                           , i_kakitome_amn _
                           , teikeigaikikakugai_flg)

            kakitome_amn = i_kakitome_amn

            '■データ抽出: 着代引き料金 
            '   郵便料金マスタ(T999ZIPSUM)から抽出する
            i_RtnSts_P = Sub_sum_daibiki(s_Sum_hassou_ymd _
                           , s_Com_com_member_id _
                           , s_Com_com_pc_id _
                           , s_Com_login_group_id _
                           , s_Com_login_user_id _
                           , yubin_sbt _
                           , yumail_spsiyo_kbn _
                           , daibiki_sbt _
                           , shohin_jyuryo_amn _
                           , i_daibiki_hikikae_amn _
                           , teikeigaikikakugai_flg)

            ' sonota_amn is registered fee plus COD fee, and ryosyu_amn adds it to the subtotal.
            ' Example: registered 50 and COD 20 give sonota_amn 70; with subtotal 130, ryosyu_amn
            ' is 200.
            daibiki_hikikae_amn = i_daibiki_hikikae_amn


            '■その他料金を計算
            sonota_amn = kakitome_amn

            '書留料金+代引き引換料金
            sonota_amn = sonota_amn + i_daibiki_hikikae_amn

            '領収料金
            ryosyu_amn = yuubinsyokei_amn + sonota_amn


' The parameter and weight exits jump here with the outputs still zero from Sum_Clear.
endstep:


        Catch ex As Exception

            ' An exception part-way through keeps any outputs already assigned and makes Sum
            ' return -1.
            MsgBox(ex.Message, , "例外発生003")
            i_RtnSts = -1

        Finally
        End Try

        Return i_RtnSts

    End Function
    ''' <summary>
    ''' Zeroes all eleven ByRef outputs of Sum. Sum calls it before any check, so each exit path
    ''' starts from zeros.
    ''' </summary>
    Public Sub Sum_Clear(ByRef unchin_amn As Integer _
                      , ByRef kihonryokin_amn As Integer _
                      , ByRef warimashi_amn As Integer _
                      , ByRef sokutatsushitei_amn As Integer _
                      , ByRef waribiki_amn As Integer _
                      , ByRef yuubinsyokei_amn As Integer _
                      , ByRef kakitome_amn As Integer _
                      , ByRef daibiki_hikikae_amn As Integer _
                      , ByRef sonota_amn As Integer _
                      , ByRef ryosyu_amn As Integer _
                      , ByRef sikiichi_jyuryo_amn As Integer _
                       )

        unchin_amn = 0
        kihonryokin_amn = 0
        warimashi_amn = 0
        sokutatsushitei_amn = 0
        waribiki_amn = 0
        yuubinsyokei_amn = 0
        kakitome_amn = 0
        daibiki_hikikae_amn = 0
        sonota_amn = 0
        ryosyu_amn = 0
        sikiichi_jyuryo_amn = 0

    End Sub

    ''' <summary>
    ''' Turns a free-form date into an eight-digit yyyymmdd string. It gathers up to three runs of
    ''' half- or full-width digits separated by any other character and pads the second and third
    ''' runs to two digits. The runs are then joined, prefixed with "20" when they total exactly six
    ''' digits, then padded or cut to eight. A null or empty input yields today's date. hassou_ymd
    ''' is only read, although it is ByRef.
    ''' </summary>
    Public Sub Sum_hassou_ymd_check(ByRef s_Sum_hassou_ymd As String _
                                  , ByRef hassou_ymd As String _
                                    )
        Dim i As Integer
        Dim j As Integer
        Dim ss() As String
        Dim dt As Date

        If String.IsNullOrEmpty(hassou_ymd) = False Then

            ' ss holds three digit groups in year, month, day order; j indexes the group being
            ' filled.
            ReDim ss(2)
            j = 0
            i = 0

            s_Sum_hassou_ymd = ""
            j = 0
            ss(j) = ""

            ' Each full-width digit is mapped to its ASCII digit. Any other character closes the
            ' current group, but only if that group already has digits, so repeated separators
            ' create no empty groups.
            Do While i < hassou_ymd.Length
                If hassou_ymd.Substring(i, 1) >= "0" AndAlso hassou_ymd.Substring(i, 1) <= "9" Then
                    ss(j) = ss(j) & hassou_ymd.Substring(i, 1)
                ElseIf hassou_ymd.Substring(i, 1) = "０" Then
                    ss(j) = ss(j) & "0"
                ElseIf hassou_ymd.Substring(i, 1) = "１" Then
                    ss(j) = ss(j) & "1"
                ElseIf hassou_ymd.Substring(i, 1) = "２" Then
                    ss(j) = ss(j) & "2"
                ElseIf hassou_ymd.Substring(i, 1) = "３" Then
                    ss(j) = ss(j) & "3"
                ElseIf hassou_ymd.Substring(i, 1) = "４" Then
                    ss(j) = ss(j) & "4"
                ElseIf hassou_ymd.Substring(i, 1) = "５" Then
                    ss(j) = ss(j) & "5"
                ElseIf hassou_ymd.Substring(i, 1) = "６" Then
                    ss(j) = ss(j) & "6"
                ElseIf hassou_ymd.Substring(i, 1) = "７" Then
                    ss(j) = ss(j) & "7"
                ElseIf hassou_ymd.Substring(i, 1) = "８" Then
                    ss(j) = ss(j) & "8"
                ElseIf hassou_ymd.Substring(i, 1) = "９" Then
                    ss(j) = ss(j) & "9"
                Else
                    If ss(j) <> "" Then
                        If j < (ss.Length - 1) Then
                            j = j + 1
                            ss(j) = ""
                        Else
                            ' Once the third group is closed, the next separator ends the scan,
                            ' and anything after it is ignored.
                            Exit Do
                        End If
                    End If
                End If
                i = i + 1

            Loop
            ' If the input ends in a separator, j points at an empty group, which adds nothing to
            ' the join.
            For i = 0 To j
                If i >= 1 And i <= 2 Then
                    ' Only single-digit month and day groups are padded; the year group is kept as
                    ' typed. Example: "1/2/3" joins to "1" + "02" + "03" = "10203".
                    If ss(i).Length > 0 AndAlso ss(i).Length < 2 Then
                        ss(i) = ss(i).PadLeft(2, "0"c)
                    End If
                End If
                s_Sum_hassou_ymd = s_Sum_hassou_ymd & ss(i)

            Next
            ' Exactly six digits means a two-digit year, month and day, so "20" is prefixed. Other
            ' lengths are left alone, so "10203" (five digits) gets no prefix.
            If s_Sum_hassou_ymd.Length = 6 Then
                s_Sum_hassou_ymd = "20" & s_Sum_hassou_ymd
            End If
            ' Short results are right-padded with zeros and long ones are cut to eight. "10203"
            ' becomes "10203000", and an input with no digits at all becomes "00000000".
            s_Sum_hassou_ymd = s_Sum_hassou_ymd.PadRight(8, "0"c).Substring(0, 8)

        Else
            dt = Date.Now
            ' Builds yyyymmdd arithmetically: year*10000 + month*100 + day. For example, month 3
            ' and day 7 contribute 307.
            s_Sum_hassou_ymd = (dt.Year * 10000 + dt.Month * 100 + dt.Day).ToString
        End If


    End Sub
    ''' <summary>
    ''' Normalizes the parameters in place through ByRef: null or empty IDs become "" and null or
    ''' empty codes become "0". Returns 0, or -1 when yubin_sbt is empty or an exception occurs.
    ''' </summary>
    Public Function Sum_Param_check(ByRef com_member_id As String _
                      , ByRef com_pc_id As String _
                      , ByRef login_group_id As String _
                      , ByRef login_user_id As String _
                      , ByRef yubin_sbt As String _
                      , ByRef yumail_spsiyo_kbn As String _
                      , ByRef kakitome_security_sbt As String _
                      , ByRef haitatsushitei_sbt As String _
                      , ByRef daibiki_sbt As String _
                      , ByRef atsusa_sbt As String _
                      , ByRef teikeigaikikakugai_flg As String _
                      , ByRef haiten_area As String _
                      , ByRef haitatsushitei_yobi_sbt As String _
                      , ByRef jigyoshoshishobako_kbn As String _
                       ) As Integer

        Dim i_RtnSts_P As Integer = 0

        Try
            '■項目チェック=============================================

            If String.IsNullOrEmpty(com_member_id) = True Then
                com_member_id = ""
            End If
            If String.IsNullOrEmpty(com_pc_id) = True Then
                com_pc_id = ""
            End If
            If String.IsNullOrEmpty(login_group_id) = True Then
                login_group_id = ""
            End If

            If String.IsNullOrEmpty(login_user_id) = True Then
                login_user_id = ""
            End If

            '郵便小種別がない場合はパラメータエラーとする
            If String.IsNullOrEmpty(yubin_sbt) = True Then
                ' Leaving here skips the "0" defaults below, which does not matter because Sum
                ' stops on -1.
                i_RtnSts_P = -1
                GoTo endstep
            End If

            '上記以外でパラメータが０である個所は
            '初期化フェイズでデフォルトの０を設定するだけにする
            If String.IsNullOrEmpty(yumail_spsiyo_kbn) = True Then
                yumail_spsiyo_kbn = "0"
            End If

            If String.IsNullOrEmpty(kakitome_security_sbt) = True Then
                kakitome_security_sbt = "0"
            End If

            If String.IsNullOrEmpty(haitatsushitei_sbt) = True Then
                haitatsushitei_sbt = "0"
            End If

            If String.IsNullOrEmpty(daibiki_sbt) = True Then
                daibiki_sbt = "0"
            End If

            If String.IsNullOrEmpty(haiten_area) = True Then
                haiten_area = "0"
            End If

            If String.IsNullOrEmpty(haitatsushitei_yobi_sbt) = True Then
                haitatsushitei_yobi_sbt = "0"
            End If

            If String.IsNullOrEmpty(jigyoshoshishobako_kbn) = True Then
                jigyoshoshishobako_kbn = "0"
            End If


            If String.IsNullOrEmpty(atsusa_sbt) = True Then
                atsusa_sbt = "0"
            End If

            If String.IsNullOrEmpty(teikeigaikikakugai_flg) = True Then
                teikeigaikikakugai_flg = "0"
            End If

            i_RtnSts_P = 0


        Catch ex As Exception

            MsgBox(ex.Message, , "例外発生004")
            i_RtnSts_P = -1

        Finally
        End Try
endstep:
        Return i_RtnSts_P

    End Function


    ''' <summary>
    ''' Chooses the member keys for a lookup. Only code "3" passes the caller's four IDs through;
    ''' any other code replaces them with placeholders made only of Z characters.
    ''' </summary>
    Private Sub Sub_com_member(ByVal yumail_spsiyo_kbn As String _
                      , ByVal com_member_id As String _
                      , ByVal com_pc_id As String _
                      , ByVal login_group_id As String _
                      , ByVal login_user_id As String _
                      , ByRef s_Com_member_id As String _
                      , ByRef s_Com_pc_id As String _
                      , ByRef s_Login_group_id As String _
                      , ByRef s_Login_user_id As String _
                        )

        Try
            If yumail_spsiyo_kbn <> "3" Then
                s_Com_member_id = ""
                s_Com_pc_id = ""
                s_Login_group_id = ""
                s_Login_user_id = ""
                ' PadRight on an empty string gives that many Z characters: 8 for the member ID, 4
                ' for the PC ID, 30 each for group and user.
                s_Com_member_id = s_Com_member_id.PadRight(8, "Z"c)
                s_Com_pc_id = s_Com_pc_id.PadRight(4, "Z"c)
                s_Login_group_id = s_Login_group_id.PadRight(30, "Z"c)
                s_Login_user_id = s_Login_user_id.PadRight(30, "Z"c)
                Exit Sub
            End If

            s_Com_member_id = com_member_id
            s_Com_pc_id = com_pc_id
            s_Login_group_id = login_group_id
            s_Login_user_id = login_user_id


        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生005")
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the base fare. The key holds only the yumail code, thickness and non-standard flag,
    ''' with the three option positions fixed to "0". It uses the caller's delivery area and the
    ''' member keys, then reads the fare and weight fields from the shared lookup object.
    ''' </summary>
    Private Function Sub_sum_unchin(ByVal hassou_ymd As String _
                      , ByVal s_Com_member_id As String _
                      , ByVal s_Com_pc_id As String _
                      , ByVal s_Login_group_id As String _
                      , ByVal s_Login_user_id As String _
                      , ByVal yubin_sbt As String _
                      , ByVal yumail_spsiyo_kbn As String _
                      , ByVal haiten_area As String _
                      , ByVal shohin_jyuryo_amn As Integer _
                      , ByVal atsusa_sbt As String _
                      , ByVal teikeigaikikakugai_flg As String _
                      , ByRef unchin_amn As Integer _
                      , ByRef sikiichi_jyuryo_amn As Integer _
                    ) As Integer

        Dim i_RtnSts As Integer = -1
        Dim s_Yubin_kbn As String = ""
        Dim s_Haiten_area As String = ""
        Dim i_unchin_kin As Integer = 0 '運賃

        '初期化
        i_RtnSts = -1
        ' 料金の計算の変数を設定
        i_unchin_kin = 0


        ' 料金の計算の変数を設定
        Call Sub_Yubin_kbn(yumail_spsiyo_kbn _
                         , "0" _
                         , "0" _
                         , "0" _
                         , atsusa_sbt _
                         , teikeigaikikakugai_flg _
                         , s_Yubin_kbn _
                           )

        ' Only this lookup uses the caller's haiten_area; the surcharge, registered and COD
        ' lookups all pass "0".
        s_Haiten_area = haiten_area

        Try

            '郵便料金マスタ(t999zipsum)から抽出する
            i_RtnSts = Sub_T999ZIPSUM_start(hassou_ymd _
                       , s_Com_member_id _
                       , s_Com_pc_id _
                       , s_Login_group_id _
                       , s_Login_user_id _
                       , yubin_sbt _
                       , s_Yubin_kbn _
                       , s_Haiten_area _
                       , shohin_jyuryo_amn)

            ' i_jyuryo was set to the item weight before the query, so sikiichi_jyuryo_amn gets
            ' whatever value the lookup leaves there. On failure it keeps the zero from Sum_Clear.
            If i_RtnSts >= 0 Then
                i_unchin_kin = cT999ZIPSUM.i_kihon_kin
                sikiichi_jyuryo_amn = cT999ZIPSUM.i_jyuryo
            End If
            ' Branching out of the Try still runs the Finally block, which copies the fare into
            ' unchin_amn, or 0 when the status is negative.
            GoTo endstep


        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生006")
            i_RtnSts = -1

        Finally

            If i_RtnSts >= 0 Then
                unchin_amn = i_unchin_kin
            Else
                unchin_amn = 0
            End If

        End Try
endstep:

        Return i_RtnSts


    End Function
    ''' <summary>
    ''' Computes the delivery-designation surcharge. The key holds only the yumail code,
    ''' haitatsushitei_sbt and the non-standard flag, with area "0".
    ''' </summary>
    Private Function Sub_sum_warimashi(ByVal hassou_ymd As String _
                      , ByVal s_Com_com_member_id As String _
                      , ByVal s_Com_com_pc_id As String _
                      , ByVal s_Com_login_group_id As String _
                      , ByVal s_Com_login_user_id As String _
                      , ByVal yubin_sbt As String _
                      , ByVal yumail_spsiyo_kbn As String _
                      , ByVal haitatsushitei_sbt As String _
                      , ByVal haitatsushitei_yobi_sbt As String _
                      , ByVal jigyoshoshishobako_kbn As String _
                      , ByVal shohin_jyuryo_amn As Integer _
                      , ByRef Warimashi_amn As Integer _
                      , ByRef Sokutatsushitei_amn As Integer _
                      , ByVal teikeigaikikakugai_flg As String _
                      ) As Integer

        Dim i_RtnSts As Integer = -1
        Dim s_Yubin_kbn As String = ""
        Dim s_Haiten_area As String = ""
        Dim kihon_warimasi As Integer = 0 '基本割増
        Dim option_warimasi As Integer = 0 '追加割増

        '初期化
        i_RtnSts = -1
        '配達指定による割増の初期化
        kihon_warimasi = 0
        ' The early Return below for code "0" still passes through Finally, which then sets both
        ' outputs to these zeros.
        option_warimasi = 0

        ' 料金の計算の変数を設定
        Call Sub_Yubin_kbn(yumail_spsiyo_kbn _
                         , haitatsushitei_sbt _
                         , "0" _
                         , "0" _
                         , "0" _
                         , teikeigaikikakugai_flg _
                         , s_Yubin_kbn)

        '配送地域はサーバから
        s_Haiten_area = "0"
        Try

            If haitatsushitei_sbt = "0" Then
                i_RtnSts = 0
                Return i_RtnSts
            End If

            '郵便料金マスタ(t999zipsum)から抽出する
            i_RtnSts = Sub_T999ZIPSUM_start(hassou_ymd _
                                          , s_Com_com_member_id _
                                          , s_Com_com_pc_id _
                                          , s_Com_login_group_id _
                                          , s_Com_login_user_id _
                                          , yubin_sbt _
                                          , s_Yubin_kbn _
                                          , s_Haiten_area _
                                          , shohin_jyuryo_amn)

            If i_RtnSts >= 0 Then

                ' Each listed code starts from i_kihon_warimasi. Sokutatsushitei_amn gets a value
                ' only for "1" and "2", where it equals the surcharge. A code not listed leaves
                ' both amounts at 0, even when the lookup status is 0 or higher.
                Select Case haitatsushitei_sbt
                    Case "2"
                        'サーバ再配達 or WEBお届け時間変更
                        kihon_warimasi = cT999ZIPSUM.i_kihon_warimasi
                        ' WEB予約時間指定再配達（日時指定あり）(サーバからのCSVでの時)
                        If haitatsushitei_yobi_sbt = "1" Then
                            ' Example: a base surcharge of 100 and an option of 40 give a
                            ' surcharge of 140, and Sokutatsushitei_amn is also 140.
                            kihon_warimasi = kihon_warimasi + cT999ZIPSUM.i_option_warimasi
                        End If
                        option_warimasi = kihon_warimasi
                    Case "1"
                        'WEBお届け予定変更
                        kihon_warimasi = cT999ZIPSUM.i_kihon_warimasi
                        option_warimasi = kihon_warimasi
                    Case "4"
                        'TEL予約時間指定
                        kihon_warimasi = cT999ZIPSUM.i_kihon_warimasi
                        If jigyoshoshishobako_kbn = "1" Then
                            ' For code "4" with jigyoshoshishobako_kbn "1", i_option_waribiki is
                            ' subtracted: 100 minus 20 gives 80.
                            kihon_warimasi = kihon_warimasi - cT999ZIPSUM.i_option_waribiki
                        End If
                    Case "5"
                        '代理代理
                        kihon_warimasi = cT999ZIPSUM.i_kihon_warimasi
                    Case "3"
                        'WEB予約時間指定新規
                        kihon_warimasi = cT999ZIPSUM.i_kihon_warimasi
                    Case "6"
                        '時間指定変更
                        kihon_warimasi = cT999ZIPSUM.i_kihon_warimasi
                    Case "7"
                        '即達郵便
                        kihon_warimasi = cT999ZIPSUM.i_kihon_warimasi
                    Case "8"
                        '事業所 or 自己宛時間指定
                        kihon_warimasi = cT999ZIPSUM.i_kihon_warimasi
                End Select

            End If
            GoTo endstep


        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生007")
            i_RtnSts = -1

        Finally

            ' Finally runs on every exit, including the early Return and the GoTo, so both outputs
            ' are always assigned: the computed amounts when the status is 0 or higher, zeros
            ' otherwise.
            If i_RtnSts >= 0 Then

                Warimashi_amn = kihon_warimasi
                Sokutatsushitei_amn = option_warimasi
            Else
                Warimashi_amn = 0
                Sokutatsushitei_amn = 0
            End If

        End Try
endstep:
        Return i_RtnSts

    End Function
    ''' <summary>
    ''' Computes the registered-mail fee. kakitome_security_sbt fills the third key position, and
    ''' "0" means none, returning status 0 with fee 0. The fee starts at i_kihon_warimasi. For code
    ''' "2" with a declared amount above i_kihon_gaku, extra units are charged on top.
    ''' </summary>
    Private Function Sub_sum_kakitome(ByVal hassou_ymd As String _
                      , ByVal s_Com_com_member_id As String _
                      , ByVal s_Com_com_pc_id As String _
                      , ByVal s_Com_login_group_id As String _
                      , ByVal s_Com_login_user_id As String _
                      , ByVal yubin_sbt As String _
                      , ByVal yumail_spsiyo_kbn As String _
                      , ByVal kakitome_security_sbt As String _
                      , ByVal songaiyosyo_amn As Integer _
                      , ByVal shohin_jyuryo_amn As Integer _
                      , ByRef kakitome_amn As Integer _
                      , ByVal teikeigaikikakugai_flg As String _
                      ) As Integer

        Dim i_RtnSts As Integer = -1
        Dim s_Yubin_kbn As String = ""
        Dim s_Haiten_area As String = ""
        Dim i_kihon_kin As Integer = 0 '基本額
        Dim option_warimasi As Integer = 0 '追加単位数

        '初期化
        i_RtnSts = -1
        i_kihon_kin = 0


        ' 料金の計算の変数を設定
        Call Sub_Yubin_kbn(yumail_spsiyo_kbn _
                         , "0" _
                         , kakitome_security_sbt _
                         , "0" _
                         , "0" _
                         , teikeigaikikakugai_flg _
                         , s_Yubin_kbn)

        '配送地域はサーバから
        s_Haiten_area = "0"

        Try

            '書留がない場合はゼロ件で戻す
            If kakitome_security_sbt = "0" Then
                i_RtnSts = 0
                Return i_RtnSts
            End If


            '郵便料金マスタ(t999zipsum)から抽出する
            i_RtnSts = Sub_T999ZIPSUM_start(hassou_ymd _
                                          , s_Com_com_member_id _
                                          , s_Com_com_pc_id _
                                          , s_Com_login_group_id _
                                          , s_Com_login_user_id _
                                          , yubin_sbt _
                                          , s_Yubin_kbn _
                                          , s_Haiten_area _
                                          , shohin_jyuryo_amn)

            '郵便料金マスタ(T999ZIPSUM)から抽出結果を編集する
            '書留料金
            If i_RtnSts >= 0 Then
                i_kihon_kin = cT999ZIPSUM.i_kihon_warimasi

                ' The units step runs only when i_kihon_gaku and i_option_gaku are both positive,
                ' so the division below never has a zero divisor. The declared amount is capped at
                ' i_jyogen_gaku.
                If kakitome_security_sbt = "2" And _
                   cT999ZIPSUM.i_kihon_gaku > 0 And _
                   cT999ZIPSUM.i_option_gaku > 0 AndAlso _
                   songaiyosyo_amn > cT999ZIPSUM.i_kihon_gaku Then

                    If songaiyosyo_amn > cT999ZIPSUM.i_jyogen_gaku Then
                        ' Units are found by ceiling division: (min(declared, cap) - base + step -
                        ' 1) \ step. With base 100, step 50 and cap 500, a declared 260 gives (160
                        ' + 49) \ 50 = 4 units. A declared 800 is capped, giving (400 + 49) \ 50 =
                        ' 8 units.
                        option_warimasi = (cT999ZIPSUM.i_jyogen_gaku - cT999ZIPSUM.i_kihon_gaku _
                                        + (cT999ZIPSUM.i_option_gaku - 1)) \ cT999ZIPSUM.i_option_gaku
                    Else
                        option_warimasi = (songaiyosyo_amn - cT999ZIPSUM.i_kihon_gaku _
                                        + (cT999ZIPSUM.i_option_gaku - 1)) \ cT999ZIPSUM.i_option_gaku
                    End If
                    ' Each unit costs i_option_warimasi, so 4 units at 30 add 120 to the fee.
                    i_kihon_kin = i_kihon_kin + (cT999ZIPSUM.i_option_warimasi * option_warimasi)
                End If
            End If
            GoTo endstep


        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生008")
            i_RtnSts = -1

        Finally

            If i_RtnSts >= 0 Then
                kakitome_amn = i_kihon_kin
            Else
                kakitome_amn = 0
            End If

        End Try

endstep:

        Return i_RtnSts

    End Function
    ''' <summary>
    ''' Computes the cash-on-delivery fee. daibiki_sbt fills the fourth key position, and "0" means
    ''' none, returning status 0 with fee 0. Otherwise the fee is i_kihon_warimasi, and it is 0 when
    ''' the lookup status is negative.
    ''' </summary>
    Private Function Sub_sum_daibiki(ByVal hassou_ymd As String _
                      , ByVal s_Com_com_member_id As String _
                      , ByVal s_Com_com_pc_id As String _
                      , ByVal s_Com_login_group_id As String _
                      , ByVal s_Com_login_user_id As String _
                      , ByVal yubin_sbt As String _
                      , ByVal yumail_spsiyo_kbn As String _
                      , ByVal daibiki_sbt As String _
                      , ByVal shohin_jyuryo_amn As Integer _
                      , ByRef daibiki_hikikae_amn As Integer _
                      , ByVal teikeigaikikakugai_flg As String _
                      ) As Integer

        Dim i_RtnSts As Integer = -1
        Dim s_Yubin_kbn As String = ""
        Dim s_Haiten_area As String = ""
        Dim i_kihon_kin As Integer = 0 '基本額

        '初期化
        i_RtnSts = -1
        i_kihon_kin = 0


        ' 料金の計算の変数を設定
        Call Sub_Yubin_kbn(yumail_spsiyo_kbn _
                         , "0" _
                         , "0" _
                         , daibiki_sbt _
                         , "0" _
                         , teikeigaikikakugai_flg _
                         , s_Yubin_kbn)

        '配送地域はサーバから
        s_Haiten_area = "0"

        Try
            '代引きがない場合はゼロ件で戻す
            If daibiki_sbt = "0" Then
                i_RtnSts = 0
                Return i_RtnSts
            End If

            '郵便料金マスタ(t999zipsum)から抽出する
            i_RtnSts = Sub_T999ZIPSUM_start(hassou_ymd _
                                          , s_Com_com_member_id _
                                          , s_Com_com_pc_id _
                                          , s_Com_login_group_id _
                                          , s_Com_login_user_id _
                                          , yubin_sbt _
                                          , s_Yubin_kbn _
                                          , s_Haiten_area _
                                          , shohin_jyuryo_amn)


            '郵便料金マスタ(T999ZIPSUM)から抽出結果を編集する
            If i_RtnSts >= 0 Then
                i_kihon_kin = cT999ZIPSUM.i_kihon_warimasi
            End If
            GoTo endstep


        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生009")
            i_RtnSts = -1

        Finally

            If i_RtnSts >= 0 Then
                daibiki_hikikae_amn = i_kihon_kin
            Else
                daibiki_hikikae_amn = 0
            End If

        End Try

endstep:
        Return i_RtnSts


    End Function
    ''' <summary>
    ''' Builds the class key by joining the yumail, delivery-designation, registered, COD, thickness
    ''' and non-standard codes in that order, then appending "00". Each lookup passes "0" for
    ''' positions that are not its own. With single-character codes, COD code "1" and all other
    ''' codes "0" give "00010000".
    ''' </summary>
    Private Sub Sub_Yubin_kbn(ByVal yumail_spsiyo_kbn As String _
                      , ByVal haitatsushitei_sbt As String _
                      , ByVal kakitome_security_sbt As String _
                      , ByVal daibiki_sbt As String _
                      , ByVal atsusa_sbt As String _
                      , ByVal teikeigaikikakugai_flg As String _
                      , ByRef yubin_kbn As String _
                       )

        Dim s_Yubin_kbn As String = ""

        Try

            '郵便小種別コード
            s_Yubin_kbn = yumail_spsiyo_kbn
            'ゆうメールコード
            s_Yubin_kbn = s_Yubin_kbn & haitatsushitei_sbt
            '配達指定
            s_Yubin_kbn = s_Yubin_kbn & kakitome_security_sbt
            '書留
            s_Yubin_kbn = s_Yubin_kbn & daibiki_sbt
            '代引き
            s_Yubin_kbn = s_Yubin_kbn & atsusa_sbt
            '厚さ
            s_Yubin_kbn = s_Yubin_kbn & teikeigaikikakugai_flg
            '定形外規格外
            s_Yubin_kbn = s_Yubin_kbn & "0"
            'メール便長形３（厚さ２ｃｍ以内）
            s_Yubin_kbn = s_Yubin_kbn & "0"


            yubin_kbn = s_Yubin_kbn

            Exit Sub


        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生010")
            ' On an exception the key becomes empty, and the lookup goes ahead with that key.
            yubin_kbn = ""
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Loads the rate data for a ship date only when that date differs from the cached one, so
    ''' repeated Sum calls for the same date skip SqlSelect. The start and end date fields are both
    ''' set to the ship date.
    ''' </summary>
    Private Function Sub_T999ZIPSUM_select(ByVal hassou_ymd As String) As Integer

        Dim i_RtnSts As Integer = 0


        Try

            If hassou_ymd <> s_Blk_hassou_ymd Then
                cT999ZIPSUM.s_RcdAplSttYmd = hassou_ymd
                cT999ZIPSUM.s_RcdAplTmtYmd = hassou_ymd
                cT999ZIPSUM.i_Select_sw = cT999ZIPSUM.SqlSelect

                ' Exit Try skips the cache update below, so a date whose query failed is tried
                ' again on the next call.
                If cT999ZIPSUM.i_Select_sw < 0 Then
                    i_RtnSts = -1
                    Exit Try
                End If

            End If
            s_Blk_hassou_ymd = hassou_ymd
            i_RtnSts = 0

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生011")
            i_RtnSts = -1

        Finally
        End Try
        Return i_RtnSts

    End Function
    ''' <summary>
    ''' Writes all search keys and the date into the shared lookup object, then runs
    ''' SqlSelect_start. If that returns a negative status, it runs SqlSelect_start_bk once and
    ''' returns that status. The rates stay in the object's fields for the caller to read straight
    ''' away.
    ''' </summary>
    Private Function Sub_T999ZIPSUM_start(ByVal hassou_ymd As String _
                                         , ByVal s_Com_member_id As String _
                                         , ByVal s_Com_pc_id As String _
                                         , ByVal s_Login_group_id As String _
                                         , ByVal s_Login_user_id As String _
                                         , ByVal yubin_sbt As String _
                                         , ByVal s_Yubin_kbn As String _
                                         , ByVal s_Haiten_area As String _
                                         , ByVal shohin_jyuryo_amn As Integer _
                                           ) As Integer

        Dim i_RtnSts As Integer = -1

        Try

            cT999ZIPSUM.s_com_member_id = s_Com_member_id
            cT999ZIPSUM.s_com_pc_id = s_Com_pc_id
            cT999ZIPSUM.s_login_group_id = s_Login_group_id
            cT999ZIPSUM.s_login_user_id = s_Login_user_id
            cT999ZIPSUM.s_yubin_sbt = yubin_sbt
            cT999ZIPSUM.s_yubin_kbn = s_Yubin_kbn
            cT999ZIPSUM.s_haiten_area = s_Haiten_area
            cT999ZIPSUM.i_jyuryo = shohin_jyuryo_amn

            cT999ZIPSUM.s_RcdAplSttYmd = hassou_ymd
            cT999ZIPSUM.s_RcdAplTmtYmd = hassou_ymd
            i_RtnSts = cT999ZIPSUM.SqlSelect_start

            ' The fallback query runs only after a negative primary status, and its status is
            ' returned as is.
            If i_RtnSts < 0 Then
                i_RtnSts = cT999ZIPSUM.SqlSelect_start_bk
            End If
            GoTo endstep

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生012")
            i_RtnSts = -1

        Finally
        End Try
endstep:
        Return i_RtnSts

    End Function

End Class
End Namespace
