Namespace My.Resources

    ''' <summary>
    '''  The program's images, read from Resources.resx (blank placeholders).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("P2CC2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Close_Window_48px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close_Window_48px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Descriptionbackground() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Descriptionbackground"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Home_64px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Home_64px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Notification_50px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Notification_50px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Upload_64px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Upload_64px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _64_50px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_64_50px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_cavenet_halloffame_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_cavenet_halloffame_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_cavenet_halloffame_normal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_cavenet_halloffame_normal"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_cavenet_latest_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_cavenet_latest_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_cavenet_latest_normal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_cavenet_latest_normal"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_cavenet_search_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_cavenet_search_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_cavenet_search_normal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_cavenet_search_normal"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_cavenet_verified_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_cavenet_verified_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_cavenet_verified_normal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_cavenet_verified_normal"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_cavenet_weekly_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_cavenet_weekly_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_cavenet_weekly_normal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_cavenet_weekly_normal"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property customcontentbackground1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("customcontentbackground1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property customcontentbackground21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("customcontentbackground21"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loading_gif4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("loading_gif4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property win10_WHITE_Refresh_64px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("win10_WHITE_Refresh_64px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property win10_White_Search_64px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("win10_White_Search_64px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property win10_white_Checkmark_64px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("win10_white_Checkmark_64px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property win10_white_Delete_64px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("win10_white_Delete_64px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property win10_white_Help_64px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("win10_white_Help_64px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property win10_white_Left_64px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("win10_white_Left_64px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property win10_white_refresh_animated() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("win10_white_refresh_animated"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property win10_white_refresh_animated_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("win10_white_refresh_animated_small"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
