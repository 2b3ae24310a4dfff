' Validates entries on screen F05 and provides two helpers. CheckItem overrides the base form's
' per-control check. For each of the three sender condition rows and three import condition rows,
' it is keyed by that row's count box: it requires the matching destination fields when a limit is
' given, forbids them when none is, and fills a missing count or weight with 999.
' CheckOkyakusamaGrid scans a grid for over-long or repeated henkanmae_cd codes, and ConvertTable
' builds a new table from selected rows using the source table's columns. The fields chkFlag_HS
' and chkFlag_TK persist across calls, and this code only ever sets them to True.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports Priralor.Connection

''' <summary>
''' 画面F05のクラス
''' </summary>
''' <remarks></remarks>
Partial Public Class Frm420107M05P01V01_F05
    Inherits BaseSubForm

#Region "入力チェック"
    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <param name="argControl">対象コントロール</param>
    ''' <returns>処理結果(True:成功　False:失敗)</returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckItem(ByVal argControl As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx) As Boolean
        ' Checks run only while updateFlag is True; otherwise every control passes. Only the ids
        ' of the six count boxes are matched, so one call covers both the count and the weight of
        ' its row, and any other control falls through to True.
        If updateFlag Then
            '作ったコントロールを保有するId項目(EditBase)
            Select Case argControl.Id
                      '差出人条件１上限個数
                Case txtCntLimit_1.Id
                                    '差出人条件１上限重量
                    If txtCntLimit_1.Text <> String.Empty Or txtWeightLimit_1.Text <> String.Empty Then
                        '個数と重量が入力される時
                        ' 宛先条件１郵便種別      
                        If cboDestYubinSbt_1.Value.ToString = String.Empty Then
                            ' The branch is entered when either the count or the weight text is
                            ' non-empty, and Or evaluates both sides. Destination fields are
                            ' checked in a fixed order, and the first empty one stops the check
                            ' with the same error, whose message is filled with two line breaks.
                            ' Later empty fields are not reported until the next call.
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        ' 宛先条件１法令種別
                        If cboDestHoreiSbt_1.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        ' 宛先条件１親展種別
                        If cboDestMotoChakuSbt_1.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        ' 宛先条件１代理記載区分
                        If cboDestSecSbt_1.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        'コンプリントNo
                        If txtDestComprintNo_1.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        '差出人条件１上限個数が空
                        If txtCntLimit_1.Value.ToString = String.Empty Then
                            ' A missing count is not an error; it is defaulted below instead. The
                            ' notice and the switch to tab 0 happen only while chkFlag_HS is
                            ' False, and the flag is set right after, so with both count and
                            ' weight blank the user sees one notice, not two.
                            If chkFlag_HS = False Then
                                tabMain.SelectTab(0)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"配送種類"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_HS = True
                            End If
                            ' Example: weight 5 typed, count left blank and all destination fields
                            ' filled gives a count of 999 and the check passes.
                            txtCntLimit_1.Value = "999"
                        End If
                        '差出人条件１上限重量が空
                        If txtWeightLimit_1.Value.ToString = String.Empty Then
                            If chkFlag_HS = False Then
                                tabMain.SelectTab(0)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"配送種類"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_HS = True
                            End If
                            txtWeightLimit_1.Value = "999"
                        End If
                    Else
                        ' 宛先条件１郵便種別,    宛先条件１法令種別, 
                        ' 宛先条件１親展種別,   宛先条件１代理記載区分, 
                        'コンプリントNo
                        If (cboDestYubinSbt_1.Value.ToString = String.Empty _
                                AndAlso cboDestHoreiSbt_1.Value.ToString = String.Empty _
                                AndAlso cboDestMotoChakuSbt_1.Value.ToString = String.Empty _
                                AndAlso cboDestSecSbt_1.Value.ToString = String.Empty _
                                AndAlso txtDestComprintNo_1.Value.ToString = String.Empty) Then
                        Else
                            ' Reached when both count and weight are blank. The empty Then branch
                            ' accepts a row whose five destination fields are all blank. If any
                            ' one of them is filled, for example only a postal type chosen, the
                            ' row fails here.
                            MessageBox.Show(MessageManger.GetMessage("E0742019200", New String() {"個数と重量"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                ' Row 2 follows the same rules as row 1 using the _2 controls. It shares
                ' chkFlag_HS, so a notice already shown for row 1 is not repeated for row 2.
                Case txtCntLimit_2.Id
                    If txtCntLimit_2.Text <> String.Empty Or txtWeightLimit_2.Text <> String.Empty Then
                        '個数と重量が入力される時
                        ' 宛先条件２郵便種別      
                        If cboDestYubinSbt_2.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        ' 宛先条件２法令種別
                        If cboDestHoreiSbt_2.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        ' 宛先条件２親展種別
                        If cboDestMotoChakuSbt_2.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        ' 宛先条件２代理記載区分
                        If cboDestSecSbt_2.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        'コンプリントNo
                        If txtDestComprintNo_2.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        '差出人条件２上限個数が空
                        If txtCntLimit_2.Value.ToString = String.Empty Then
                            If chkFlag_HS = False Then
                                tabMain.SelectTab(0)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"配送種類"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_HS = True
                            End If
                            txtCntLimit_2.Value = "999"
                        End If
                        '差出人条件２上限重量が空
                        If txtWeightLimit_2.Value.ToString = String.Empty Then
                            If chkFlag_HS = False Then
                                tabMain.SelectTab(0)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"配送種類"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_HS = True
                            End If
                            txtWeightLimit_2.Value = "999"
                        End If
                    Else
                        ' 宛先条件２郵便種別,    宛先条件２法令種別, 
                        ' 宛先条件２親展種別,   宛先条件２代理記載区分, 
                        'コンプリントNo
                        If (cboDestYubinSbt_2.Value.ToString = String.Empty _
                                AndAlso cboDestHoreiSbt_2.Value.ToString = String.Empty _
                                AndAlso cboDestMotoChakuSbt_2.Value.ToString = String.Empty _
                                AndAlso cboDestSecSbt_2.Value.ToString = String.Empty _
                                AndAlso txtDestComprintNo_2.Value.ToString = String.Empty) Then
                        Else
                            MessageBox.Show(MessageManger.GetMessage("E0742019200", New String() {"個数と重量"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                ' Row 3 repeats the same rules with the _3 controls and the shared chkFlag_HS
                ' flag.
                Case txtCntLimit_3.Id
                                    '差出人条件３上限個数
                    If txtCntLimit_3.Text <> String.Empty Or txtWeightLimit_3.Text <> String.Empty Then
                        '個数と重量が入力される時
                       ' 宛先条件３郵便種別      
                        If cboDestYubinSbt_3.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        ' 宛先条件３法令種別
                        If cboDestHoreiSbt_3.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        ' 宛先条件３親展種別
                        If cboDestMotoChakuSbt_3.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        ' 宛先条件３代理記載区分
                        If cboDestSecSbt_3.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        'コンプリントNo
                        If txtDestComprintNo_3.Value.ToString = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019213", New String() {vbCrLf, vbCrLf}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                                        '差出人条件３上限個数が空
                        If txtCntLimit_3.Value.ToString = String.Empty Then
                            If chkFlag_HS = False Then
                                tabMain.SelectTab(0)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"配送種類"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_HS = True
                            End If
                            txtCntLimit_3.Value = "999"
                        End If
                                        '差出人条件３上限重量が空
                        If txtWeightLimit_3.Value.ToString = String.Empty Then
                            If chkFlag_HS = False Then
                                tabMain.SelectTab(0)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"配送種類"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_HS = True
                            End If
                            txtWeightLimit_3.Value = "999"
                        End If
                    Else
                       ' 宛先条件３郵便種別,    宛先条件３法令種別, 
                        ' 宛先条件３親展種別,   宛先条件３代理記載区分, 
                        'コンプリントNo
                        If (cboDestYubinSbt_3.Value.ToString = String.Empty _
                                AndAlso cboDestHoreiSbt_3.Value.ToString = String.Empty _
                                AndAlso cboDestMotoChakuSbt_3.Value.ToString = String.Empty _
                                AndAlso cboDestSecSbt_3.Value.ToString = String.Empty _
                                AndAlso txtDestComprintNo_3.Value.ToString = String.Empty) Then
                        Else
                            MessageBox.Show(MessageManger.GetMessage("E0742019200", New String() {"個数と重量"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                ' 条件エリア
                Case txtCndCntLimit_1.Id
                                        '条件１上限個数
                    If txtCndCntLimit_1.Text <> String.Empty Or txtCndWeightLimit_1.Text <> String.Empty Then

                        '個数が空
                        If txtCndCntLimit_1.Value.ToString = String.Empty Then
                            ' Import condition rows have no destination fields and no error case,
                            ' so these branches never return False; they only default blanks to
                            ' 999.
                            If chkFlag_TK = False Then
                                ' This area's notice switches to tab 2 and is governed by
                                ' chkFlag_TK, which is separate from chkFlag_HS, so each area can
                                ' show its own notice once.
                                tabMain.SelectTab(2)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"取込条件"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_TK = True
                            End If
                            txtCndCntLimit_1.Value = "999"
                        End If
                                    '条件１上限重量
                        If txtCndWeightLimit_1.Value.ToString = String.Empty Then
                            If chkFlag_TK = False Then
                                tabMain.SelectTab(2)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"取込条件"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_TK = True
                            End If
                            txtCndWeightLimit_1.Value = "999"
                        End If
                    End If
                ' Import condition row 2 mirrors row 1 with its own controls and the shared
                ' chkFlag_TK flag.
                Case txtCndCntLimit_2.Id
                    If txtCndCntLimit_2.Text <> String.Empty Or txtCndWeightLimit_2.Text <> String.Empty Then
                        '個数が空
                        If txtCndCntLimit_2.Value.ToString = String.Empty Then
                            If chkFlag_TK = False Then
                                tabMain.SelectTab(2)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"取込条件"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_TK = True
                            End If
                            txtCndCntLimit_2.Value = "999"
                        End If
                                            '条件２上限重量
                        If txtCndWeightLimit_2.Value.ToString = String.Empty Then
                            If chkFlag_TK = False Then
                                tabMain.SelectTab(2)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"取込条件"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_TK = True
                            End If
                            txtCndWeightLimit_2.Value = "999"
                        End If
                    End If
                ' Same defaulting for row 3; when both its boxes are blank, nothing is checked or
                ' changed.
                Case txtCndCntLimit_3.Id
                                                            '条件３上限個数
                    If txtCndCntLimit_3.Text <> String.Empty Or txtCndWeightLimit_3.Text <> String.Empty Then
                        '個数が空
                        If txtCndCntLimit_3.Value.ToString = String.Empty Then
                            If chkFlag_TK = False Then
                                tabMain.SelectTab(2)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"取込条件"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_TK = True
                            End If
                            txtCndCntLimit_3.Value = "999"
                        End If
                                            '条件３上限重量
                        If txtCndWeightLimit_3.Value.ToString = String.Empty Then
                            If chkFlag_TK = False Then
                                tabMain.SelectTab(2)
                                MessageBox.Show(MessageManger.GetMessage("I0742010204", New String() {"取込条件"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                chkFlag_TK = True
                            End If
                            txtCndWeightLimit_3.Value = "999"
                        End If
                    End If
            End Select
        End If
        ' Reached when updateFlag is False, when the control is not one of the six count boxes, or
        ' when every check passed. By then some blanks may have been replaced with 999.
        Return True
    End Function
#End Region

#Region "お客様マスタ重複チェック"
    ''' <summary>
    ''' 重複チェック
    ''' </summary>
    ''' <returns>処理結果(True:成功　False:失敗)</returns>
    ''' <remarks></remarks>
    Private Function CheckOkyakusamaGrid(ByVal grid As FlexGridEx, ByVal itemName As String, tabIndex As Integer) As Boolean
        ' Holds the trimmed henkanmae_cd values seen so far in row order, so a repeated code is
        ' reported at its second occurrence.
        Dim list As List(Of String) = New List(Of String)()

        'チェック値
        '「新規行を許可を行う」チェックされる時行計を２に設定
        Dim rowCount As Integer = grid.Rows.Count - 1
        ' The loop starts at 1, so row 0 is skipped. When AllowAddNew is on, the last row is the
        ' blank new-entry row and is excluded too. Example: with 6 rows, AllowAddNew checks rows 1
        ' to 4; without it, rows 1 to 5 are checked.
        If (grid.AllowAddNew) Then
            rowCount = grid.Rows.Count - 2
        End If
        'チェック対象外項目を確認
        For i As Integer = 1 To rowCount
            Dim row = grid.Rows(i)
            ' Rows where both codes are blank are ignored. A row with only henkanato1_cd filled is
            ' still checked with an empty henkanmae_cd, so two such rows count as duplicates of
            ' the empty value.
            If (DBHelper.GetString(row.Item("henkanmae_cd")) <> String.Empty) _
                Or (DBHelper.GetString(row.Item("henkanato1_cd")) <> String.Empty) Then
                Dim henkanmae_cd As LpcString = New LpcString(DBHelper.GetString(row.Item("henkanmae_cd")).Trim, System.Text.Encoding.Unicode)
                ' The limit of 20 is measured by LpcString on the trimmed value with Unicode
                ' encoding. It is tested before duplicates, so an over-long code is reported even
                ' if it also repeats.
                If henkanmae_cd.LpcLength > 20 Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Setting Row and Col moves the grid cursor to the offending row at column 2.
                    ' Unlike the duplicate case, the tab is not switched here.
                    grid.Row = i
                    grid.Col = 2
                    Return False
                ElseIf list.Contains(DBHelper.GetString(row.Item("henkanmae_cd")).Trim) Then
                    'チェック時重複の部分の場当Focus位置は空いて
                    tabMain.SelectTab(tabIndex)
                    ' The tab at tabIndex is brought to the front before the message, and itemName
                    ' is filled into the message text.
                    MessageBox.Show(MessageManger.GetMessage("E0742019022", New String() {itemName}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    grid.Row = i
                    grid.Col = 2
                    Return False
                Else
                    ' List.Contains uses default string equality, so codes differing only by case
                    ' or by inner spaces count as distinct. Leading and trailing spaces are
                    ' trimmed before both the comparison and the add.
                    list.Add(DBHelper.GetString(row.Item("henkanmae_cd")).Trim)
                End If
            End If
        Next
        ' Reached only when no row failed, so an empty grid, or one holding only row 0 and the
        ' new-entry row, passes.
        Return True
    End Function
#End Region

#Region "お客様マスタRowをCopy"
    ''' <summary>
    ''' Copy
    ''' </summary>
    ''' <param name="dt">copy対象table</param>    
    ''' <param name="drs">配列データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertTable(ByVal dt As DataTable, drs As DataRow()) As DataTable
        ' Clone gives the result the same columns and constraints as dt but no rows. ImportRow
        ' then copies each given row's values and row state into it, and dt itself is left
        ' unchanged.
        Dim convertGrid As New DataTable
        'copy対象項目(カラム)
        convertGrid = dt.Clone()
        'データ移行
        For Each dr As DataRow In drs
            'Row追加
            convertGrid.ImportRow(dr)
        Next
        ' The result holds only the rows in drs, in their order. An empty array returns an empty
        ' table that still has dt's columns.
        Return convertGrid
    End Function

#End Region

End Class
