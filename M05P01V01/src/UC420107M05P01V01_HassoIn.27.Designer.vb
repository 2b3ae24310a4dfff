Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Partial Class UC420107M05P01V01_HassoIn
    Inherits M05P01V01.UC420107M05P01V01_Base

    Friend WithEvents txtTodokeKokyakuTel_2 As EditText
    Friend WithEvents txtTodokeMail1Adr As EditText
    Friend WithEvents txtTodokeKokyakuTel_1 As EditText
    Friend WithEvents txtTodokeKyokudomeKbn As EditText
    Friend WithEvents txtTodokeHaitatsumailKbn As EditText
    Friend WithEvents txtTodokeKeishoKbn As EditText
    Friend WithEvents lblTodokeKyokudomeKbn As LabelEx
    Friend WithEvents lblTodokeHaitatsumailKbn As LabelEx
    Friend WithEvents lblTodokeKeishoKbn As LabelEx
    Friend WithEvents lblTodokeMail1Adr As LabelEx
    Friend WithEvents lblTodokeKokyakuTel As LabelEx
    Friend WithEvents txtTodokeKyokudomeZip_2 As EditText
    Friend WithEvents txtTodokeKyokudomeZip_1 As EditText
    Friend WithEvents lblTodokeKyokudomeZip As LabelEx
    Friend WithEvents LabelEx86 As LabelEx
    Friend WithEvents LabelEx85 As LabelEx
    Friend WithEvents LabelEx95 As LabelEx
    Friend WithEvents LabelEx100 As LabelEx
    Friend WithEvents LabelEx81 As LabelEx
    Friend WithEvents LabelEx87 As LabelEx
    Friend WithEvents LabelEx68 As LabelEx
    Friend WithEvents LabelEx98 As LabelEx
    Friend WithEvents LabelEx97 As LabelEx
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents drpGoiraiSyukaDoitsuKbn As DropDown
    Friend WithEvents drpTodokeSaihaitatsumailKbn As DropDown
    Friend WithEvents txtGoiraiKokyakuKeyCdFix As EditText
    Friend WithEvents txtGoiraiKokyakuZipFix As EditText
    Friend WithEvents txtGoiraiKokyakuKeyCd As EditText
    Friend WithEvents txtGoiraiSyukaDoitsuKbn As EditText
    Friend WithEvents txtTodokeSaihaitatsumailKbn As EditText
    Friend WithEvents lblGoiraiSyukaDoitsuKbn As LabelEx
    Friend WithEvents lblTodokeSaihaitatsumailKbn As LabelEx
    Friend WithEvents lblGoiraiKokyakuKeyCd As LabelEx
    Friend WithEvents txtGoiraiKokyakuZip_2 As EditText
    Friend WithEvents txtGoiraiKokyakuZip_1 As EditText
    Friend WithEvents lblGoiraiKokyakuZip As LabelEx
    Friend WithEvents LabelEx111 As LabelEx
    Friend WithEvents LabelEx101 As LabelEx
    Friend WithEvents LabelEx106 As LabelEx
    Friend WithEvents LabelEx115 As LabelEx
    Friend WithEvents LabelEx114 As LabelEx
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents Panel68 As System.Windows.Forms.Panel
    Friend WithEvents Panel69 As System.Windows.Forms.Panel
    Friend WithEvents Panel71 As System.Windows.Forms.Panel
    Friend WithEvents Panel73 As System.Windows.Forms.Panel
    Friend WithEvents txtGoiraiKokyakuAdr1Fix As EditText
    Friend WithEvents txtGoiraiKokyakuAdr1 As EditText

End Class
