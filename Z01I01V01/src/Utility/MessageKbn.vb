Namespace Utility

    ''' <summary>T070MsgMst のメッセージID</summary>
    Public Class MessageKbn

        ''' <summary>エラーメッセージ</summary>
        Public Class MessageError
            ''' <summary>
            ''' Each value equals its constant's suffix; it is the message_id that
            ''' MessageManger.GetMessage looks up.
            ''' </summary>
            Public Const MESSAGE_E0742019003 As String = "E0742019003"
            Public Const MESSAGE_E0742019009 As String = "E0742019009"
            Public Const MESSAGE_E0742019016 As String = "E0742019016"
            Public Const MESSAGE_E0742019022 As String = "E0742019022"
            Public Const MESSAGE_E0742019064 As String = "E0742019064"
            Public Const MESSAGE_E0742019213 As String = "E0742019213"
        End Class

        ''' <summary>情報メッセージ</summary>
        Public Class MessageInfo
            ''' <summary>
            ''' Information ID, looked up the same way as the error IDs.
            ''' </summary>
            Public Const MESSAGE_I0742010015 As String = "I0742010015"
        End Class

    End Class

End Namespace
