''' <summary>
''' M30P01V01_Keep_01 管理（発送予定日時）のキープ。Value_01 の項目に対応する。
''' </summary>
Public Class ucl420107M30P01V01_Keep_01

End Class
