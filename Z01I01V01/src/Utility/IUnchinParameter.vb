Namespace Utility

    ''' <summary>
    ''' 運賃計算に渡す値。発送予定の入力画面（IEntryForm）が発送予定データから作る。
    ''' </summary>
    Public Interface IUnchinParameter
    End Interface

End Namespace
