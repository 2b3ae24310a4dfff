Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' 商品マスタ登録画面（M08）。M30P01V01 の入力テンプレート（出荷先発行 ゆうパック）が、明細に商品マスタに無い商品番号が
''' 入ったときに開く。呼び出し側が入れた値を表示し、登録（商品名は必須）で閉じると、画面の値で商品マスタ T070PdtMst に
''' ログインの会員・PC・グループ・ユーザーの商品を 1 件登録して（setShohin が True ならセット商品として）、その値を
''' showSubDialog の表に返す。
''' </summary>
Public Class Frm420107M08P01V01
    Inherits Z01I01V01.Forms.SubEntryForm

    ''' <summary>
    ''' Callers set these properties before showing the dialog. InitializeForm only copies them into
    ''' the controls. showSubDialog reads the controls rather than the properties, so an edit made
    ''' on screen wins. setShohin is never shown on screen; it only decides setshohin_kbn.
    ''' </summary>
    Public Property shohin_cd As String
    Public Property shohin_nm As String
    Public Property shohin_suryo As String
    Public Property shohin_jyuryo As String
    Public Property shohin_tanka As String
    Public Property tax_rate_kbn As String
    Public Property setShohin As Boolean

    Private ReadOnly txtShohin_cd As New EditText With {.Name = "txtShohin_cd", .MaxLength = 20}
    Private ReadOnly txtShohin_nm As New EditText With {.Name = "txtShohin_nm", .IsRequired = True, .GuideText = "商品名"}
    Private ReadOnly txtShohin_suryo As New EditNumber With {.Name = "txtShohin_suryo"}
    Private ReadOnly txtShohin_jyuryo As New EditNumber With {.Name = "txtShohin_jyuryo", .DecPlaces = 1}
    Private ReadOnly txtShohin_tanka As New EditNumber With {.Name = "txtShohin_tanka"}
    Private ReadOnly cmbTax_rate_kbn As New DropDown With {.Name = "cmbTax_rate_kbn", .KBN_NAME = "消費税率区分", .DropDownStyle = ComboBoxStyle.DropDownList}

    ''' <param name="argMode">開く種別（1: 登録）</param>
    Public Sub New(ByVal argMode As Integer)
        ' The six captions and the six controls are listed in matching order.
        SetFields("商品マスタ登録", {"商品番号", "商品名", "数量", "重量", "単価", "税率"},
                  {txtShohin_cd, txtShohin_nm, txtShohin_suryo, txtShohin_jyuryo, txtShohin_tanka, cmbTax_rate_kbn})
    End Sub

    ''' <summary>呼び出し側の値を表示する</summary>
    Protected Overrides Sub InitializeForm()
        cmbTax_rate_kbn.SetItems_SysCodSort(False, String.Empty)
        txtShohin_cd.Text = shohin_cd
        txtShohin_nm.Text = shohin_nm
        txtShohin_suryo.Text = shohin_suryo
        txtShohin_jyuryo.Text = shohin_jyuryo
        txtShohin_tanka.Text = shohin_tanka
        ' When tax_rate_kbn is Nothing or empty, the dropdown keeps whatever selection the item
        ' load left.
        If Not String.IsNullOrEmpty(tax_rate_kbn) Then cmbTax_rate_kbn.Value = tax_rate_kbn
    End Sub

    ''' <summary>登録画面を開き、登録で閉じたら商品を登録して、その値の行を argData に加える</summary>
    Public Function showSubDialog(ByVal argData As DataTable) As DialogResult
        ' Any result other than OK returns at once, with no insert and no change to argData.
        Dim result As DialogResult = Me.ShowDialog()
        If result <> DialogResult.OK Then Return result
        ' Each key serves as the T070PdtMst column, the query parameter and the argData column, so
        ' renaming a key changes all three. The code is trimmed but the name is not. Commas are
        ' stripped from the numbers, so "1,234" becomes "1234".
        Dim values As New Dictionary(Of String, String) From {
            {"shohin_cd", txtShohin_cd.Text.Trim()}, {"shohin_nm", txtShohin_nm.Text}, {"shohin_suryo", txtShohin_suryo.Text.Replace(",", "")},
            {"shohin_jyuryo", txtShohin_jyuryo.Text.Replace(",", "")}, {"shohin_tanka", txtShohin_tanka.Text.Replace(",", "")},
            {"tax_rate_kbn", DBHelper.GetString(cmbTax_rate_kbn.Value)}}
        ' The column list and the placeholder list are built from the same Keys, so they stay in
        ' step. For example, they give "shohin_cd, shohin_nm, …" and ":shohin_cd, :shohin_nm, …".
        ' The :login_group_id and :login_user_id parameters also fill the koshin columns.
        Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                "INSERT INTO T070PdtMst (com_member_id, com_pc_id, login_group_id, login_user_id, " & String.Join(", ", values.Keys) &
                ", setshohin_kbn, del_kbn, toroku_ymd, koshin_login_group_id, koshin_login_user_id, koshin_ymd)" &
                " VALUES (:com_member_id, :com_pc_id, :login_group_id, :login_user_id, :" & String.Join(", :", values.Keys) &
                ", :setshohin_kbn, '0', GETDATE(), :login_group_id, :login_user_id, GETDATE())")
            query.SetString("com_member_id", SystemContext.ComMemberID)
            query.SetString("com_pc_id", SystemContext.ComPcID)
            query.SetString("login_group_id", SystemContext.LoginGroupID)
            query.SetString("login_user_id", SystemContext.LoginUserID)
            ' A set product is stored as "1" and any other product as "0".
            query.SetString("setshohin_kbn", If(setShohin, "1", "0"))
            For Each pair As KeyValuePair(Of String, String) In values
                query.SetString(pair.Key, pair.Value)
                ' Missing columns are added as String so that the row filled below has somewhere
                ' to go. Columns that already exist are left with their types.
                If Not argData.Columns.Contains(pair.Key) Then argData.Columns.Add(pair.Key, GetType(String))
            Next
            ' The columns are added before this insert runs. If the insert throws, argData keeps
            ' the new columns but gets no row.
            query.ExecuteNoQuery()
        End Using
        ' The row is built only after the insert has succeeded. It holds the same trimmed,
        ' comma-free strings that were stored.
        Dim row As DataRow = argData.NewRow()
        For Each pair As KeyValuePair(Of String, String) In values
            row(pair.Key) = pair.Value
        Next
        argData.Rows.Add(row)
        Return result
    End Function

End Class
