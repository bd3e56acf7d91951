Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' The program's images, from Resources.resx (embedded as PelsaFen.Resources.resources). The
    ''' art is not to be had: each image is a blank placeholder in src/Resources/.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PelsaFen.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property LogoTrans() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogoTrans", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0_linien() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_0_linien", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0_wellen() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_0_wellen", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property enoceanTrans() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("enoceanTrans", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property modbus_logo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("modbus_logo", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ralmefen65_hw1hw2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ralmefen65_hw1hw2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ralmefen65_hw3_off() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ralmefen65_hw3_off", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ralmefen65_hw3_on() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ralmefen65_hw3_on", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stc65Trans() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stc65Trans", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
