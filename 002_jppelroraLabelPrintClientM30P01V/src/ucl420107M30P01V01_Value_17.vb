Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' M30P01V01_Value_17 明細（商品の一覧）。ここは画面がコンパイルでき開けるだけの宣言で、
''' グリッドの列と表示の切り替えは issue 14 で書く。
''' </summary>
Public Class ucl420107M30P01V01_Value_17
    Inherits CollapseGroupBox

    Friend WithEvents frgGrid As FlexGridEx
    Friend WithEvents chkSelectAll As CheckBoxEx

    Public Sub New()
        frgGrid = New FlexGridEx()
        chkSelectAll = New CheckBoxEx()
        Me.Controls.Add(frgGrid)
        Me.Controls.Add(chkSelectAll)
    End Sub

    ''' <summary>明細の入力可否を切り替える（issue 14）</summary>
    Public Sub SetView(ByVal argView As Boolean)
    End Sub

End Class
