' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>コードと名称を一覧から選ぶダイアログ（セット商品、お届け先グループ、商品）。OK なら RecodeData が選んだ行。</summary>
Public Class SubNameSelForm
    Inherits Form

    Public Enum DIALOG_TYPE
        setshohin_mst
        SET_SHOHIN
        Set_syohin
        COMMODITY
        SHOHIN_CD
        togu_mst
        TODOKE_GROUP
        TODOKE_GROUP_CD
        GROUP
    End Enum

    Public Structure RecodeDataRow
        Public code, name As String
    End Structure

    Public Property RecodeData As RecodeDataRow

    Public Sub New(ByVal argType As DIALOG_TYPE)
    End Sub

End Class
