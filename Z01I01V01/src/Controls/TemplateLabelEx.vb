Namespace Controls

    ''' <summary>
    ''' Caption label of a template item: IsTemplateEnable tells whether the item belongs to the
    ''' template, CommandControls lists the inputs it stands for. CommandControls is never Nothing,
    ''' also when the designer assigns Nothing (a .resx without the key).
    ''' </summary>
    Public Class TemplateLabelEx
        Inherits LabelEx

        Private _commandControls As New List(Of Object)

        Public Property IsTemplateEnable As Boolean

        Public Property CommandControls As List(Of Object)
            Get
                Return _commandControls
            End Get
            Set(value As List(Of Object))
                _commandControls = If(value, New List(Of Object))
            End Set
        End Property

    End Class

End Namespace
