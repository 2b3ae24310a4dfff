Imports jp.pelrora.LabelPrintClient.M05P01V01
Imports renbefen.pelrora.LabelPrintClient.Z01I01V01

Namespace Global.renbefen.pelrora.LabelPrintClient.M05P01V01
Partial Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    Friend WithEvents Panel158 As System.Windows.Forms.Panel
    Friend WithEvents Panel160 As System.Windows.Forms.Panel
    Friend WithEvents Panel161 As System.Windows.Forms.Panel
    Friend WithEvents Panel162 As System.Windows.Forms.Panel
    Friend WithEvents Panel163 As System.Windows.Forms.Panel
    Friend WithEvents txtKukoDelvrydaynumobscodFix As Controls.EditText
    Friend WithEvents txtKukoDelvrydaynumobscod As Controls.EditText
    Friend WithEvents lblKukoDelvrydaynumobscod As Controls.LabelEx
    Friend WithEvents LabelEx60 As Controls.LabelEx
    Friend WithEvents Panel164 As System.Windows.Forms.Panel
    Friend WithEvents drpLeisureKbn As Controls.DropDown
    Friend WithEvents drpKukoriyoKbn As Controls.DropDown
    Friend WithEvents txtFreeBiko10Fix As Controls.EditText
    Friend WithEvents txtRiyobinNmFix As Controls.EditText
    Friend WithEvents txtKokusyaNmFix As Controls.EditText
    Friend WithEvents txtFreeBiko09Fix As Controls.EditText
    Friend WithEvents txtFreeBiko10 As Controls.EditText
    Friend WithEvents txtRiyobinNm As Controls.EditText
    Friend WithEvents txtKokusyaNm As Controls.EditText
    Friend WithEvents txtLeisureKbn As Controls.EditText
    Friend WithEvents txtKukoriyoKbn As Controls.EditText
    Friend WithEvents lblRiyobinNm As Controls.LabelEx
    Friend WithEvents lblKokusyaNm As Controls.LabelEx
    Friend WithEvents lblLeisureKbn As Controls.LabelEx
    Friend WithEvents lblKukoriyoKbn As Controls.LabelEx
    Friend WithEvents lblFreeBiko10 As Controls.LabelEx
    Friend WithEvents txtFreeBiko09 As Controls.EditText
    Friend WithEvents lblFreeBiko09 As Controls.LabelEx
    Friend WithEvents LabelEx254 As Controls.LabelEx
    Friend WithEvents LabelEx265 As Controls.LabelEx
    Friend WithEvents LabelEx264 As Controls.LabelEx
    Friend WithEvents LabelEx268 As Controls.LabelEx
    Friend WithEvents LabelEx258 As Controls.LabelEx
    Friend WithEvents LabelEx252 As Controls.LabelEx
    Friend WithEvents Panel165 As System.Windows.Forms.Panel
    Friend WithEvents Panel166 As System.Windows.Forms.Panel
    Friend WithEvents Panel169 As System.Windows.Forms.Panel
    Friend WithEvents Panel170 As System.Windows.Forms.Panel
    Friend WithEvents Panel171 As System.Windows.Forms.Panel
    Friend WithEvents Panel173 As System.Windows.Forms.Panel
    Friend WithEvents txtFukurosyukaYmdFix As Controls.EditDate
    Friend WithEvents txtPlayYmdFix As Controls.EditDate
    Friend WithEvents btnFukurosyukaYmd As Controls.FunctionButton
    Friend WithEvents btnPlayYmd As Controls.FunctionButton
    Friend WithEvents txtClubHonsuFix As Controls.EditText
    Friend WithEvents txtPlayHhFix As Controls.EditText
    Friend WithEvents txtFukurosyukaYmd As Controls.EditText
    Friend WithEvents txtPlayYmd As Controls.EditText
    Friend WithEvents txtClubHonsu As Controls.EditText
    Friend WithEvents txtPlayHh As Controls.EditText
    Friend WithEvents lblFukurosyukaYmd As Controls.LabelEx
    Friend WithEvents lblPlayYmd As Controls.LabelEx
    Friend WithEvents lblClubHonsu As Controls.LabelEx
    Friend WithEvents lblPlayHh As Controls.LabelEx
    Friend WithEvents LabelEx276 As Controls.LabelEx
    Friend WithEvents LabelEx270 As Controls.LabelEx
    Friend WithEvents LabelEx273 As Controls.LabelEx
    Friend WithEvents LabelEx272 As Controls.LabelEx
    Friend WithEvents Panel176 As System.Windows.Forms.Panel
    Friend WithEvents Panel178 As System.Windows.Forms.Panel
    Friend WithEvents Panel179 As System.Windows.Forms.Panel
    Friend WithEvents Panel182 As System.Windows.Forms.Panel
    Friend WithEvents txtSakiLoginUserNmFix As Controls.EditText
    Friend WithEvents txtSakiLoginUserNm As Controls.EditText
End Class
End Namespace
