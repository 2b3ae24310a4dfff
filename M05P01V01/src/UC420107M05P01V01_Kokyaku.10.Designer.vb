Imports jp.pelrora.LabelPrintClient.Z01I01V01

Partial Class UC420107M05P01V01_Kokyaku
    Inherits UC420107M05P01V01_Base

    Friend WithEvents txtKokyakuAdr2 As Controls.EditText
    Friend WithEvents LabelEx20 As Controls.LabelEx
    Friend WithEvents txtKokyakuAdr1 As Controls.EditText
    Friend WithEvents lblKokyakuAdr1 As Controls.LabelEx
    Friend WithEvents LabelEx22 As Controls.LabelEx
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents cmbtxtKeishoKbn As Controls.DropDown
    Friend WithEvents txtKeishoKbn As Controls.EditText
    Friend WithEvents lblKeishoKbn As Controls.LabelEx
    Friend WithEvents LabelEx19 As Controls.LabelEx
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtKokyakukana1KnFix As Controls.EditText
    Friend WithEvents txtKokyakukana2Kn As Controls.EditText
    Friend WithEvents LabelEx15 As Controls.LabelEx
    Friend WithEvents txtKokyakukana1Kn As Controls.EditText
    Friend WithEvents lblKokyakukana1Kn As Controls.LabelEx
    Friend WithEvents LabelEx17 As Controls.LabelEx
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents cmbMotochakuSbt As Controls.DropDown
    Friend WithEvents txtMotochakuSbt As Controls.EditText
    Friend WithEvents lblMotochakuSbt As Controls.LabelEx
    Friend WithEvents LabelEx32 As Controls.LabelEx
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents cmbHoreiSbt As Controls.DropDown
    Friend WithEvents txtHoreiSbt As Controls.EditText
    Friend WithEvents lblHoreiSbt As Controls.LabelEx
    Friend WithEvents LabelEx16 As Controls.LabelEx
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents cmbYubinSbt As Controls.DropDown
    Friend WithEvents txtYubinSbt As Controls.EditText
    Friend WithEvents lblYubinSbt As Controls.LabelEx
    Friend WithEvents LabelEx10 As Controls.LabelEx
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents txttxtKiji2Fix As Controls.EditText
    Friend WithEvents txtKiji2 As Controls.EditText
    Friend WithEvents lblkiji2 As Controls.LabelEx
    Friend WithEvents LabelEx8 As Controls.LabelEx
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents txtkiji1Fix As Controls.EditText
    Friend WithEvents txtkiji1 As Controls.EditText
    Friend WithEvents lblkiji1 As Controls.LabelEx
    Friend WithEvents LabelEx18 As Controls.LabelEx
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents txtKokyakuJisFix As Controls.EditText
    Friend WithEvents txtKokyakuJis As Controls.EditText
    Friend WithEvents lblKokyakuJis As Controls.LabelEx
    Friend WithEvents LabelEx12 As Controls.LabelEx
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents cmbPrintNo As Controls.DropDown
    Friend WithEvents txtPrintNo As Controls.EditText
    Friend WithEvents lblPrintNo As Controls.LabelEx
    Friend WithEvents LabelEx37 As Controls.LabelEx
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents txtKokyakuBiko04Fix As Controls.EditText
    Friend WithEvents txtKokyakuBiko04 As Controls.EditText
    Friend WithEvents lblKokyakuBiko04 As Controls.LabelEx
    Friend WithEvents LabelEx53 As Controls.LabelEx
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents txtKokyakuBiko03Fix As Controls.EditText
    Friend WithEvents txtKokyakuBiko03 As Controls.EditText
    Friend WithEvents lblKokyakuBiko03 As Controls.LabelEx
End Class
