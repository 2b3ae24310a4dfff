Partial Class UC420107M05P01V01_Shohin
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    Friend WithEvents cmbHoreiSbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cmbSizeKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmbShitadumiNgKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents cmbSakasamaNgKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents cmbBinruiKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents cmbNamamonoKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents cmbWaremonoKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown

End Class
