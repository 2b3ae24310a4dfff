Namespace Entity

    ''' <summary>コードマスタ（T070CodMst）: syscode1 の名前ごとのコード一覧。</summary>
    Public Class T070CodMst

        ''' <summary>
        ''' Both sides are RTRIMmed, so a syscode1 that differs from the stored one only by trailing
        ''' spaces still matches. FindByPrimaryKey compares code_no the same way.
        ''' </summary>
        Private Const SELECT_LIST As String = "SELECT * FROM T070CodMst WHERE RTRIM(syscode1) = RTRIM(:syscode1)"

        ''' <summary>有効なコード（コード順）</summary>
        Public Shared Function GetCodeList(ByVal syscode1 As String) As DataTable
            Return EntityQuery.Fill(SELECT_LIST & " AND del_kbn = '0' ORDER BY code_no", "syscode1", syscode1)
        End Function

        ''' <summary>有効なコード（表示順）</summary>
        Public Shared Function GetCodeListSort(ByVal syscode1 As String) As DataTable
            ' sort_no sets the order and code_no breaks ties between rows with the same sort_no.
            Return EntityQuery.Fill(SELECT_LIST & " AND del_kbn = '0' ORDER BY sort_no, code_no", "syscode1", syscode1)
        End Function

        ''' <summary>削除したものも含めた全コード（表示順）</summary>
        Public Shared Function GetCodeListAll(ByVal syscode1 As String) As DataTable
            ' With no del_kbn condition, rows of every del_kbn value come back; the two lists
            ' above keep only del_kbn '0'.
            Return EntityQuery.Fill(SELECT_LIST & " ORDER BY sort_no, code_no", "syscode1", syscode1)
        End Function

        ''' <summary>1コードの行（無いときは Nothing）</summary>
        Public Shared Function FindByPrimaryKey(ByVal syscode1 As String, ByVal code_no As String) As DataRow
            ' No del_kbn condition applies here, so a deleted code is still found. With no ORDER
            ' BY, which row comes first is not fixed if several rows match after trimming.
            Return EntityQuery.FirstRow(SELECT_LIST & " AND RTRIM(code_no) = RTRIM(:code_no)", "syscode1", syscode1, "code_no", code_no)
        End Function

    End Class

End Namespace
