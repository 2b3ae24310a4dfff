Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>
''' お届け先を発送履歴（会員・PC の発送予定データ T070DpcPlnTrxHer_1）から選ぶダイアログ。お届け先ごとに新しい順に、
''' 名前・電話番号・住所に検索の文字を含むものを並べる。OK なら RirekiData が選んだお届け先（todoke_* の値）。
''' </summary>
Public Class SubTodokesakiForm
    Inherits SubSelectForm

    ''' <summary>
    ''' The same list feeds both SELECT and GROUP BY, so one row comes back for each distinct
    ''' combination of these delivery values. A column added here is selected and grouped at once,
    ''' and it splits addresses that differ only in that column.
    ''' </summary>
    Private Const TODOKE_COLUMNS As String = "todoke_kokyaku_key_cd, todoke_kokyaku_tel, todoke_kokyaku_zip, todoke_kokyaku_adr1," &
        " todoke_kokyaku_adr2, todoke_kokyaku_adr3, todoke_kokyaku1_nm, todoke_kokyaku2_nm, todoke_keisho_kbn, todoke_mail1_adr," &
        " todoke_kyokudome_kbn, todoke_kyokudome_shiten_nm, todoke_kyokudomemail_kbn, todoke_haitatsumail_kbn, todoke_saihaitatsumail_kbn"

    Public Sub New()
        MyBase.New("お届け先履歴", "お届け先", "todoke_kokyaku1_nm|お届け先名|150" & vbLf & "todoke_kokyaku_tel|電話番号|100" & vbLf &
                   "todoke_kokyaku_zip|郵便番号|70" & vbLf & "todoke_kokyaku_adr1|住所1|130" & vbLf & "todoke_kokyaku_adr2|住所2|130")
    End Sub

    ''' <summary>
    ''' The text is wrapped as %text%. Name parts and address parts are trimmed and NULL-safe before
    ''' joining, so name1 "山田 " and name2 "太郎" become "山田太郎" and match "田太". An empty search gives
    ''' "%%", which keeps every group. MAX(kanri_no) DESC puts the group with the newest row first.
    ''' </summary>
    Protected Overrides Function Search(ByVal argText As String) As DataTable
        Return EntityQuery.Fill("SELECT " & TODOKE_COLUMNS & " FROM T070DpcPlnTrxHer_1 WHERE" & LoginScope.MEMBER &
                                " AND (RTRIM(ISNULL(todoke_kokyaku1_nm, '')) + RTRIM(ISNULL(todoke_kokyaku2_nm, '')) LIKE :text OR todoke_kokyaku_tel LIKE :text" &
                                " OR RTRIM(ISNULL(todoke_kokyaku_adr1, '')) + RTRIM(ISNULL(todoke_kokyaku_adr2, '')) + RTRIM(ISNULL(todoke_kokyaku_adr3, '')) LIKE :text)" &
                                " GROUP BY " & TODOKE_COLUMNS & " ORDER BY MAX(kanri_no) DESC", LoginScope.MemberValues("text", "%" & argText & "%"))
    End Function

    ''' <summary>選んだお届け先</summary>
    Public ReadOnly Property RirekiData As T070DpcPlnTrxHer.HeadRow
        Get
            ' Converts the base form's SelectedRow again on every read.
            Return EntityRow.ToStructure(Of T070DpcPlnTrxHer.HeadRow)(SelectedRow)
        End Get
    End Property

End Class
