Namespace Entity

    ''' <summary>システム設定マスタ（T070SigStgMst）: sys_code_id ごとの設定値（CONSTANT01 ...）。</summary>
    Public Class T070SigStgMst

        ''' <summary>1設定の行（無いときは Nothing）</summary>
        Public Shared Function FindByPrimaryKey(ByVal sys_code_id As String, ByVal code_no As String) As DataRow
            ' RTRIM on both sides lets code_no match whatever the trailing spaces, so "1" finds a
            ' stored "1  ". Only the first matching row is returned.
            Return EntityQuery.FirstRow( _
                "SELECT * FROM T070SigStgMst WHERE sys_code_id = :sys_code_id AND RTRIM(code_no) = RTRIM(:code_no)", _
                "sys_code_id", sys_code_id, "code_no", code_no)
        End Function

        ''' <summary>sys_code_id の全設定（表示順）</summary>
        Public Shared Function GetCodeList(ByVal sys_code_id As String) As DataTable
            ' Rows are ordered by sort_no, and code_no breaks ties.
            Return EntityQuery.Fill( _
                "SELECT * FROM T070SigStgMst WHERE sys_code_id = :sys_code_id ORDER BY sort_no, code_no", _
                "sys_code_id", sys_code_id)
        End Function

    End Class

End Namespace
