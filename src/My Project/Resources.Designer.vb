Option Strict On
Option Explicit On

Namespace My.Resources

    ' The module's images (blank placeholders), from My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("elveNix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _48x48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_48x48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property actions_user() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("actions_user", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property actions_zoom() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("actions_zoom", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property actions_zoom1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("actions_zoom1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property applychanges() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("applychanges", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bo_document() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bo_document", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cancel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clearall() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clearall", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property customerprofilereport() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("customerprofilereport", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property download_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("download_16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property next2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("next2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property switchtimescalesto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("switchtimescalesto", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property check_image() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("check_image", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property non_check_image() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("non_check_image", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property out_minuscol() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("out_minuscol", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property out_pluscol() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("out_pluscol", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
