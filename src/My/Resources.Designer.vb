Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("vDesk.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property Background() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Background", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Categoriesapplicationsinterneticon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Categoriesapplicationsinterneticon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MyComputericon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MyComputericon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Notepadicon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Notepadicon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PicturesCanonicon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PicturesCanonicon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
