Option Strict On
Option Explicit On


Namespace My.Resources

    ' 厳密に型指定されたリソース クラスです。
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("N4_Data.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property home_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("home_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_open_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_open_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrow_forward_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_forward_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrow_back_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_back_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
