Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>
''' コードと名称を一覧から選ぶダイアログ: セット商品（セット商品マスタ T070GrpPdtMst）か、お届け先グループ（お届け先
''' グループマスタ T070GrpDlivryPlcMst、ログインの範囲）。コードか名称に検索の文字を含むものを並べる。OK なら
''' RecodeData が選んだコードと名称。
''' </summary>
Public Class SubNameSelForm
    Inherits SubSelectForm

    ''' <summary>一覧の種類。画面ごとの呼び名があり、セット商品かお届け先グループのどちらか。</summary>
    Public Enum DIALOG_TYPE
        ''' <summary>
        ''' Several names share each value: every alias listed under setshohin_mst equals 0 and
        ''' every alias under togu_mst equals 1. Comparing any of them with togu_mst therefore picks
        ''' the same list.
        ''' </summary>
        setshohin_mst = 0
        SET_SHOHIN = setshohin_mst
        Set_syohin = setshohin_mst
        COMMODITY = setshohin_mst
        SHOHIN_CD = setshohin_mst
        togu_mst = 1
        TODOKE_GROUP = togu_mst
        TODOKE_GROUP_CD = togu_mst
        GROUP = togu_mst
    End Enum

    Public Structure RecodeDataRow
        ''' <summary>
        ''' Both fields stay Nothing in the default value RecodeData returns when no row is chosen.
        ''' </summary>
        Public code, name As String
    End Structure

    Private ReadOnly m_Type As DIALOG_TYPE

    Public Sub New(ByVal argType As DIALOG_TYPE)
        ' Only togu_mst gives the group title; any other value, even one the enum does not define,
        ' gets the set product title here and the set product query in Search.
        MyBase.New(If(argType = DIALOG_TYPE.togu_mst, "お届け先グループ選択", "セット商品選択"), "コード・名称",
                   "code|コード|150" & vbLf & "name|名称|400")
        m_Type = argType
    End Sub

    Protected Overrides Function Search(ByVal argText As String) As DataTable
        If m_Type = DIALOG_TYPE.togu_mst Then
            ' :text is bound once and used for both the code and the name, so a row matches when
            ' either contains the text. DISTINCT lists each code and name pair once.
            Return EntityQuery.Fill("SELECT DISTINCT todoke_group_cd AS code, todoke_group_nm AS name FROM T070GrpDlivryPlcMst WHERE" & LoginScope.USER &
                                    " AND del_kbn = '0' AND (todoke_group_cd LIKE :text OR todoke_group_nm LIKE :text) ORDER BY todoke_group_cd",
                                    LoginScope.UserValues(SystemContext.CommonCust, "text", "%" & argText & "%"))
        End If
        ' Set products are narrowed with LoginScope.MEMBER and MemberValues, not the user scope
        ' and SystemContext value used for groups.
        Return EntityQuery.Fill("SELECT DISTINCT setshohin_cd AS code, setshohin_nm AS name FROM T070GrpPdtMst WHERE" & LoginScope.MEMBER &
                                " AND del_kbn = '0' AND (setshohin_cd LIKE :text OR setshohin_nm LIKE :text) ORDER BY setshohin_cd",
                                LoginScope.MemberValues("text", "%" & argText & "%"))
    End Function

    ''' <summary>選んだ行のコードと名称</summary>
    Public ReadOnly Property RecodeData As RecodeDataRow
        Get
            ' SelectedRow is read once into a local, so the grid's current row is looked up a
            ' single time.
            Dim row As DataRow = SelectedRow
            If row Is Nothing Then Return New RecodeDataRow()
            Return New RecodeDataRow With {.code = DBHelper.GetString(row("code")), .name = DBHelper.GetString(row("name"))}
        End Get
    End Property

End Class
