Option Strict On
Option Explicit On

Namespace My.Resources

    'The program's images (blank placeholders), read from Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SelnoNix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _next() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_next", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TIcon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CIcon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BMax() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BMax", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _new1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_new1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reportopen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("reportopen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnuback() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mnuback", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property searchbatch() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("searchbatch", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnu_back_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mnu_back_2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bulkunit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bulkunit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TELVIRIXLogo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TELVIRIXLogo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TELVIRIXLogo1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TELVIRIXLogo1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property recent() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("recent", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d_delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d_delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d_Save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d_Save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d_edit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d_edit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d_keyboard() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d_keyboard", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xx() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("xx", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tax() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tax", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property taskbar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("taskbar", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property success() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("success", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnu_back() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mnu_back", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bulkproduct() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bulkproduct", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KICon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KICon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cancel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cancel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BClose() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BClose", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
