Namespace My.Resources

    'The images of My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Homework1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property mainPic() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mainPic"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property likeButton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("likeButton"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dislikeButton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dislikeButton"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
