Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to the images in ImageResources.resx.
    ''' </summary>
    Friend Module ImageResources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("App.Configuration.ImageResources", GetType(ImageResources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property oscamconfigcreator() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("oscamconfigcreator", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_wrench() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_wrench", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cross() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cross", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property connect() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("connect", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property connect_disabled() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("connect_disabled", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property drive_disk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("drive_disk", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property drive_network() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("drive_network", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property comment_add() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("comment_add", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property comment_delete() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("comment_delete", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UK_icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UK_icon", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property German_icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("German_icon", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrow_refresh() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_refresh", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property page() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("page", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_page() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_page", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property page_save() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("page_save", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property door_in() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("door_in", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property page_white_text() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("page_white_text", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help", Nothing), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
