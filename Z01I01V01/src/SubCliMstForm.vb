' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>顧客を選ぶダイアログ（argKbn "1" ご依頼主, "2" お届け先, "3" 出荷元）。OK なら選んだ顧客を argRow に入れる。</summary>
Public Class SubCliMstForm
    Inherits Form

    Public Property saki_com_member_id As String
    Public Property saki_com_pc_id As String
    Public Property saki_login_user_id As String

    Public Sub New(ByVal argKbn As String)
    End Sub

    Public Function showSubDialog(ByRef argRow As Entity.T070CliMst.ProductRow) As DialogResult
        Return DialogResult.Cancel
    End Function

End Class
