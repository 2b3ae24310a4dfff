' A collapsible group box that edits enclosed-item detail rows in a FlexGrid and shows two totals
' derived from them. SetInitData turns detail records into a DataTable and binds it to the grid.
' Edits to columns 4, 6, 7 or 8 run three steps in order: SetlblNum writes column 4 times column 6
' into column 8, SetlblSeikyu sums column 8 into the billed label, and SetlblSeikyuAmn computes
' the tax portion per tax class using the login user's calculation settings. Rows are marked
' through the "Sel" column, which the header checkbox sets in bulk and the delete button acts on.
' The shared m_Recalculating flag stops the column 8 writes from restarting the calculation
' through CellChanged.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility.Core
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports Priralor.Connection
Imports C1.Win.C1FlexGrid

''' <summary>
''' ucl420107H02P01V01_Value_17
''' </summary>
''' <remarks>同梱物の明細</remarks>
Public Class ucl420107H02P01V01_Value_17

    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    '代引き品の金額
    Public daibiki_shinasokin_kingaku As Decimal
    Public daibiki_shinasokin_amn As Decimal
    '代引き品区分
    Public gdaibiki_sokin_kbn As String
    '金額の転送用
    Public gkanyusya_nm As String
    Public gfurikae_account As String
    Public gsogo_account As String

    '帳票でデータの表示可否の設定するマスタテーブル
    Private m_PrtLblCnfMstData As DataTable = Nothing

    ''' <summary>
    ''' 読込み中データ
    ''' </summary>
    Private Data As T070DpcPlnTrxHer.T070DpcPlnTrxData

    ''' <summary>
    ''' 金額再計算中フラグ
    ''' </summary>
    Private m_Recalculating As Boolean = False

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In the designer the grid columns and code master are not available, so setup stops
        ' before touching them.
        If Me.DesignMode Then Return

        ' 部品の登録 
        Me.m_hsControl("shohin_nm") = New List(Of Control) From {Me.frgGrid}
        Me.m_Controls.Add(Me.chkSelectAll)
        Me.m_Controls.Add(Me.frgGrid)

        Dim prcombo As C1.Win.C1FlexGrid.Column = Nothing
        prcombo = Me.frgGrid.Cols("shohin_cd")
        ' A ComboList of "|..." gives the cell an ellipsis button while keeping its text editable;
        ' clicking the button raises CellButtonClick, which opens the product dialog.
        prcombo.ComboList = "|..."

        ' The DataMap makes tax class cells show the code name while storing the code number;
        ' AfterAddRow also uses its first key as the default class.
        CType(Me.frgGrid.Cols("tax_rate_kbn"), RowCol).DataMap = GetComboHash("消費税率区分")
    End Sub

    Private Sub btnDeleteRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteRow.Click
        ' Runs bottom-up so that removing a row does not shift the rows still to be checked; row 0
        ' is the header and is never removed.
        For rowIndex = CInt(Me.frgGrid.Rows.Count - 1) To 1 Step -1
            If Me.frgGrid.Rows(rowIndex)("Sel") Is Nothing Then Continue For
            ' Sel can hold Boolean True after a checkbox edit or the integer 1 when set from code,
            ' so both values count as selected.
            If (Me.frgGrid.Rows(rowIndex)("Sel").Equals(True) Or Me.frgGrid.Rows(rowIndex)("Sel").Equals(1)) Then
                Me.frgGrid.RemoveItem(rowIndex)
            End If
        Next
        '2009/12/21 ADD
        '　削除した際にもDataSource上より削除するためAcceptChangeを呼ぶ
        CType(Me.frgGrid.DataSource, DataTable).AcceptChanges()
    End Sub

    ''' <summary>
    ''' 行追加時処理
    ''' </summary>
    Private Sub frgGrid_AfterAddRow(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.AfterAddRow
        ' A new row takes the current state of the header checkbox, so "select all" also covers
        ' rows added later.
        If chkSelectAll.Checked Then
            Me.frgGrid.Rows(e.Row).Item("Sel") = 1
        Else
            Me.frgGrid.Rows(e.Row).Item("Sel") = 0
        End If

        ' A blank amount becomes 0 so that the amount and tax sums start from a number.
        If ReplaceNullValueAsString(Me.frgGrid.Rows(e.Row).Item("shohin_kingaku"), "") = "" Then
            Me.frgGrid.Rows(e.Row).Item("shohin_kingaku") = 0
        End If

        ' No default is applied while the tax class column itself is the selected column.
        If Me.frgGrid.Cols(Me.frgGrid.ColSel).Name <> "tax_rate_kbn" Then
            If ReplaceNullValueAsString(Me.frgGrid.Rows(e.Row).Item("tax_rate_kbn"), "") = "" Then
                ' With an empty code table the DataMap has no keys, and the tax class is left
                ' blank.
                If CType(Me.frgGrid.Cols("tax_rate_kbn"), RowCol).DataMap.Count > 0 Then
                    Me.frgGrid.Rows(e.Row).Item("tax_rate_kbn") = ReplaceNullValueAsString(CType(Me.frgGrid.Cols("tax_rate_kbn"), RowCol).DataMap.Keys(0), "")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' カスタムダイアログ
    ''' </summary>
    Private Sub frgGrid_CellButtonClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.CellButtonClick

        ' Row 0 is the header row, so its button is ignored.
        If (e.Row < 1) Then : Return : End If

        Select Case (e.Col)
            ' Only column index 2 opens the product master dialog; clicks in other columns do
            ' nothing.
            Case 2
                Dim form As New SubPdtMstForm
                ' The dialog fills this row in place, and its values are copied into the grid only
                ' when it returns OK.
                Dim entrydata As New T070PdtMst.ProductRow
                ' モーダルダイアログの表示
                If (form.showSubDialog(entrydata) = DialogResult.OK) Then
                    Me.frgGrid.Rows(e.Row)("shohin_cd") = entrydata.shohin_cd
                    Me.frgGrid.Rows(e.Row)("shohin_nm") = entrydata.shohin_nm
                    Me.frgGrid.Rows(e.Row)("shohin_suryo") = entrydata.shohin_suryo
                    Me.frgGrid.Rows(e.Row)("shohin_jyuryo") = entrydata.shohin_jyuryo
                    Me.frgGrid.Rows(e.Row)("shohin_tanka") = entrydata.shohin_tanka
                    ' A product with no tax class falls back to the first code in the sorted tax
                    ' class list, the same fallback that SetInitData uses.
                    If DBHelper.GetString(entrydata.tax_rate_kbn).Trim = "" Then
                        Me.frgGrid.Rows(e.Row)("tax_rate_kbn") = DBHelper.GetString(T070CodMst.GetCodeListSort("消費税率区分").Rows(0).Item("code_no")).Trim
                    Else
                        Me.frgGrid.Rows(e.Row)("tax_rate_kbn") = DBHelper.GetString(entrydata.tax_rate_kbn).Trim
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' ヘッダーのチェックボックスクリック時処理
    ''' </summary>
    Private Sub chkSelectAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSelectAll.CheckedChanged

        '一覧に保持している行数分回す
        For rowIndex = CInt(Me.frgGrid.Rows.Count - 1) To 1 Step -1
            ' Rows whose Sel value is Nothing are left unchanged.
            If Me.frgGrid.Rows(rowIndex)("Sel") Is Nothing Then Continue For
            If Me.chkSelectAll.Checked Then
                Me.frgGrid.Rows(rowIndex)("Sel") = 1
            Else
                Me.frgGrid.Rows(rowIndex)("Sel") = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' 各領域表示設定（Disebledプロパティを使用すると見た目が変わるため）
    ''' </summary>
    ''' <param name="argEnabled"></param>
    ''' <remarks></remarks>
    Public Sub SetView(ByVal argEnabled As Boolean)
        Me.chkSelectAll.Enabled = argEnabled
        Me.btnDeleteRow.Enabled = argEnabled
        ' Turning off AllowAddNew removes the grid's new-row line, so no row can be added while
        ' the view is disabled.
        Me.frgGrid.AllowAddNew = argEnabled

        ' Only the shohin_cd and Sel columns are made read-only here; every other column keeps its
        ' own editing setting.
        CType(Me.frgGrid.Cols("shohin_cd"), RowCol).AllowEditing = argEnabled
        CType(Me.frgGrid.Cols("Sel"), RowCol).AllowEditing = argEnabled
    End Sub

    ''' <summary>
    ''' 値を設定する
    ''' </summary>
    ''' <param name="argData"></param>
    ''' <remarks></remarks>
    Public Sub SetInitData(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData)

        '再設定する場合は行クリア
        If (Not argData.Detail Is Nothing) AndAlso (argData.Detail.Count > 0) Then

            'グリッド用のDataTableの作成
            Dim tbl As DataTable
            ' The table is rebuilt from scratch on each call, but only when Detail holds records;
            ' with Nothing or an empty list the grid keeps the rows it already shows.
            Dim ent As New EntT070DTplpcPlnTrxHer
            tbl = ent.SelectDetailNoData         '"SELECT * FROM T070_DPC_PLN_TRX_DTL WHERE 1 = 2"

            Dim row As DataRow
            For Each dtl As T070DpcPlnTrxBDw In argData.Detail
                row = tbl.NewRow

                'チェック状態は１件選択可に
                row("Sel") = "0"
                '2010/01/15 Mod 業務連絡36
                '  Null時の修正
                '2010/01/21 Mod 業務連絡36
                '  DataTable.Columns(内容).AllowDBNull=Falseのため、変更ADD/MOD
                If Not dtl.m_Detail.syuyaku_kanri_no Is Nothing Then
                    ' Each column is copied only when the source value is not Nothing; otherwise
                    ' the new row keeps the column's default.
                    row("syuyaku_kanri_no") = dtl.m_Detail.syuyaku_kanri_no
                End If
                If Not dtl.m_Detail.shohin_cd Is Nothing Then
                    row("shohin_cd") = dtl.m_Detail.shohin_cd
                End If
                If Not dtl.m_Detail.shohin_nm Is Nothing Then
                    row("shohin_nm") = dtl.m_Detail.shohin_nm
                End If
                If Not dtl.m_Detail.shohin_suryo Is Nothing Then
                    row("shohin_suryo") = DBHelper.GetDecimal(dtl.m_Detail.shohin_suryo)
                End If
                If Not dtl.m_Detail.shohin_jyuryo Is Nothing Then
                    row("shohin_jyuryo") = DBHelper.GetDecimal(dtl.m_Detail.shohin_jyuryo)
                End If
                If Not dtl.m_Detail.shohin_tanka Is Nothing Then
                    row("shohin_tanka") = DBHelper.GetDecimal(dtl.m_Detail.shohin_tanka)
                End If
                If Not dtl.m_Detail.tax_rate_kbn Is Nothing Then

                    ' A tax class that is blank after trimming is replaced with the first sorted
                    ' code, while a Nothing tax class leaves the column unset.
                    If DBHelper.GetString(dtl.m_Detail.tax_rate_kbn).Trim <> "" Then
                        row("tax_rate_kbn") = DBHelper.GetString(dtl.m_Detail.tax_rate_kbn).Trim
                    Else
                        row("tax_rate_kbn") = ReplaceNullValueAsString(T070CodMst.GetCodeListSort("消費税率区分").Rows(0).Item("code_no"), "").Trim
                    End If

                End If
                If Not dtl.m_Detail.shohin_kingaku Is Nothing Then
                    row("shohin_kingaku") = DBHelper.GetDecimal(dtl.m_Detail.shohin_kingaku)
                End If
                If Not dtl.m_Detail.shohin_biko01 Is Nothing Then
                    row("shohin_biko01") = dtl.m_Detail.shohin_biko01
                End If
                If Not dtl.m_Detail.shohin_biko02 Is Nothing Then
                    row("shohin_biko02") = dtl.m_Detail.shohin_biko02
                End If
                If Not dtl.m_Detail.shohin_biko03 Is Nothing Then
                    row("shohin_biko03") = dtl.m_Detail.shohin_biko03
                End If
                If Not dtl.m_Detail.shohin_biko04 Is Nothing Then
                    row("shohin_biko04") = dtl.m_Detail.shohin_biko04
                End If
                If Not dtl.m_Detail.shohin_biko05 Is Nothing Then
                    row("shohin_biko05") = dtl.m_Detail.shohin_biko05
                End If
                If Not dtl.m_Detail.shohin_biko06 Is Nothing Then
                    row("shohin_biko06") = dtl.m_Detail.shohin_biko06
                End If
                If Not dtl.m_Detail.shohin_biko07 Is Nothing Then
                    row("shohin_biko07") = dtl.m_Detail.shohin_biko07
                End If
                If Not dtl.m_Detail.shohin_biko08 Is Nothing Then
                    row("shohin_biko08") = dtl.m_Detail.shohin_biko08
                End If
                If Not dtl.m_Detail.shohin_biko09 Is Nothing Then
                    row("shohin_biko09") = dtl.m_Detail.shohin_biko09
                End If
                If Not dtl.m_Detail.shohin_biko10 Is Nothing Then
                    row("shohin_biko10") = dtl.m_Detail.shohin_biko10
                End If
                If Not dtl.m_Detail.torikomi_syori_kbn Is Nothing Then
                    row("torikomi_syori_kbn") = dtl.m_Detail.torikomi_syori_kbn
                End If

                tbl.Rows.Add(row)
            Next
            ' Binding replaces the previous source, but the total labels are not recomputed here;
            ' they update on the next edit in column 4, 6, 7 or 8 or on a direct call to the
            ' public Set methods.
            Me.frgGrid.DataSource = tbl
        End If
    End Sub

    Private Sub frgGrid_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles frgGrid.BeforeRowColChange
        Dim curCellRange As C1.Win.C1FlexGrid.CellRange = e.NewRange
        ' A negative column means no column is being entered, so the IME mode is left as it is.
        If curCellRange.c1 < 0 Then Return
        Select Case Me.frgGrid.Cols(e.NewRange.c1).Name
            Case "shohin_cd"
                ' Codes are entered with the IME off and names in hiragana; every other column
                ' leaves the IME to the user.
                frgGrid.ImeMode = Windows.Forms.ImeMode.Off
            Case "shohin_nm"
                frgGrid.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case Else
                frgGrid.ImeMode = Windows.Forms.ImeMode.NoControl
        End Select
    End Sub

    ''' <summary>
    ''' 編集開始時の金額再計算
    ''' </summary>
    Private Sub frgGrid_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.BeforeEdit

        ' The totals are recomputed before editing starts, so the labels match the grid even if
        ' cells were changed without an edit event.
        If e.Col = 4 Or e.Col = 6 Or e.Col = 7 Or e.Col = 8 Then
            SetlblNum()
            SetlblSeikyu()
            SetlblSeikyuAmn()
        End If
    End Sub

    ''' <summary>
    ''' 編集終了時の金額再計算
    ''' </summary>
    Private Sub frgGrid_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.AfterEdit
        If e.Col = 4 Or e.Col = 6 Or e.Col = 7 Or e.Col = 8 Then
            SetlblNum()
            SetlblSeikyu()
            SetlblSeikyuAmn()
        End If
    End Sub

    ''' <summary>
    ''' 商品の数量と金額を入力時と商品名選択時の計算
    ''' </summary>
    Private Sub frgGrid_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.CellChanged
        ' SetlblNum writes into column 8, which raises CellChanged again; this flag stops that
        ' nested call, and Finally clears it even if a calculation throws.
        If m_Recalculating Then Return
        If e.Col = 4 Or e.Col = 6 Or e.Col = 7 Or e.Col = 8 Then
            m_Recalculating = True
            Try
                SetlblNum()
                SetlblSeikyu()
                SetlblSeikyuAmn()
            Finally
                m_Recalculating = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' 商品の数量と金額を入力時と商品名選択時の計算
    ''' </summary>
    Public Sub SetlblNum()
        ' Example: column 4 = 3 and column 6 = 1200 give "3,600" in column 8. Rows whose column 6
        ' is 0 or null keep whatever column 8 already holds, so an amount typed directly is not
        ' overwritten.
        Dim syo1 As Long = 0
        Dim syo2 As Long = 0
        Dim syo As New Decimal

        For i As Integer = 1 To Me.frgGrid.Rows.Count - 1
            syo1 = ReplaceNullValueAsLong(Me.frgGrid.Rows(i).Item(4), 0)
            syo2 = ReplaceNullValueAsLong(Me.frgGrid.Rows(i).Item(6), 0)
            syo = syo1 * syo2

            If (syo2 <> 0) And (syo2.ToString <> String.Empty) Then
                ' The amount is stored as formatted text with thousands separators, not as a
                ' number.
                Me.frgGrid.Rows(i).Item(8) = syo.ToString("#,##0")
            End If
        Next
    End Sub

    ''' <summary>
    ''' 請求金額の算出
    ''' </summary>
    Public Sub SetlblSeikyu()
        ' Sums column 8 over all data rows, treating null as 0; for example, rows of 3600 and 500
        ' show "4,100".
        Dim syo2 As New Decimal

        For i As Integer = 1 To Me.frgGrid.Rows.Count - 1
            syo2 += (ReplaceNullValueAsLong(Me.frgGrid.Rows(i).Item(8), 0))
        Next
        Me.lblSeikyu_kingaku.Text = syo2.ToString("#,##0")
    End Sub

    ''' <summary>
    ''' 請求金額内消費税の算出
    ''' </summary>
    Public Sub SetlblSeikyuAmn()
        '2014/02/12 標準化対応 ADD START
        Dim ent_u As EntT070UsrLinMst
        Dim userDataRow As DataRow = Nothing
        '2014/02/12 標準化対応 ADD END


        Dim dutyyRows() As DataRow
        Dim amn As Decimal = 0
        Dim amn1 As Decimal = 0
        Dim amn8 As Decimal = 0

        Dim dt0 As Decimal = 0
        Dim dt8 As Decimal = 0

        ' The user row supplies the two tax calculation classes; when no row matches the login ID,
        ' the tax label shows 0.
        Dim userId As String = SystemContext.LoginUserID
        '2014/02/12 標準化対応 ADD START
        Dim dutyyDt As DataTable = Nothing
        dutyyDt = T070UsrLinMst.GetUserLinMstData()
        '2014/02/12 標準化対応 ADD END

        dutyyRows = dutyyDt.Select("login_user_id = '" & If(userId, "").Replace("'", "''") & "'")

        If dutyyRows.Length > 0 Then
            userDataRow = dutyyRows(0)

            Dim eut As DataTable
            eut = T070CodMst.GetCodeListAll("消費税率区分")
            Dim ttritu1 As String
            Dim ttritu2 As String
            Dim tkeisan1 As Decimal
            Dim tkeisan8 As Decimal

            ' The rates come from the code_ryaku_nm of tax class codes "8" and "10"; if either
            ' code is missing, its rate stays at 0.
            For i1 As Integer = 0 To eut.Rows.Count - 1
                If ReplaceNullValueAsString(eut.Rows(i1).Item("code_no"), "").Trim = "8" Then
                    tkeisan8 = DBHelper.GetDecimal(eut.Rows(i1).Item("code_ryaku_nm"))
                End If
                If ReplaceNullValueAsString(eut.Rows(i1).Item("code_no"), "").Trim = "10" Then
                    tkeisan1 = DBHelper.GetDecimal(eut.Rows(i1).Item("code_ryaku_nm"))
                End If
            Next

            ' Amounts are split by the column 7 tax class; rows with any class other than "8" or
            ' "10" are left out of the tax total.
            For i As Integer = 1 To Me.frgGrid.Rows.Count - 1
                If ReplaceNullValueAsString(Me.frgGrid.Rows(i).Item(7), "") = "8" Then
                    amn8 += DBHelper.GetDecimal(Me.frgGrid.Rows(i).Item(8))
                ElseIf ReplaceNullValueAsString(Me.frgGrid.Rows(i).Item(7), "") = "10" Then
                    amn1 += DBHelper.GetDecimal(Me.frgGrid.Rows(i).Item(8))
                End If
            Next

            ttritu1 = String.Empty : ttritu2 = String.Empty
            '請求時消費税計算区分
            ttritu1 = DBHelper.GetString(userDataRow.Item("seikyu_tax_calc_kbn"))
            '軽減税率対象品計算区分
            ttritu2 = DBHelper.GetString(userDataRow.Item("reduced_tax_calc_kbn"))

            ' The standard-rate amount uses the user's billing tax class, and the reduced-rate
            ' amount uses the reduced-rate class; the two results are added.
            dt0 = In_Tax_Calc(amn1, tkeisan1, ttritu1)
            dt8 = In_Tax_Calc(amn8, tkeisan8, ttritu2)

            amn = dt0 + dt8


        Else
            amn = 0
        End If
        Me.lblSeikyu_amn.Text = amn.ToString("#,##0")
    End Sub

#Region "表示データ用コンボボックス設定"

    ''' <summary>
    ''' Builds a code-to-name map for a code category in the master's sort order, with keys trimmed.
    ''' A null or empty table gives an empty map, and a trimmed key that appears twice makes
    ''' Dictionary.Add throw.
    ''' </summary>
    Public Function GetComboHash(ByVal syscode1 As String) As Dictionary(Of String, String)

        Dim hash As New Dictionary(Of String, String)
        Dim table As DataTable = T070CodMst.GetCodeListSort(syscode1)

        If Not table Is Nothing AndAlso table.Rows.Count > 0 Then
            '2013/11/26 コード表管理の移行(→DBMigrate) START
            For Each row As DataRow In table.Rows
                hash.Add(ReplaceNullValueAsString(row.Item("code_no"), String.Empty).Trim, ReplaceNullValueAsString(row.Item("code_nm"), String.Empty))
            Next
            '2013/11/26 コード表管理の移行(→DBMigrate) E N D
        End If
        Return hash
    End Function


#End Region

End Class
