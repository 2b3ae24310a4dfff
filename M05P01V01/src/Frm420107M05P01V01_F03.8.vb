' Restores a saved input/output format definition into the Frm420107M05P01V01_F03 form by reading
' an XML file chosen from the format-kind combo box. The single method reads up to six tables from
' that file. Header settings go to the layout controls and to updateSetData. Per-field settings go
' into frgGrid and m_dtTsuisekiNo. Auxiliary and condition tables go to m_AuxData and
' conditionData, and when the file lacks them they come from T070 calls instead. The grid must
' already be bound to a DataTable with a field_nm column, and m_dtTsuisekiNo must exist, because
' both are matched by field name.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility.Core
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports System.IO

Partial Public Class Frm420107M05P01V01_F03
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

#Region "Property"

#End Region

#Region "Member Variable"

#End Region

    '/// <summary>
    '/// Lấy thông tin cà lưu trong setting
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub SetDefaultFormatSbtData()

        ' The DataSet receives every table in the XML file. The four tables below start empty, and
        ' when no exception occurs each is replaced before use, either by a table from the file or
        ' by a fallback call result.
        Dim ds As New DataSet
        Dim dtMstAuxData As DataTable = New DataTable
        Dim dtMstData As DataTable = New DataTable
        Dim dtConvrnCodData As DataTable = New DataTable
        Dim dtCndCapturData As DataTable = New DataTable

        ' Any exception is caught and its message shown. Steps after the failing one do not run,
        ' so later controls, m_AuxData and conditionData can keep values from an earlier load.
        Try
            'assign folder 
            Dim subfolder = Path.Combine(My.Application.Info.DirectoryPath, "filterformat")
            'assign xml
            Dim xmlfile = Path.Combine(subfolder, "FORMAT_" + CodeToFormatSbt(cboFormatSbt.Value.ToString()).ToString() + ".xml")
            ' The path joins the application folder, a filterformat subfolder and the code
            ' CodeToFormatSbt returns for the selected format kind. For a code of 3 it is the
            ' application folder plus filterformat\FORMAT_3.xml. When the file is missing, every
            ' control, grid cell and member table keeps its current value.
            If Not File.Exists(xmlfile) Then Return
            'read
            ds.ReadXml(xmlfile)

            '/// <summary>
            '/// Import data for File Setting
            '/// </summary>
            '/// <remarks></remarks>
            If ds.Tables.Contains("MstStgInpOupHerDt") Then
                'MstStgInpOupHerDt
                dtMstAuxData = ds.Tables("MstStgInpOupHerDt")
                ' Rows from the file are re-stamped with the present session: member, PC, group
                ' and user IDs come from SystemContext, and data_nm comes from the data name text
                ' box. Whatever IDs were saved in the file are overwritten.
                For Each row As DataRow In dtMstAuxData.Rows
                    row("com_member_id") = SystemContext.ComMemberID
                    row("com_pc_id") = SystemContext.ComPcID
                    row("login_group_id") = SystemContext.LoginGroupID
                    row("login_user_id") = SystemContext.LoginUserID
                    row("data_nm") = txtDataNm.Text
                Next
                ' AcceptChanges marks the stamped rows as unchanged, so the new ID values count as
                ' the rows' original state rather than pending edits.
                dtMstAuxData.AcceptChanges()

                'add column not exist
                If Not dtMstAuxData.Columns.Contains("todokesaki_upd_kbn") Then 'todokesaki_upd_kbn
                    ' Each of these columns that the file lacks is added with the default String
                    ' type. Its cell is DBNull in every existing row, so the reads by column name
                    ' that follow find the column instead of throwing.
                    dtMstAuxData.Columns.Add("todokesaki_upd_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("goirainushi_upd_kbn") Then 'goirainushi_upd_kbn
                    dtMstAuxData.Columns.Add("goirainushi_upd_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("syukasaki_upd_kbn") Then 'syukasaki_upd_kbn
                    dtMstAuxData.Columns.Add("syukasaki_upd_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("shohin_upd_kbn") Then 'shohin_upd_kbn
                    dtMstAuxData.Columns.Add("shohin_upd_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("torikomi_cnd_kbn") Then 'torikomi_cnd_kbn
                    dtMstAuxData.Columns.Add("torikomi_cnd_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("yuubin_sbt_trs_kbn") Then 'yuubin_sbt_trs_kbn
                    dtMstAuxData.Columns.Add("yuubin_sbt_trs_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("data_form") Then 'data_form
                    dtMstAuxData.Columns.Add("data_form")
                End If
                If Not dtMstAuxData.Columns.Contains("header_umu") Then 'header_umu
                    dtMstAuxData.Columns.Add("header_umu")
                End If
                If Not dtMstAuxData.Columns.Contains("colheader_line_cnt") Then 'colheader_line_cnt
                    dtMstAuxData.Columns.Add("colheader_line_cnt")
                End If
                If Not dtMstAuxData.Columns.Contains("kaigyo_kbn") Then 'kaigyo_kbn
                    dtMstAuxData.Columns.Add("kaigyo_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("kugiri_kbn") Then 'kugiri_kbn
                    dtMstAuxData.Columns.Add("kugiri_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("custom_separator") Then 'custom_separator
                    dtMstAuxData.Columns.Add("custom_separator")
                End If
                If Not dtMstAuxData.Columns.Contains("kakomi_kbn") Then 'kakomi_kbn
                    dtMstAuxData.Columns.Add("kakomi_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("number_boxed_kbn") Then 'number_boxed_kbn
                    dtMstAuxData.Columns.Add("number_boxed_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("data_type") Then 'data_type
                    dtMstAuxData.Columns.Add("data_type")
                End If
                If Not dtMstAuxData.Columns.Contains("rec_len") Then 'rec_len
                    dtMstAuxData.Columns.Add("rec_len")
                End If
                If Not dtMstAuxData.Columns.Contains("charset") Then 'charset
                    dtMstAuxData.Columns.Add("charset")
                End If
                If Not dtMstAuxData.Columns.Contains("kotei_pos") Then 'kotei_pos
                    dtMstAuxData.Columns.Add("kotei_pos")
                End If
                If Not dtMstAuxData.Columns.Contains("kotei_len") Then 'kotei_len
                    dtMstAuxData.Columns.Add("kotei_len")
                End If
                If Not dtMstAuxData.Columns.Contains("kotei_reccnt") Then 'kotei_reccnt
                    dtMstAuxData.Columns.Add("kotei_reccnt")
                End If
                If Not dtMstAuxData.Columns.Contains("kotei_itemcnt") Then 'kotei_itemcnt
                    dtMstAuxData.Columns.Add("kotei_itemcnt")
                End If
                If Not dtMstAuxData.Columns.Contains("rech_pos") Then 'rech_pos
                    dtMstAuxData.Columns.Add("rech_pos")
                End If
                If Not dtMstAuxData.Columns.Contains("rech_size") Then 'rech_size
                    dtMstAuxData.Columns.Add("rech_size")
                End If
                If Not dtMstAuxData.Columns.Contains("rech_kbn") Then 'rech_kbn
                    dtMstAuxData.Columns.Add("rech_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("recb_kbn") Then 'recb_kbn
                    dtMstAuxData.Columns.Add("recb_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("weight_unit") Then 'weight_unit
                    dtMstAuxData.Columns.Add("weight_unit")
                End If
                If Not dtMstAuxData.Columns.Contains("output_meisai") Then 'output_meisai
                    dtMstAuxData.Columns.Add("output_meisai")
                End If

                updateSetData = New List(Of String)
                updateSetData.Add(DBHelper.GetString(dtMstAuxData.Rows(0)("todokesaki_upd_kbn")))
                updateSetData.Add(DBHelper.GetString(dtMstAuxData.Rows(0)("goirainushi_upd_kbn")))
                updateSetData.Add(DBHelper.GetString(dtMstAuxData.Rows(0)("syukasaki_upd_kbn")))
                updateSetData.Add(DBHelper.GetString(dtMstAuxData.Rows(0)("shohin_upd_kbn")))
                updateSetData.Add(DBHelper.GetString(dtMstAuxData.Rows(0)("torikomi_cnd_kbn")))
                updateSetData.Add(DBHelper.GetString(dtMstAuxData.Rows(0)("yuubin_sbt_trs_kbn")))


                ' _ioKbn decides how much of the header row reaches the screen. "2" fills the full
                ' set of layout controls, and "1" fills only the line-break kind and the record
                ' length. Any other value fills none, although updateSetData is still built above.
                If _ioKbn = "2" Then
                    ' Combo boxes receive the raw cell object, while text boxes receive the
                    ' DBHelper.GetString result. The number_boxed_kbn check box is ticked when the
                    ' stored text equals "0": "0" gives checked, and any other value gives
                    ' unchecked.
                    Dim row As DataRow = dtMstAuxData.Rows(0)
                    'output_meisai
                    Me.cmbOutputMeisai.Value = row("output_meisai")
                    'data_form
                    Me.cboDataForm.Value = row("data_form")
                    'header_umu
                    Me.cboHeaderUmu.Value = row("header_umu")
                    'colheader_line_cnt
                    Me.txtColheaderLineCnt.Value = DBHelper.GetString(row("colheader_line_cnt"))
                    'kaigyo_kbn
                    Me.cboKaigyoKbn.Value = row("kaigyo_kbn")
                    'kugiri_kbn
                    Me.cboKugiriKbn.Value = row("kugiri_kbn")
                    'custom_separator
                    Me.txtKugiriKbn.Value = DBHelper.GetString(row("custom_separator"))
                    'kakomi_kbn
                    Me.cboKakomiKbn.Value = row("kakomi_kbn")
                    'number_boxed_kbn
                    Me.chkNumberDoxedKbn.Checked = (DBHelper.GetString(row("number_boxed_kbn")).Equals("0"))
                    'charset
                    Me.cboCharSet.Value = row("charset")
                    'weight_unit
                    Me.cboWeightUnit.Value = row("weight_unit")
                    ' tmpunit keeps the loaded weight unit as a string, next to the combo box
                    ' value set just above.
                    tmpunit = DBHelper.GetString(row("weight_unit"))
                    'data_type
                    Me.cboDataType.Value = row("data_type")
                    'rec_len
                    Me.txtRecLen.Value = DBHelper.GetString(row("rec_len"))
                    'kotei_pos
                    Me.txtKoteiPos.Value = DBHelper.GetString(row("kotei_pos"))
                    'kotei_len
                    Me.txtKoteiLen.Value = DBHelper.GetString(row("kotei_len"))
                    'kotei_reccnt
                    Me.txtKoteiReccnt.Value = DBHelper.GetString(row("kotei_reccnt"))
                    'kotei_itemcnt
                    Me.txtKoteiItemcnt.Value = DBHelper.GetString(row("kotei_itemcnt"))
                    'rech_pos
                    Me.txtRechPos.Value = DBHelper.GetString(row("rech_pos"))
                    'rech_size
                    Me.txtRechSize.Value = DBHelper.GetString(row("rech_size"))
                    'rech_kbn
                    Me.txtRechKbn.Value = DBHelper.GetString(row("rech_kbn"))
                    'recb_kbn
                    Me.txtRecbKbn.Value = DBHelper.GetString(row("recb_kbn"))

                ElseIf _ioKbn = "1" Then
                    ' In this branch the other layout controls keep whatever values they already
                    ' had.
                    Dim row As DataRow = dtMstAuxData.Rows(0)
                    'kaigyo_kbn
                    Me.cboKaigyoKbn.Value = row("kaigyo_kbn")
                    'rec_len
                    Me.txtRecLen.Value = DBHelper.GetString(row("rec_len"))
                End If


            End If

            '/// <summary>
            '/// Import date for Grid Setting
            '/// </summary>
            '/// <remarks></remarks>
            If ds.Tables.Contains("MstStgInpOupBDw") Then
                ' master data
                dtMstData = ds.Tables("MstStgInpOupBDw")
                ' These locals are shared by both mapping passes below, first for the grid and
                ' then for m_dtTsuisekiNo.
                Dim field_nm As String
                Dim dtselect() As DataRow
                Dim isHave As Boolean
                ' map data
                For i As Integer = 1 To frgGrid.Rows.Count - 1
                    ' Grid row i maps to data source row i - 1, so grid row 0 is not a data row
                    ' and is skipped. For example, grid row 1 reads field_nm from DataTable row 0.
                    ' A null field_nm becomes an empty string and then matches only file rows
                    ' whose field_nm is an empty string.
                    field_nm = ReplaceNullValueAsString(CType(frgGrid.DataSource, DataTable).Rows(i - 1)("field_nm"), String.Empty)
                    ' Select returns every file row with this field name, but only the first
                    ' match, dtselect(0), is used. A field absent from the file gets the default
                    ' values of each column group below.
                    dtselect = dtMstData.Select("field_nm = '" & field_nm & "'")
                    isHave = False
                    If dtselect.Length > 0 Then isHave = True
                    ' Only grid columns named in the three Case groups are written, and every
                    ' other column keeps its current value. Defaults apply both when the field is
                    ' missing from the file and when the file table lacks that column. Check and
                    ' format flags become "0", hd_kbn, trim_kbn and item_fix become an empty
                    ' string, and item_pos and item_len become DBNull.
                    For col As Integer = 0 To frgGrid.Cols.Count - 1
                        Dim colname As String = frgGrid.Cols(col).Name
                        Select Case colname
                            Case "format_kbn", _
                                "header_break", _
                                "check_not_null", _
                                "check_repeat"
                                If isHave Then
                                    If dtselect(0).Table.Columns.Contains(colname) Then
                                        ' Text values are trimmed before storing, so a saved " 1 "
                                        ' becomes "1".
                                        frgGrid.Rows(i)(col) = ReplaceNullValueAsString(dtselect(0)(colname), String.Empty).Trim
                                    Else
                                        frgGrid.Rows(i)(col) = "0"
                                    End If
                                Else
                                    frgGrid.Rows(i)(col) = "0"
                                End If
                            Case "hd_kbn", _
                                "trim_kbn", _
                                "item_fix"
                                If isHave Then
                                    If dtselect(0).Table.Columns.Contains(colname) Then
                                        frgGrid.Rows(i)(col) = ReplaceNullValueAsString(dtselect(0)(colname), String.Empty).Trim
                                    Else
                                        frgGrid.Rows(i)(col) = String.Empty
                                    End If
                                Else
                                    frgGrid.Rows(i)(col) = String.Empty
                                End If
                            Case "item_pos", _
                                "item_len"
                                If isHave Then
                                    If dtselect(0).Table.Columns.Contains(colname) Then
                                        ' Positions and lengths are copied as the raw cell value,
                                        ' not trimmed or converted to text.
                                        frgGrid.Rows(i)(col) = dtselect(0)(colname)
                                    Else
                                        frgGrid.Rows(i)(col) = DBNull.Value
                                    End If
                                Else
                                    frgGrid.Rows(i)(col) = DBNull.Value
                                End If
                        End Select
                    Next
                Next

                ' The same mapping runs over m_dtTsuisekiNo, indexed from row 0 with no skipped
                ' row. It matches the table's own column names instead of grid columns, and the
                ' pass is skipped when the table has no rows.
                If m_dtTsuisekiNo.Rows.Count > 0 Then
                    For i As Integer = 0 To m_dtTsuisekiNo.Rows.Count - 1
                        field_nm = ReplaceNullValueAsString(m_dtTsuisekiNo.Rows(i)("field_nm"), String.Empty)
                        dtselect = dtMstData.Select("field_nm = '" & field_nm & "'")
                        isHave = False
                        If dtselect.Length > 0 Then isHave = True
                        For col As Integer = 0 To m_dtTsuisekiNo.Columns.Count - 1
                            Dim colname As String = m_dtTsuisekiNo.Columns(col).ColumnName
                            Select Case colname
                                Case "format_kbn", _
                                    "header_break", _
                                    "check_not_null", _
                                    "check_repeat"
                                    If isHave Then
                                        If dtselect(0).Table.Columns.Contains(colname) Then
                                            m_dtTsuisekiNo.Rows(i)(col) = ReplaceNullValueAsString(dtselect(0)(colname), String.Empty).Trim
                                        Else
                                            m_dtTsuisekiNo.Rows(i)(col) = "0"
                                        End If
                                    Else
                                        m_dtTsuisekiNo.Rows(i)(col) = "0"
                                    End If
                                Case "hd_kbn", _
                                    "trim_kbn", _
                                    "item_fix"
                                    If isHave Then
                                        If dtselect(0).Table.Columns.Contains(colname) Then
                                            m_dtTsuisekiNo.Rows(i)(col) = ReplaceNullValueAsString(dtselect(0)(colname), String.Empty).Trim
                                        Else
                                            m_dtTsuisekiNo.Rows(i)(col) = String.Empty
                                        End If
                                    Else
                                        m_dtTsuisekiNo.Rows(i)(col) = String.Empty
                                    End If
                                Case "item_pos", _
                                    "item_len"
                                    If isHave Then
                                        If dtselect(0).Table.Columns.Contains(colname) Then
                                            m_dtTsuisekiNo.Rows(i)(col) = dtselect(0)(colname)
                                        Else
                                            m_dtTsuisekiNo.Rows(i)(col) = DBNull.Value
                                        End If
                                    Else
                                        m_dtTsuisekiNo.Rows(i)(col) = DBNull.Value
                                    End If
                            End Select
                        Next
                    Next
                    ' The imported values become the table's original state, so they are not
                    ' reported as pending modifications.
                    m_dtTsuisekiNo.AcceptChanges()
                End If
            End If

            '/// <summary>
            '/// Import data cho hiển thị lại phần nhập điều kiện
            '/// </summary>
            '/// <remarks></remarks>
            If ds.Tables.Contains("MstStgAuxInpOupBDw") Then
                ' dtMstAuxData is reused here. From this point it holds the auxiliary field table
                ' instead of the header table, and that is the table m_AuxData receives.
                dtMstAuxData = ds.Tables("MstStgAuxInpOupBDw")
                'MstStgAuxInpOupBDw
                For Each row As DataRow In dtMstAuxData.Rows
                    ' Same session stamping as the header rows, except that the data name goes to
                    ' filter_nm instead of data_nm.
                    row("com_member_id") = SystemContext.ComMemberID
                    row("com_pc_id") = SystemContext.ComPcID
                    row("login_group_id") = SystemContext.LoginGroupID
                    row("login_user_id") = SystemContext.LoginUserID
                    row("filter_nm") = txtDataNm.Text
                Next
                dtMstAuxData.AcceptChanges()

                If Not dtMstAuxData.Columns.Contains("split_srt") Then 'split_srt
                    ' Missing split, column and format columns are added as String columns. A
                    ' table that comes from the file therefore always has them when it is passed
                    ' to BindAuxData.
                    dtMstAuxData.Columns.Add("split_srt")
                End If
                If Not dtMstAuxData.Columns.Contains("split_len") Then 'split_len
                    dtMstAuxData.Columns.Add("split_len")
                End If
                If Not dtMstAuxData.Columns.Contains("item_fix") Then 'item_fix
                    dtMstAuxData.Columns.Add("item_fix")
                End If
                If Not dtMstAuxData.Columns.Contains("column_len") Then 'column_len
                    dtMstAuxData.Columns.Add("column_len")
                End If
                If Not dtMstAuxData.Columns.Contains("column_row_no") Then 'column_row_no
                    dtMstAuxData.Columns.Add("column_row_no")
                End If
                If Not dtMstAuxData.Columns.Contains("column_split_no") Then 'column_split_no
                    dtMstAuxData.Columns.Add("column_split_no")
                End If
                If Not dtMstAuxData.Columns.Contains("format_kbn") Then 'format_kbn
                    dtMstAuxData.Columns.Add("format_kbn")
                End If
                If Not dtMstAuxData.Columns.Contains("trim_kbn") Then 'trim_kbn
                    dtMstAuxData.Columns.Add("trim_kbn")
                End If
            Else
                ' Without this table in the file, the auxiliary rows come from
                ' T070MstStgAuxInpOupBDw.GetDataByFilter, called with an empty name and "0".
                dtMstAuxData = T070MstStgAuxInpOupBDw.GetDataByFilter(String.Empty, "0")
            End If

            ' m_AuxData refers to the very table object handed to both BindAuxData calls below.
            m_AuxData = dtMstAuxData
            ' The auxiliary rows are bound twice, first to the grid's source DataTable and then to
            ' m_dtTsuisekiNo. Both calls run after the field mapping above has written the
            ' imported values.
            BindAuxData(CType(frgGrid.DataSource, DataTable), dtMstAuxData)
            BindAuxData(m_dtTsuisekiNo, dtMstAuxData)

            '/// <summary>
            '/// Import data for Datasource Setting
            '/// </summary>
            '/// <remarks></remarks>
            If ds.Tables.Contains("MstConvrnDlvCla") Then
                'MstConvrnDlvCla
                dtConvrnCodData = ds.Tables("MstConvrnDlvCla")
                ' Each condition table follows one pattern. A table present in the file is
                ' re-stamped with the session IDs and filter_nm, and its changes are accepted.
                ' Otherwise the table comes from the matching T070 call with empty arguments.
                For Each row As DataRow In dtConvrnCodData.Rows
                    row("com_member_id") = SystemContext.ComMemberID
                    row("com_pc_id") = SystemContext.ComPcID
                    row("login_group_id") = SystemContext.LoginGroupID
                    row("login_user_id") = SystemContext.LoginUserID
                    row("filter_nm") = txtDataNm.Text
                Next
                dtConvrnCodData.AcceptChanges()
            Else
                dtConvrnCodData = T070MstConvrnDlvCla.GetMstConvrnDlvClaData(String.Empty, "")
            End If

            ' dtMstData is reused. The field table it held is no longer needed, and it now carries
            ' the table stored under ConvrnCod.
            If ds.Tables.Contains("MstConvrnCod") Then
                'MstConvrnCod    
                dtMstData = ds.Tables("MstConvrnCod")
                For Each row As DataRow In dtMstData.Rows
                    row("com_member_id") = SystemContext.ComMemberID
                    row("com_pc_id") = SystemContext.ComPcID
                    row("login_group_id") = SystemContext.LoginGroupID
                    row("login_user_id") = SystemContext.LoginUserID
                    row("filter_nm") = txtDataNm.Text
                Next
                dtMstData.AcceptChanges()
            Else
                dtMstData = T070MstConvrnCod.GetMstConvrnCodData(String.Empty, "")
            End If

            If ds.Tables.Contains("MstCndCaptur") Then
                'MstCndCaptur    
                dtCndCapturData = ds.Tables("MstCndCaptur")
                For Each row As DataRow In dtCndCapturData.Rows
                    row("com_member_id") = SystemContext.ComMemberID
                    row("com_pc_id") = SystemContext.ComPcID
                    row("login_group_id") = SystemContext.LoginGroupID
                    row("login_user_id") = SystemContext.LoginUserID
                    row("filter_nm") = txtDataNm.Text
                Next
                dtCndCapturData.AcceptChanges()
            Else
                ' The capture-condition fallback takes one empty-string argument, unlike the
                ' two-argument calls above.
                dtCndCapturData = T070MstCndCaptur.GetMstCndCapturData(String.Empty)
            End If

            ' conditionData is replaced by a new Hashtable on each pass that reaches this point,
            ' so no key from an earlier load remains. It holds references to these tables, not
            ' copies of them.
            conditionData = New Hashtable
            conditionData.Add("ConvrnDlvCla", dtConvrnCodData)
            conditionData.Add("ConvrnCod", dtMstData)
            conditionData.Add("CndCaptur", dtCndCapturData)
            ' UpdateSet holds updateSetData as it stands. That is the list built above when the
            ' file had the header table, or otherwise whatever list the field held before this
            ' call.
            conditionData.Add("UpdateSet", updateSetData)

        Catch ex As Exception
            ' Only the exception message is shown, and the exception is not rethrown. The caller
            ' therefore gets no signal that the load stopped part way.
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on the early return and after a caught exception too. The tables kept in
            ' m_AuxData and conditionData stay referenced after the DataSet is disposed.
            ds.Dispose()
        End Try

    End Sub

End Class
