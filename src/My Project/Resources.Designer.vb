Namespace My.Resources

    'The images that the forms load from Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Jubiho.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function GetImage(ByVal name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property ajax_loader2() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("ajax_loader2")
            End Get
        End Property

        Friend ReadOnly Property static_load() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("static_load")
            End Get
        End Property

        Friend ReadOnly Property disk() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("disk")
            End Get
        End Property

        Friend ReadOnly Property yellow_top() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("yellow_top")
            End Get
        End Property

        Friend ReadOnly Property yellow_bottom() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("yellow_bottom")
            End Get
        End Property

        Friend ReadOnly Property gray_top() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("gray_top")
            End Get
        End Property

        Friend ReadOnly Property gray_bottom() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("gray_bottom")
            End Get
        End Property
    End Module
End Namespace
