' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

Namespace Biz

    ''' <summary>代引区分・料金区分の判定（発送予定データの種別ごと）。判定できれば True と結果を返す。</summary>
    Public Class BizCommon

        Public Enum GETKIND
            Normal
            INPUT
            JITTAKBN
        End Enum

        Public Shared Function GetDaibikiKbnStandard(ByVal argData As Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData, ByRef argRow As DataRow, ByRef argTable As DataTable, ByRef argKbn As String, ByVal argKind As GETKIND) As Boolean
            Return False
        End Function

        Public Shared Function GetDaibikiKbnSyukka(ByVal argData As Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData, ByRef argRow As DataRow, ByRef argTable As DataTable, ByRef argKbn As String, ByVal argKind As GETKIND) As Boolean
            Return False
        End Function

        Public Shared Function GetDaibikiKbnShitenCyokusetsu(ByVal argData As Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData, ByRef argRow As DataRow, ByRef argTable As DataTable, ByRef argTenbetBumon As DataTable, ByRef argKbn As String, ByVal argKind As GETKIND) As Boolean
            Return False
        End Function

        Public Shared Function GetDaibikiKbnZenkoku(ByVal argData As Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData, ByRef argRow As DataRow, ByRef argTable As DataTable, ByRef argTenbetBumon As DataTable, ByRef argSoukatu As DataTable, ByRef argKbn As String, ByVal argKind As GETKIND) As Boolean
            Return False
        End Function

    End Class

End Namespace
