' 商品マスタ登録画面（M08）。002 の入力テンプレート（出荷先発行 ゆうパック）が、明細に未登録の商品番号が
' 入ったときに開く。ここは呼び出し側がコンパイルできるだけの宣言で、画面と登録処理は issue 15 で書く。
Public Class Frm420107M08P01V01
    Inherits Form

    Public Property shohin_cd As String
    Public Property shohin_nm As String
    Public Property shohin_suryo As String
    Public Property shohin_jyuryo As String
    Public Property shohin_tanka As String
    Public Property tax_rate_kbn As String
    Public Property setShohin As Boolean

    ''' <param name="argMode">開く種別（1: 登録）</param>
    Public Sub New(ByVal argMode As Integer)
    End Sub

    ''' <summary>登録画面を開き、登録した商品を argData に返す（issue 15 まで何も登録せず Cancel）</summary>
    Public Function showSubDialog(ByVal argData As DataTable) As DialogResult
        Return DialogResult.Cancel
    End Function

End Class
