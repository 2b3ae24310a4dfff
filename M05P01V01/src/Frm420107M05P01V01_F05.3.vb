Imports System.Text

Imports jp.pelrora.LabelPrintClient.Z01I01V01.Accessor
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Define
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Priralor.Connection


Partial Public Class Frm420107M05P01V01_F05

    Inherits BaseSubForm

    ''' <summary>
    ''' グリッド初期設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeGrid()
        ' 送り状種類情報 ＜１対ｎ＞タブ
        CType(frgGrid_1n.Cols("dest_yubin_sbt"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash("郵便種別")
        ' Each type column of the 1-to-n grid gets a DataMap from GetComboHash, chosen by a label
        ' that names the code list. The grid then keeps the code in the cell and shows the mapped
        ' text in its place.
        CType(frgGrid_1n.Cols("dest_horei_sbt"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash("保冷種別")
        CType(frgGrid_1n.Cols("dest_moto_chaku_sbt"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash("元／着払い種別")
        ' The daibiki column gets a list here, but CheckGrid keeps its bit at zero, so a value in
        ' this column neither completes nor breaks a row.
        CType(frgGrid_1n.Cols("dest_daibiki_sbt"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash("代引種別")
        CType(frgGrid_1n.Cols("dest_sec_sbt"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash("書留／セキュリティ／特定記録種別")

        '出荷時コンビニ印字情報マスタ
        Dim dtReportTypeMst As DataTable = T070PrtLblCnfMst.SelectPrintNoDropDownItemsConvenience()

        ' Keys are trimmed comprint_no values and values are report_type_nm names. String.Empty is
        ' passed as the fallback for each read, so a null cell becomes an empty string.
        Dim dicPrintNoComb As New Dictionary(Of String, String)
        ' The blank entry lets a cell be cleared back to no print format. Dictionary.Add throws on
        ' a duplicate key, so the master must not return two equal trimmed comprint_no values or a
        ' blank one.
        dicPrintNoComb.Add("", "")
        ' Rows are added in table order, one entry per master row. An empty table leaves only the
        ' blank entry, so every cell can only be cleared.
        For i As Integer = 0 To dtReportTypeMst.Rows.Count - 1
            ' Only the key is trimmed. The display name is kept exactly as the master returns it.
            dicPrintNoComb.Add(Core.ReplaceNullValueAsString(dtReportTypeMst.Rows(i)("comprint_no"), String.Empty).Trim, Core.ReplaceNullValueAsString(dtReportTypeMst.Rows(i)("report_type_nm"), String.Empty))
        Next
        ' This map comes from the convenience-store query. The three single-row print number
        ' dropdowns set up in Initialize are filled from SelectPrintNoDropDownItems instead, so
        ' the two lists need not hold the same codes.
        CType(frgGrid_1n.Cols("dest_comprint_no"), C1.Win.C1FlexGrid.RowCol).DataMap = dicPrintNoComb

        ' 送り状種類情報更新タブ
        CType(frgDestYubinSbt.Cols("henkanato1_cd"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash("郵便種別")
        ' The 1-to-1 update grids map only their henkanato1_cd column. They reuse the same labels
        ' as the matching 1-to-n columns, so both tabs offer the same choices.
        CType(frgDestHoreiSbt.Cols("henkanato1_cd"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash("保冷種別")
        CType(frgDestMotoChakuSbt.Cols("henkanato1_cd"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash("元／着払い種別")
        CType(frgDestSecSbt.Cols("henkanato1_cd"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash("書留／セキュリティ／特定記録種別")

        ' The user grid builds its map from GetUserComboHash, which takes no label. The time and
        ' size grids each pass two labels, to GetComboHash_3 and GetComboHash_2.
        CType(frgUserChange.Cols("henkanato1_cd"), C1.Win.C1FlexGrid.RowCol).DataMap = GetUserComboHash()
        CType(frgTimeChange.Cols("henkanato1_cd"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash_3("配達時間帯区分", "配達時間帯区分（郵便）表示用")
        CType(frgSizeChange.Cols("henkanato1_cd"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash_2("商品サイズ区分", "商品厚さ区分")
        CType(frgKeishoChange.Cols("henkanato1_cd"), C1.Win.C1FlexGrid.RowCol).DataMap = GetComboHash("敬称区分")
    End Sub

    ''' <summary>
    ''' ＯＫボタンクリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' CheckGrid validates only while updateFlag is True, so it must be set before CheckGroup
        ' runs. Every exit path below puts it back to False, so combo edits made outside OK skip
        ' the row checks.
        Me.updateFlag = True
        ' Both flags are reset to False at the start of every OK press, before any validation
        ' runs.
        chkFlag_HS = False ' 保冷種別
        chkFlag_TK = False ' 代引種別

        ' When a check fails, the form stays open with updateFlag cleared. CheckGrid has already
        ' focused the bad cell, so the user can correct it and press OK again.
        If Not Me.CheckGroup() Then
            Me.updateFlag = False
            Return
        End If

        '「登録しますか」メッセージ表示
        Dim result As DialogResult = MessageBox.Show(
            MessageManger.GetMessage(MessageKbn.MessageInfo.MESSAGE_I0742010015),
            "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        'Yesの場合、フォームを閉じる
        If Not result = DialogResult.No Then
            ' This branch runs only on Yes. Button2 is the default, which is No in a YesNo box, so
            ' pressing Enter at the prompt cancels.
            Try
                ' htData is filled before Close, so it is already set when the caller regains
                ' control after the dialog closes.
                htData = Me.GetFormData()
                Me.Close()
            Catch ex As Exception
                ' An exception from GetFormData or Close reaches the caller only after the Finally
                ' block has cleared updateFlag.
                Throw ex
            Finally
                Me.updateFlag = False
            End Try
        Else
            ' Answering No leaves the form open and htData as it was.
            Me.updateFlag = False
        End If

    End Sub

    ''' <summary>
    ''' ｸﾞﾘｯﾄﾞﾁｪｯｸ処理 
    ''' </summary>
    ''' <param name="argControl">チェックするグリッドのコントロール</param>
    ''' <returns>True:正常, False:異常</returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckGrid(ByVal argControl As Object) As Boolean

        ' argControl must be a FlexGridEx. CType throws InvalidCastException for any other type.
        Dim ctlFrg As FlexGridEx = CType(argControl, FlexGridEx)

        ' 一括変更タブでチェック無しでコンボの変更を行うと、更新処理を行う前に
        ' 一度ミソラシの判定（色変更）を行う必要がある為、CheckGridを呼ぶ事とする
        If Me.updateFlag = True Then

            'データグリッド変更
            Select Case ctlFrg.Id
                ' The grid is matched by its Id. A grid that matches no Case falls through, and
                ' the function returns True for it.
                Case Me.frgGrid_1n.Id
                    ' The 1-to-n grid is checked only in 1-to-n mode. The 1-to-1 grids below are
                    ' checked only in 1-to-1 mode. The user, time, size and honorific grids are
                    ' always checked.
                    If Me.optType1n.Checked Then

                        '組合せ項目が未入力
                        '組み合わせ不可な項目の組み合わせ
                        Dim setBit() As Integer = New Integer() {1, 2, 4, 8, 16, 32, 64}

                        ' forCount holds the bit sum of the current row. It is reassigned on every
                        ' row before it is read.
                        Dim forCount As Integer

                        ' listMatching collects the trimmed haiso_sbt of each complete row already
                        ' passed, for the uniqueness check at the end of the loop body.
                        Dim listMatching As New List(Of String)

                        ' Row 0 is skipped as the fixed header row.
                        For rowIndex As Integer = 1 To CType(frgGrid_1n.Rows.Count - 1, Int32)

                            ' Each data row is read by index. Its columns are addressed by name,
                            ' not by position.
                            Dim row As C1.Win.C1FlexGrid.Row = CType(frgGrid_1n.Rows(rowIndex), C1.Win.C1FlexGrid.Row)

                            ' Each filled column adds its own bit, in the same order as setBit:
                            ' haiso_sbt 1, yubin 2, horei 4, moto_chaku 8, the daibiki slot 16,
                            ' sec 32 and comprint_no 64. IIf returns Object, which is converted to
                            ' Integer on assignment.
                            Dim haisouSbtCount As Integer = IIf(DBHelper.GetString(row("haiso_sbt")) = String.Empty, 0, 1)
                            Dim destDestYubinCount As Integer = IIf(DBHelper.GetString(row("dest_yubin_sbt")) = String.Empty, 0, 2)
                            Dim destHoreiCount As Integer = IIf(DBHelper.GetString(row("dest_horei_sbt")) = String.Empty, 0, 4)
                            Dim destMotoChakuCount As Integer = IIf(DBHelper.GetString(row("dest_moto_chaku_sbt")) = String.Empty, 0, 8)
                            ' The daibiki column never adds its 16, so it takes no part in the
                            ' combination.
                            Dim destDaibRequired As Integer = 0
                            Dim destSecCount As Integer = IIf(DBHelper.GetString(row("dest_sec_sbt")) = String.Empty, 0, 32)
                            ' Example: a row with yubin, horei, moto_chaku, sec and comprint_no
                            ' filled and haiso_sbt blank sums to 2+4+8+32+64 = 110.
                            Dim destPrintNo As Integer = IIf(DBHelper.GetString(row("dest_comprint_no")) = String.Empty, 0, 64)
                            forCount = haisouSbtCount + destDestYubinCount + destHoreiCount + _
                                   destMotoChakuCount + destDaibRequired + destSecCount + destPrintNo

                            ' Only three sums pass. 0 is a fully empty row. 110 (2+4+8+32+64) has
                            ' every mapped column filled and a blank haiso_sbt. 111 is 110 plus
                            ' haiso_sbt. Any partial row, for example 1+2 = 3, is an error.
                            Select Case forCount
                                ' An entirely empty row is accepted and skipped, so blank rows do
                                ' not block saving.
                                Case 0
                                Case Is = 110, 111

                                Case Else
                                    ' The message key takes two vbCrLf arguments as inserts for
                                    ' its text.
                                    MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019213, vbCrLf, vbCrLf), _
                                                    "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    ' 組み合わせ不可な項目が行の何列目にあるかチェック
                                    For i As Int32 = 0 To (setBit.Length - 1)
                                        ' Bits are scanned in setBit order, so the leftmost
                                        ' missing column gets focus. Example: forCount 3
                                        ' (haiso_sbt + yubin) skips bit 1, finds bit 2 set, then
                                        ' finds bit 4 missing at i = 2 and focuses column 4, the
                                        ' horei column.
                                        Dim bitNum = setBit(i)
                                        ' Bit 1 is skipped because haiso_sbt may be blank in a
                                        ' complete row. Bit 16 is skipped because the daibiki slot
                                        ' never adds its value.
                                        If (bitNum And forCount) = 0 AndAlso bitNum <> 1 AndAlso bitNum <> 16 Then
                                            ' 合致しない
                                            ' エラーのあった列を設定
                                            Me.frgGrid_1n.Row = rowIndex
                                            ' i + 2 turns the flag index into the grid column, so
                                            ' haiso_sbt maps to column 2.
                                            Me.frgGrid_1n.Col = i + 2
                                            ' The method returns at the first missing column, with
                                            ' that cell already selected for the user.
                                            Return False
                                        End If
                                    Next

                                    Return False
                            End Select

                            ' Only complete rows reach the detail checks. Empty rows also skip the
                            ' duplicate check.
                            If forCount = 110 OrElse forCount = 111 Then
                                ' The length is measured on the trimmed value, so leading and
                                ' trailing spaces do not count toward the limit.
                                Dim lpcHaisouSbtString = New LpcString(DBHelper.GetString(row("haiso_sbt")).Trim, Encoding.Unicode)
                                ' haiso_sbt is limited to an LpcString length of 20.
                                If lpcHaisouSbtString.LpcLength > 20 Then
                                    MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019016), _
                                                    "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    ctlFrg.Row = rowIndex
                                    ' Column 2 is the haiso_sbt column. It gets focus here and in
                                    ' every pickup-type and duplicate error below.
                                    ctlFrg.Col = 2
                                    Return False
                                End If

                                ' All five values are trimmed, which matches the trim applied to
                                ' the master constants before the Equals calls below.
                                Dim yubin As String = DBHelper.GetString(row("dest_yubin_sbt")).Trim
                                Dim horei As String = DBHelper.GetString(row("dest_horei_sbt")).Trim
                                ' daibiki holds the moto_chaku column. It is compared with
                                ' CONSTANT03 and reported against column 5.
                                Dim daibiki As String = DBHelper.GetString(row("dest_moto_chaku_sbt")).Trim
                                Dim sec As String = DBHelper.GetString(row("dest_sec_sbt")).Trim
                                Dim hojoKbn As String = DBHelper.GetString(row("dest_comprint_no")).Trim
                                ' A blank print format skips the master comparison. So does a code
                                ' with no master row.
                                If Not String.IsNullOrEmpty(hojoKbn) Then
                                    Dim rows() As DataRow = Nothing
                                    ' Only the part before the first "#" is the lookup code.
                                    ' Single quotes are doubled so the value cannot break the
                                    ' DataTable.Select filter.
                                    rows = Me.m_CvsHojoKbnMst.Select("CODE_NO = '" & hojoKbn.Split("#")(0).Replace("'", "''") & "'")
                                    ' Only rows(0) is compared, so if the master held more than
                                    ' one row for a code, the later rows would not be used.
                                    If rows.Length > 0 Then
                                        ' The row must match the master constants exactly, after
                                        ' trim and with case-sensitive Equals. The first mismatch
                                        ' wins in the order yubin, horei, moto_chaku, sec,
                                        ' focusing column 3, 4, 5 or 7.
                                        If Not rows(0)("CONSTANT01").Trim.Equals(yubin) Then
                                            ' Each mismatch fills the same message template with
                                            ' the print-format label and the name of the column
                                            ' that differs.
                                            MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019064, "送り状種別", _
                                                                            "郵便種別"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                            Me.frgGrid_1n.Row = rowIndex
                                            Me.frgGrid_1n.Col = 3
                                            Return False
                                        ElseIf Not rows(0)("CONSTANT02").Trim.Equals(horei) Then
                                            MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019064, "送り状種別", _
                                                                            "保冷種別"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                            Me.frgGrid_1n.Row = rowIndex
                                            Me.frgGrid_1n.Col = 4
                                            Return False
                                        ElseIf Not rows(0)("CONSTANT03").Trim.Equals(daibiki) Then
                                            MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019064, "送り状種別", _
                                                                            "元/着払/代引"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                            Me.frgGrid_1n.Row = rowIndex
                                            Me.frgGrid_1n.Col = 5
                                            Return False
                                        ElseIf Not rows(0)("CONSTANT04").Trim.Equals(sec) Then
                                            MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019064, "送り状種別", _
                                                                            "書留/セキュリティ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                            Me.frgGrid_1n.Row = rowIndex
                                            Me.frgGrid_1n.Col = 7
                                            Return False
                                        End If
                                    End If
                                End If

                                ' The pickup-type rules apply only to format "08".
                                If Me._FormatSbt = "08" Then

                                    ' The trimmed haiso_sbt is compared with these literals by
                                    ' case-sensitive Equals, so only an exact match counts as a
                                    ' pickup type.
                                    Const CONVENIENCE As String = "コンビニ"
                                    Const POST_OFFICE As String = "郵便局"
                                    Dim HousoSbt As String = DBHelper.GetString(row("haiso_sbt")).Trim

                                    ' GS1-128のとき、送り状種別の必須チェック
                                    Dim convFlag As Boolean = False
                                    ' Both flags stay False when the print format is blank. A row
                                    ' whose haiso_sbt is a pickup type but which has no print
                                    ' format therefore fails direction one.
                                    Dim postFlag As Boolean = False

                                    If Not String.IsNullOrEmpty(hojoKbn) Then

                                        Dim rows() As DataRow = Nothing
                                        ' CONSTANT01 values 1 or 2 mark a print format as usable
                                        ' for convenience-store pickup, and 4 marks one as usable
                                        ' for post-office pickup. One code can carry both marks.
                                        rows = Me.m_CvsPrintKbnMst.Select("CONSTANT01 IN ('1','2') AND CONSTANT02 = '" & hojoKbn.Split("#")(0).Replace("'", "''") & "'")
                                        ' Any matching row sets the flag. The row count itself is
                                        ' not used further.
                                        If rows.Length > 0 Then
                                            convFlag = True
                                        End If

                                        Dim postRows() As DataRow = Nothing
                                        ' The same trimmed code prefix as above is checked here
                                        ' for the post-office mark, with the same quote doubling.
                                        postRows = Me.m_CvsPrintKbnMst.Select("CONSTANT01 = '4' AND CONSTANT02 = '" & hojoKbn.Split("#")(0).Replace("'", "''") & "'")
                                        If postRows.Length > 0 Then
                                            postFlag = True
                                        End If
                                    End If

                                    ' Direction one: a row whose haiso_sbt names a pickup place
                                    ' must use a print format with the matching mark.
                                    If HousoSbt.Equals(CONVENIENCE) AndAlso convFlag = False Then
                                        ' Example: haiso_sbt コンビニ with a print format that has no
                                        ' CONSTANT01 of 1 or 2 stops here, with focus on column 2.
                                        MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019009, "コンビニ受取用の送り状種別"), _
                                                                 "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Me.frgGrid_1n.Row = rowIndex
                                        Me.frgGrid_1n.Col = 2
                                        Return False
                                    ElseIf HousoSbt.Equals(POST_OFFICE) AndAlso postFlag = False Then
                                        MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019009, "郵便局受取用の送り状種別"), _
                                                                 "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Me.frgGrid_1n.Row = rowIndex
                                        Me.frgGrid_1n.Col = 2
                                        Return False
                                    End If

                                    '   上記エラーに合致しない場合 処理を行うものとする
                                    If Not HousoSbt.Equals(CONVENIENCE) Then
                                        ' Direction two: a print format marked for
                                        ' convenience-store pickup is allowed only on a row whose
                                        ' haiso_sbt is コンビニ.
                                        If convFlag = True Then
                                            MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019003, _
                                                                                     "お客様指定配送種類に""コンビニ""", _
                                                                                     "コンビニ受取用の送り状種別"), _
                                                                                     "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                            Me.frgGrid_1n.Row = rowIndex
                                            Me.frgGrid_1n.Col = 2
                                            Return False
                                        End If
                                    End If

                                    ' The same rule applies for the post office. With these two
                                    ' checks, a code that carries both marks fails one of them
                                    ' whatever the row's haiso_sbt is.
                                    If Not HousoSbt.Equals(POST_OFFICE) Then
                                        If postFlag = True Then
                                            MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019003, _
                                                                                     "お客様指定配送種類に""郵便局""", _
                                                                                     "郵便局受取用の送り状種別"), _
                                                                                     "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                            Me.frgGrid_1n.Row = rowIndex
                                            Me.frgGrid_1n.Col = 2
                                            Return False
                                        End If
                                    End If

                                End If

                                ' haiso_sbt must be unique across complete rows. A blank value
                                ' counts too, so a second complete row with blank haiso_sbt is
                                ' rejected. This check runs after all the per-row checks.
                                If listMatching.Contains(DBHelper.GetString(row("haiso_sbt")).Trim) Then
                                    ' The message names the customer-specified delivery type as
                                    ' the field that repeats.
                                    MessageBox.Show(MessageManger.GetMessage(MessageKbn.MessageError.MESSAGE_E0742019022, "お客様指定配送種類"), _
                                                                          "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    Me.frgGrid_1n.Row = rowIndex
                                    Me.frgGrid_1n.Col = 2
                                    Return False
                                End If

                                ' The value is recorded only after the row has passed every check
                                ' above, so each later complete row is compared against it.
                                listMatching.Add(DBHelper.GetString(row("haiso_sbt")).Trim)

                            End If

                        Next
                    End If

                ' The five 1-to-1 grids are validated only when optType11 is selected. Each calls
                ' CheckOkyakusamaGrid with mode 0 and a label that is shown in its messages.
                Case Me.frgDestYubinSbt.Id
                    If Me.optType11.Checked Then
                        If CheckOkyakusamaGrid(ctlFrg, "郵便種別のお客様コード", 0) = False Then
                            Return False
                        End If
                    End If

                Case Me.frgDestHoreiSbt.Id
                    If Me.optType11.Checked Then
                        If CheckOkyakusamaGrid(ctlFrg, "保冷種別のお客様コード", 0) = False Then
                            Return False
                        End If
                    End If
                Case Me.frgDestMotoChakuSbt.Id
                    If Me.optType11.Checked Then
                        If CheckOkyakusamaGrid(ctlFrg, "元／着種別のお客様コード", 0) = False Then
                            Return False
                        End If
                    End If
                Case Me.frgDestSecSbt.Id
                    If Me.optType11.Checked Then
                        If CheckOkyakusamaGrid(ctlFrg, "書留／ｾｷｭﾘﾃｨ種別のお客様コード", 0) = False Then
                            Return False
                        End If
                    End If
                Case Me.frgDestComprintNo.Id
                    If Me.optType11.Checked Then
                        ' The print-number grid passes the same label as the postal-type grid, so
                        ' its messages name the postal-type customer code.
                        If CheckOkyakusamaGrid(ctlFrg, "郵便種別のお客様コード", 0) = False Then
                            Return False
                        End If
                    End If

                ' These four grids pass mode 1 instead of 0. Any failure returns False at once,
                ' and the other grids are not checked in this call.
                Case Me.frgUserChange.Id
                    If CheckOkyakusamaGrid(ctlFrg, "お客様ユーザー", 1) = False Then Return False
                Case Me.frgTimeChange.Id
                    If CheckOkyakusamaGrid(ctlFrg, "お客様配達時間帯区分", 1) = False Then Return False
                Case Me.frgSizeChange.Id
                    If CheckOkyakusamaGrid(ctlFrg, "お客様サイズ", 1) = False Then Return False
                Case Me.frgKeishoChange.Id
                    If CheckOkyakusamaGrid(ctlFrg, "お客様敬称", 1) = False Then Return False
            End Select

        End If

        ' This line is reached with no checks at all when updateFlag is False. It is also reached
        ' once every row of the grid that was checked has passed.
        Return True

    End Function


End Class
