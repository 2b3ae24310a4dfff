' 顧客マスタ登録画面（M11）。002 の入力テンプレートが未登録の顧客コードを登録するときに開く。
' ここは呼び出し側がコンパイルできるだけの宣言で、画面と登録処理は issue 15 で書く。
Public Class Frm420107M11P01V01
    Inherits Form

    Public Property Kokyaku_key_cd As String
    Public Property Kokyaku1_nm As String
    Public Property Kokyaku2_nm As String
    Public Property Keisho_kbn As String
    Public Property Kokyaku_zip As String
    Public Property Kokyaku_adr1 As String
    Public Property Kokyaku_adr2 As String
    Public Property Kokyaku_adr3 As String
    Public Property Kokyaku_tel As String
    Public Property Mail1_adr As String
    Public Property Kokyaku_sbt_Enabled As Boolean
    Public Property Kokyaku_otodoke_sbt As Boolean
    Public Property Kokyaku_goirai_sbt As Boolean
    Public Property Kokyaku_syuka_sbt As Boolean

    ''' <param name="argMode">開く種別（1 または Enm11P0101 の値）</param>
    Public Sub New(ByVal argMode As Integer)
    End Sub

    ''' <summary>登録画面を開き、結果を返す（issue 15 まで何も登録せず Cancel）</summary>
    Public Function showSubDialog(ByVal argData As DataTable) As DialogResult
        Return DialogResult.Cancel
    End Function

End Class
