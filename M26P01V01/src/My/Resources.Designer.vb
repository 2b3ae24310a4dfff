Namespace My.Resources

    ''' <summary>The part's resources (My/Resources.resx): the image of the close button.</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("jp.pelrora.LabelPrintClient.M26P01V01.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _Exit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_Exit"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
