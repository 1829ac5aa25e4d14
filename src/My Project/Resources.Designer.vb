Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' The program's pictures, read from Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("MCOBControl.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property led_blue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_blue"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property led_green() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_green"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property led_none() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_none"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property led_red() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_red"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property led_yellow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_yellow"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bluetool() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bluetool"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bluetool1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bluetool1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bluetool2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bluetool2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property axstemp() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("axstemp"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backgroundsmall() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("backgroundsmall"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property batstatus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("batstatus"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property expoint1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("expoint1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property totalwatt() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("totalwatt"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
