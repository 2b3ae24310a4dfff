' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、検索そのものは issue 15 で書く。
Namespace Entity

    ''' <summary>顧客マスタ T070CliMst（お届け先・ご依頼主・出荷元の顧客）</summary>
    Public Class T070CliMst

        ''' <summary>顧客 1 件の値</summary>
        Public Structure ProductRow
            Public kokyaku_key_cd, kokyaku_tel, kokyaku_zip, kokyaku_adr1, kokyaku_adr2, kokyaku_adr3 As String
            Public kokyaku1_nm, kokyaku2_nm, keisho_kbn, mail1_adr, mail2_adr, kiji1, kiji2 As String
            Public kyokudome_kbn, kyokudomemail_kbn, haitatsumail_kbn, saihaitatsumail_kbn, todokemail_kbn, todokehagaki_kbn As String
        End Structure

        ''' <summary>顧客コード argCode・顧客区分 argKbn（"1" ご依頼主, "2" お届け先, "3" 出荷元）の行（issue 15 まで空）</summary>
        Public Shared Function GetKokyakuData(ByVal argCode As String, ByVal argKbn As String) As DataTable
            Return New DataTable()
        End Function

        ''' <summary>顧客の行を ProductRow にする（issue 15）</summary>
        Public Shared Function ConvertDrToStructure(ByVal argRow As DataRow) As ProductRow
            Return New ProductRow()
        End Function

    End Class

End Namespace
