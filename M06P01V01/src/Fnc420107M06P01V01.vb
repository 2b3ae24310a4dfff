' Supports form Frm420107M06P01V01 with two kinds of data: dictionaries for its combo boxes and
' single grid rows. GetComboHash maps trimmed code numbers from the code master to short names.
' GetGridData copies one row of frgGrid into a DataTable built by InitDataTable. It reads the grid
' through the My.Forms default instance, not through the frm field set by the constructor.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports C1.Win.C1FlexGrid

Public Class Fnc420107M06P01V01

    '参照用画面
    Private frm As Frm420107M06P01V01

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal argfrm As Frm420107M06P01V01)

        Me.frm = argfrm

    End Sub

    ''' <summary>
    ''' コンボボックスのハッシュを取得する
    ''' </summary>
    ''' <param name="codeNM">コード名称</param>
    ''' <returns>ハッシュ</returns>
    ''' <remarks></remarks>
    Public Function GetComboHash(ByVal codeNM As String) As Dictionary(Of String, String)

        ' Keys are the trimmed code_no values and values are code_ryaku_nm; nulls become empty
        ' strings.
        Dim dt As System.Data.DataTable = T070CodMst.GetCodeList(codeNM)

        Dim cbHash As New Dictionary(Of String, String)
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Dictionary.Add throws ArgumentException on a duplicate key, so codes such as "01 "
            ' and "01" collide after Trim.
            cbHash.Add(Core.ReplaceNullValueAsString(dt.Rows(i).Item("code_no"), String.Empty).Trim(), _
                       Core.ReplaceNullValueAsString(dt.Rows(i).Item("code_ryaku_nm"), String.Empty))
        Next

        Return cbHash

    End Function

    ''' <summary>
    ''' 一覧部の列を初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Function InitDataTable() As DataTable

        'メモリテーブルの構造を作成する
        Dim retDt As New DataTable
        ' Columns.Add with only a name creates String columns, so grid values are stored as
        ' strings.
        retDt.Columns.Add("com_member_id")      '会員ID
        retDt.Columns.Add("com_pc_id")          'PCID
        retDt.Columns.Add("login_group_id")     'ログイングループID
        retDt.Columns.Add("login_user_id")      'ログインユーザID
        retDt.Columns.Add("comprint_no")        '帳票No
        retDt.Columns.Add("comprint_eda_no")    '帳票枝番
        retDt.Columns.Add("report_nm")          '帳票名
        retDt.Columns.Add("report_file_nm")     '帳票ファイル名
        retDt.Columns.Add("use_kbn")            '使用区分
        Return retDt

    End Function

    ''' <summary>
    ''' 更新対象のデータを取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetGridData(ByVal iRow As Integer) As DataTable

        Dim retDt As DataTable = InitDataTable()
        Dim dr As DataRow = retDt.NewRow
        ' The grid is read by column name, so frgGrid must have columns with these exact names.
        With My.Forms.Frm420107M06P01V01.frgGrid
            dr("com_member_id") = .Item(iRow, "com_member_id")
            dr("com_pc_id") = .Item(iRow, "com_pc_id")
            dr("login_group_id") = .Item(iRow, "login_group_id")
            dr("login_user_id") = .Item(iRow, "login_user_id")
            dr("report_nm") = .Item(iRow, "report_nm")
            dr("report_file_nm") = .Item(iRow, "report_file_nm")
            dr("use_kbn") = .Item(iRow, "use_kbn")
            dr("comprint_no") = .Item(iRow, "comprint_no")
            dr("comprint_eda_no") = .Item(iRow, "comprint_eda_no")
            retDt.Rows.Add(dr)
        End With

        ' Always holds exactly one row, taken from grid row iRow.
        Return retDt
    End Function

End Class
