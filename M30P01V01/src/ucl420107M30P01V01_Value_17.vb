Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports Priralor.Connection
Imports C1.Win.C1FlexGrid

''' <summary>
''' ucl420107M30P01V01_Value_17 明細（商品の一覧）。グリッドは T070TplDpcPlnTrxBDw の行（先頭に選択列 Sel）を
''' 表示し、そのまま編集する。H02P01V01 の ucl420107H02P01V01_Value_17 と同じ作り。
''' </summary>
Public Class ucl420107M30P01V01_Value_17

    Private Sub meisai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Me.DesignMode Then Return

        ' 部品の登録
        Me.m_Controls.Add(Me.chkSelectAll)
        Me.m_Controls.Add(Me.frgGrid)

        ' 商品番号のセルは入力もでき、「...」で商品を選ぶ
        Me.frgGrid.Cols("shohin_cd").ComboList = "|..."

        ' Cells in this column then hold the tax-rate code but show its name; AfterAddRow and
        ' CellButtonClick both rely on this map being set here.
        CType(Me.frgGrid.Cols("tax_rate_kbn"), RowCol).DataMap = GetComboHash("消費税率区分")
    End Sub

    Private Sub btnDeleteRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteRow.Click
        ' 下の行から見るので、削除しても見ていない行はずれない
        For rowIndex = CInt(Me.frgGrid.Rows.Count - 1) To 1 Step -1
            ' Sel は画面でチェックすると True、ここで付けると 1
            Dim sel As Object = Me.frgGrid.Rows(rowIndex)("Sel")
            ' Rows whose Sel was never set are skipped, since CBool cannot convert Nothing or
            ' DBNull.
            If sel Is Nothing OrElse IsDBNull(sel) Then Continue For
            ' CBool turns both the True from a user's tick and the 1 set by code into True, so
            ' both are deleted.
            If CBool(sel) Then
                Me.frgGrid.RemoveItem(rowIndex)
            End If
        Next
        ' 削除した行を DataSource からも除く
        CType(Me.frgGrid.DataSource, DataTable).AcceptChanges()
    End Sub

    ''' <summary>
    ''' 行追加時処理
    ''' </summary>
    Private Sub frgGrid_AfterAddRow(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.AfterAddRow
        ' 追加した行は「すべて選択する」に合わせる
        If chkSelectAll.Checked Then
            ' Stored as 1 or 0, which btnDeleteRow reads back through CBool.
            Me.frgGrid.Rows(e.Row).Item("Sel") = 1
        Else
            Me.frgGrid.Rows(e.Row).Item("Sel") = 0
        End If

        ' 税率の列を入力しているときは、その入力を残す
        If Me.frgGrid.Cols(e.Col).Name <> "tax_rate_kbn" Then
            ' A default is written only when the cell is still empty, so a value already in the
            ' row is kept.
            If ReplaceNullValueAsString(Me.frgGrid.Rows(e.Row).Item("tax_rate_kbn"), "") = "" Then
                ' An empty map means GetComboHash found no codes, and the cell is left blank.
                If CType(Me.frgGrid.Cols("tax_rate_kbn"), RowCol).DataMap.Count > 0 Then
                    ' The map's first key becomes the default rate.
                    Me.frgGrid.Rows(e.Row).Item("tax_rate_kbn") = ReplaceNullValueAsString(CType(Me.frgGrid.Cols("tax_rate_kbn"), RowCol).DataMap.Keys(0), "")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 商品番号の「...」で商品を選ぶ
    ''' </summary>
    Private Sub frgGrid_CellButtonClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.CellButtonClick

        ' Row 0 is the header row, so button clicks there are ignored.
        If (e.Row < 1) Then : Return : End If

        If Me.frgGrid.Cols(e.Col).Name = "shohin_cd" Then
            Dim form As New SubPdtMstForm
            Dim entrydata As New T070PdtMst.ProductRow
            ' The dialog fills entrydata; on Cancel the row is left as it was.
            If (form.showSubDialog(entrydata) = DialogResult.OK) Then
                ' The amount is not stored in the grid, so only these five product fields are
                ' copied.
                Me.frgGrid.Rows(e.Row)("shohin_cd") = entrydata.shohin_cd
                Me.frgGrid.Rows(e.Row)("shohin_nm") = entrydata.shohin_nm
                Me.frgGrid.Rows(e.Row)("shohin_suryo") = entrydata.shohin_suryo
                Me.frgGrid.Rows(e.Row)("shohin_jyuryo") = entrydata.shohin_jyuryo
                Me.frgGrid.Rows(e.Row)("shohin_tanka") = entrydata.shohin_tanka
                ' 商品の税率が空なら並びの最初の税率
                If DBHelper.GetString(entrydata.tax_rate_kbn).Trim = "" Then
                    ' The code is trimmed so that it matches the trimmed keys of the DataMap built
                    ' in GetComboHash.
                    Me.frgGrid.Rows(e.Row)("tax_rate_kbn") = DBHelper.GetString(T070CodMst.GetCodeListSort("消費税率区分").Rows(0).Item("code_no")).Trim
                Else
                    Me.frgGrid.Rows(e.Row)("tax_rate_kbn") = DBHelper.GetString(entrydata.tax_rate_kbn).Trim
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' 「すべて選択する」で全行の選択を切り替える
    ''' </summary>
    Private Sub chkSelectAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSelectAll.CheckedChanged
        ' Row 0 is the header, so the loop stops at 1. Only Nothing is skipped here, so a DBNull
        ' Sel is overwritten with 1 or 0.
        For rowIndex = CInt(Me.frgGrid.Rows.Count - 1) To 1 Step -1
            If Me.frgGrid.Rows(rowIndex)("Sel") Is Nothing Then Continue For
            If Me.chkSelectAll.Checked Then
                Me.frgGrid.Rows(rowIndex)("Sel") = 1
            Else
                Me.frgGrid.Rows(rowIndex)("Sel") = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' 明細の入力可否（セット商品のときは明細を選べない）。Enabled を使うと見た目が変わるため、列ごとに切り替える。
    ''' </summary>
    Public Sub SetView(ByVal argEnabled As Boolean)
        Me.chkSelectAll.Enabled = argEnabled
        Me.btnDeleteRow.Enabled = argEnabled
        ' Turning AllowAddNew off removes the line for adding new rows.
        Me.frgGrid.AllowAddNew = argEnabled

        ' Only the product-number and Sel columns are switched. Other columns keep their editing
        ' setting.
        CType(Me.frgGrid.Cols("shohin_cd"), RowCol).AllowEditing = argEnabled
        CType(Me.frgGrid.Cols("Sel"), RowCol).AllowEditing = argEnabled
    End Sub

    ''' <summary>
    ''' コード一覧の コード → 名称
    ''' </summary>
    Public Function GetComboHash(ByVal syscode1 As String) As Dictionary(Of String, String)
        Dim hash As New Dictionary(Of String, String)
        Dim table As DataTable = T070CodMst.GetCodeListSort(syscode1)
        ' With no table or no rows, an empty map is returned, and AfterAddRow then sets no default
        ' rate.
        If Not table Is Nothing AndAlso table.Rows.Count > 0 Then
            For Each row As DataRow In table.Rows
                ' Keys are trimmed, but names are kept as they are. Two codes that are equal after
                ' trimming would make Add throw.
                hash.Add(ReplaceNullValueAsString(row.Item("code_no"), String.Empty).Trim, ReplaceNullValueAsString(row.Item("code_nm"), String.Empty))
            Next
        End If
        Return hash
    End Function

End Class
