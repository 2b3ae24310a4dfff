' Reads the tracking-number rows that belong to the current member and PC and are not flagged as
' deleted, and returns them as a DataTable for the usage-history inquiry. The SQL is built in one
' pass, run through a prepared query, and then each row is post-processed in memory. A
' remaining-count column is added, compact dates are reformatted, and rows with nothing left are
' dropped.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' 使用履歴照会Entityクラス
''' </summary>
Public Class Ent420107M26P01V01

#Region "参照処理"

    ''' <summary>
    ''' 参照処理
    ''' </summary>
    Public Function GetData() As DataTable

        ' データテーブル
        Dim table As New DataTable
        ' 戻り値用データテーブル
        Dim table_result As DataTable
        ' SQLクエリークラス
        Dim query As PreparedQuery = Nothing
        ' SQL
        Dim strSql As New System.Text.StringBuilder

        strSql.AppendLine("SELECT")
        strSql.AppendLine("    STG.CONSTANT01 AS kamotsushohinNM")
        strSql.AppendLine("    ,conp_ymd")
        strSql.AppendLine("    ,T.tsuisekinofrom")
        strSql.AppendLine("    ,T.tsuisekinoto")
        strSql.AppendLine("    ,COD1.code_nm AS tsuisekino_sbt")
        strSql.AppendLine("    ,T.kamotsushohincD")
        strSql.AppendLine("    ,T.tsuiseki_no_now")
        strSql.AppendLine("    ,COD2.code_nm AS loop_kbn")
        strSql.AppendLine("FROM")
        ' The joins are nested in parentheses. LEFT OUTER joins keep every tracking row even when
        ' the settings or code master has no match, and the display name is then null.
        strSql.AppendLine("    ((T070TsuisekiNo T")
        strSql.AppendLine("LEFT OUTER JOIN T070SigStgMst AS STG")
        strSql.AppendLine("ON (STG.SYS_CODE_ID = '36'")
        strSql.AppendLine("AND STG.CODE_NO = T.kamotsushohincD))")
        strSql.AppendLine("LEFT OUTER JOIN T070CodMst AS COD1")
        strSql.AppendLine("ON (COD1.syscode1 = '追跡番号種別'")
        strSql.AppendLine("AND COD1.CODE_NO = T.tsuisekino_sbt))")
        strSql.AppendLine("LEFT OUTER JOIN T070CodMst AS COD2")
        strSql.AppendLine("ON (COD2.syscode1 = 'ループ区分'")
        strSql.AppendLine("AND COD2.CODE_NO = T.loop_kbn)")
        ' The member and PC filters come from SystemContext, so each caller sees only its own
        ' rows.
        strSql.AppendLine("WHERE T.com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        strSql.AppendLine("AND T.com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        strSql.AppendLine("AND T.canter_delete_flg = '0'")
        strSql.AppendLine("ORDER BY")
        strSql.AppendLine("    T.tsuisekinoshikibetsucd")
        strSql.AppendLine("    ,T.kamotsushohincD")

        Try

            query = DataAccess.GetInstance.CreatePreparedQuery(strSql.ToString())

            ' The remaining-count column is added only when rows came back, so an empty result is
            ' returned without that column.
            If query.Fill(table) > 0 Then

                Dim strWork As String = String.Empty

                ' 残数列を追加
                table.Columns.Add("zan_tsuisekino", GetType(Decimal))

                Dim dr As DataRow
                ' The remaining count is tsuisekinoto minus tsuiseki_no_now plus 1. For example,
                ' to 1000 and now 998 gives 3, while now 1001 gives 0 and the row is removed.
                For Each dr In table.Rows
                    ' 結束日文字型設定
                    strWork = Core.ReplaceNullValueAsString(dr("conp_ymd"), String.Empty)

                    ' 処理の内容で設定値の確認/編集を行う
                    ' 残数
                    dr("zan_tsuisekino") = _
                     Core.ConvertToDecimal(Core.ReplaceNullValueAsString( _
                     dr("tsuisekinoto"), String.Empty)) - _
                     Core.ConvertToDecimal(Core.ReplaceNullValueAsString( _
                     dr("tsuiseki_no_now"), String.Empty)) + 1

                    ' 日付存在時
                    If Not String.IsNullOrEmpty(strWork) And strWork.Trim.Length = 8 Then
                        ' An 8-character value such as 20240131 becomes 2024/01/31. Other lengths
                        ' are left as they are.
                        dr("conp_ymd") = strWork.Substring(0, 4) & "/" & strWork.Substring(4, 2) & "/" & strWork.Substring(6, 2)
                    End If

                    '各追跡番号の残数が0の行を削除
                    If DBHelper.GetDecimal(dr("zan_tsuisekino")) <= 0 Then
                        ' Delete only marks the row, so the loop over the same Rows collection can
                        ' continue.
                        dr.Delete()
                    End If
                Next

                ' This commits the edited values and removes the rows marked for deletion before
                ' the table is returned.
                table.AcceptChanges()

            End If

            table_result = table

        Catch ex As Exception

            Throw ex

        Finally
            ' The query is disposed whether the fill succeeded or threw.
            If (query IsNot Nothing) Then
                query.Dispose()
            End If
        End Try

        Return table_result
    End Function

#End Region


End Class
