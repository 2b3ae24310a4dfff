Imports jp.pelrora.LabelPrintClient.Z01I01V01

Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base


#Region " Windows フォーム デザイナで生成されたコード "



#End Region

End Class
