Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' 顧客マスタ登録画面（M11）。M30P01V01 の入力テンプレートが、顧客マスタに無い顧客コードを登録するときに開く。
''' 呼び出し側が入れた値（Kokyaku_*、Mail1_adr、顧客区分）を表示し、登録（顧客名1 は必須）で閉じると、画面の値で
''' 顧客マスタ T070CliMst に 1 件登録して、その行を showSubDialog の表に返す。Kokyaku_sbt_Enabled が False なら
''' 顧客区分（お届け先・ご依頼主・出荷元）は変えられない。登録する行はログインの会員・PC・ユーザーのもの
''' （CommonCust が 0 なら login_group_id は空白、それ以外はログイングループ）。
''' </summary>
Public Class Frm420107M11P01V01
    Inherits Z01I01V01.Forms.SubEntryForm

    ''' <summary>
    ''' InitializeForm copies these caller-set values into the controls. Register reads the
    ''' controls, not these properties.
    ''' </summary>
    Public Property Kokyaku_key_cd As String
    Public Property Kokyaku1_nm As String
    Public Property Kokyaku2_nm As String
    Public Property Keisho_kbn As String
    Public Property Kokyaku_zip As String
    Public Property Kokyaku_adr1 As String
    Public Property Kokyaku_adr2 As String
    Public Property Kokyaku_adr3 As String
    Public Property Kokyaku_tel As String
    Public Property Mail1_adr As String
    ''' <summary>
    ''' This defaults to True, so the three customer-type boxes can be edited unless the caller
    ''' turns them off.
    ''' </summary>
    Public Property Kokyaku_sbt_Enabled As Boolean = True
    Public Property Kokyaku_otodoke_sbt As Boolean
    Public Property Kokyaku_goirai_sbt As Boolean
    Public Property Kokyaku_syuka_sbt As Boolean

    Private ReadOnly txtKokyaku_key_cd As New EditText With {.Name = "txtKokyaku_key_cd", .MaxLength = 30}
    Private ReadOnly txtKokyaku1_nm As New EditText With {.Name = "txtKokyaku1_nm", .IsRequired = True, .GuideText = "顧客名1"}
    Private ReadOnly txtKokyaku2_nm As New EditText With {.Name = "txtKokyaku2_nm"}
    Private ReadOnly cmbKeisho_kbn As New DropDown With {.Name = "cmbKeisho_kbn", .KBN_NAME = "敬称区分", .DropDownStyle = ComboBoxStyle.DropDownList}
    Private ReadOnly txtKokyaku_zip As New EditText With {.Name = "txtKokyaku_zip", .MaxLength = 8}
    Private ReadOnly txtKokyaku_adr1 As New EditText With {.Name = "txtKokyaku_adr1"}
    Private ReadOnly txtKokyaku_adr2 As New EditText With {.Name = "txtKokyaku_adr2"}
    Private ReadOnly txtKokyaku_adr3 As New EditText With {.Name = "txtKokyaku_adr3"}
    Private ReadOnly txtKokyaku_tel As New EditText With {.Name = "txtKokyaku_tel"}
    Private ReadOnly txtMail1_adr As New EditText With {.Name = "txtMail1_adr"}
    ''' <summary>
    ''' The three boxes share one panel, and their Left values of 0, 90 and 180 set them side by
    ''' side.
    ''' </summary>
    Private ReadOnly chkOtodoke As New CheckBoxEx With {.Name = "chkOtodoke", .Text = "お届け先", .AutoSize = True}
    Private ReadOnly chkGoirai As New CheckBoxEx With {.Name = "chkGoirai", .Text = "ご依頼主", .AutoSize = True, .Left = 90}
    Private ReadOnly chkSyuka As New CheckBoxEx With {.Name = "chkSyuka", .Text = "出荷元", .AutoSize = True, .Left = 180}

    ''' <param name="argMode">開く種別（1 = Enm11P0101.JigyoshaSentaku: 入力画面からの登録）</param>
    Public Sub New(ByVal argMode As Integer)
        ' The panel lets the three boxes stand as the single control for the caption "顧客区分". That
        ' gives eleven captions and eleven controls, listed in matching order.
        Dim kinds As New Panel With {.Name = "pnlKokyaku_sbt"}
        kinds.Controls.AddRange(New Control() {chkOtodoke, chkGoirai, chkSyuka})
        SetFields("顧客マスタ登録", {"顧客コード", "顧客名1", "顧客名2", "敬称", "郵便番号", "住所1", "住所2", "住所3", "電話番号", "メールアドレス", "顧客区分"},
                  {txtKokyaku_key_cd, txtKokyaku1_nm, txtKokyaku2_nm, cmbKeisho_kbn, txtKokyaku_zip, txtKokyaku_adr1, txtKokyaku_adr2,
                   txtKokyaku_adr3, txtKokyaku_tel, txtMail1_adr, kinds})
    End Sub

    ''' <summary>呼び出し側の値を表示する</summary>
    Protected Overrides Sub InitializeForm()
        cmbKeisho_kbn.SetItems(True)
        txtKokyaku_key_cd.Text = Kokyaku_key_cd
        txtKokyaku1_nm.Text = Kokyaku1_nm
        txtKokyaku2_nm.Text = Kokyaku2_nm
        ' A Nothing or empty Keisho_kbn is turned into String.Empty before it is assigned.
        cmbKeisho_kbn.Value = If(String.IsNullOrEmpty(Keisho_kbn), String.Empty, Keisho_kbn)
        ' Underscores are removed and the result is trimmed, so "100-00__" is shown as "100-00".
        ' Register later also strips the hyphen.
        txtKokyaku_zip.Text = DBHelper.GetString(Kokyaku_zip).Replace("_", "").Trim()
        txtKokyaku_adr1.Text = Kokyaku_adr1
        txtKokyaku_adr2.Text = Kokyaku_adr2
        txtKokyaku_adr3.Text = Kokyaku_adr3
        txtKokyaku_tel.Text = Kokyaku_tel
        txtMail1_adr.Text = Mail1_adr
        chkOtodoke.Checked = Kokyaku_otodoke_sbt
        chkGoirai.Checked = Kokyaku_goirai_sbt
        chkSyuka.Checked = Kokyaku_syuka_sbt
        ' Only Enabled depends on Kokyaku_sbt_Enabled, so the caller's checked states show even
        ' when the boxes are locked.
        For Each kind As CheckBoxEx In {chkOtodoke, chkGoirai, chkSyuka}
            kind.Enabled = Kokyaku_sbt_Enabled
        Next
    End Sub

    ''' <summary>登録画面を開き、登録で閉じたら顧客を登録して、その行を argData に加える</summary>
    Public Function showSubDialog(ByVal argData As DataTable) As DialogResult
        Dim result As DialogResult = Me.ShowDialog()
        ' Merge adds the rows that Register read back from the table, not the raw screen values.
        If result = DialogResult.OK Then argData.Merge(Register())
        Return result
    End Function

    ''' <summary>画面の値の顧客を、会員・PC の次の顧客シーケンスで登録し、登録した行を返す</summary>
    Private Function Register() As DataTable
        ' Register works in three steps: it takes the next sequence, inserts the customer, then
        ' reads the stored row back by that sequence.
        Dim db As DataAccess = DataAccess.GetInstance()
        Dim seq As String
        ' The sequence counts across the whole member and PC, whatever the login scope. It is cast
        ' to INT, so a stored maximum of "41" gives 42. With no rows, the result is 0 + 1 = 1.
        Using query As PreparedQuery = db.CreatePreparedQuery("SELECT ISNULL(MAX(CAST(kokyaku_long_seq AS INT)), 0) + 1 AS seq FROM T070CliMst" &
                                                              " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id")
            query.SetString("com_member_id", SystemContext.ComMemberID)
            query.SetString("com_pc_id", SystemContext.ComPcID)
            seq = DBHelper.GetString(query.GetFirstRow()("seq"))
        End Using
        ' Each key is both a column name and a parameter name. When CommonCust is 0,
        ' login_group_id is a single space. koshin_login_group_id always holds the real login
        ' group. The zip code loses its hyphens, so "100-0001" is stored as "1000001".
        Dim values As New Dictionary(Of String, String) From {
            {"com_member_id", SystemContext.ComMemberID}, {"com_pc_id", SystemContext.ComPcID},
            {"login_group_id", If(SystemContext.CommonCust = 0, Space(1), SystemContext.LoginGroupID)}, {"login_user_id", SystemContext.LoginUserID},
            {"kokyaku_long_seq", seq}, {"kokyaku_key_cd", txtKokyaku_key_cd.Text.Trim()},
            {"kokyaku_otodoke_sbt", Flag(chkOtodoke)}, {"kokyaku_goirai_sbt", Flag(chkGoirai)}, {"kokyaku_syuka_sbt", Flag(chkSyuka)},
            {"kokyaku1_nm", txtKokyaku1_nm.Text}, {"kokyaku2_nm", txtKokyaku2_nm.Text}, {"keisho_kbn", DBHelper.GetString(cmbKeisho_kbn.Value)},
            {"kokyaku_zip", txtKokyaku_zip.Text.Replace("-", "").Trim()}, {"kokyaku_adr1", txtKokyaku_adr1.Text}, {"kokyaku_adr2", txtKokyaku_adr2.Text},
            {"kokyaku_adr3", txtKokyaku_adr3.Text}, {"kokyaku_tel", txtKokyaku_tel.Text.Trim()}, {"mail1_adr", txtMail1_adr.Text.Trim()},
            {"del_kbn", "0"}, {"koshin_login_group_id", SystemContext.LoginGroupID}, {"koshin_login_user_id", SystemContext.LoginUserID}}
        ' Both toroku_ymd and koshin_ymd take GETDATE() in addition to the dictionary columns.
        Using query As PreparedQuery = db.CreatePreparedQuery("INSERT INTO T070CliMst (" & String.Join(", ", values.Keys) & ", toroku_ymd, koshin_ymd)" &
                                                              " VALUES (:" & String.Join(", :", values.Keys) & ", GETDATE(), GETDATE())")
            For Each pair As KeyValuePair(Of String, String) In values
                query.SetString(pair.Key, pair.Value)
            Next
            query.ExecuteNoQuery()
        End Using
        Dim dt As New DataTable()
        ' The row is read back by member, PC and sequence only, so the returned table also carries
        ' the columns the database filled in, such as the dates.
        Using query As PreparedQuery = db.CreatePreparedQuery("SELECT * FROM T070CliMst WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" &
                                                              " AND kokyaku_long_seq = :kokyaku_long_seq")
            query.SetString("com_member_id", SystemContext.ComMemberID)
            query.SetString("com_pc_id", SystemContext.ComPcID)
            query.SetString("kokyaku_long_seq", seq)
            query.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' A checked box gives "1" and an unchecked one gives "0", which is the form the kokyaku_*_sbt
    ''' columns are given.
    ''' </summary>
    Private Shared Function Flag(ByVal argCheck As CheckBoxEx) As String
        Return If(argCheck.Checked, "1", "0")
    End Function

End Class
