' Frm420107M30P01V01_1.vb (the editor's code) stays out of the build until issue 14 writes
' Svc420107M30P01V01_1; meanwhile this holds the two names the designer file reads. Delete this
' file when Frm420107M30P01V01_1.vb builds again.
Partial Public Class Frm420107M30P01V01_1
    Public Const FORM_ID As String = "420107M30P01V01"
    Public Const FORM_NM As String = "[かんたんモード]発送予定データテンプレート（ゆうパック）"
End Class
