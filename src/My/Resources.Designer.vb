Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class for the program's images and icon (blank placeholders).
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("JALTETRA.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Account2_Icon_Small() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Account2_Icon_Small"), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Header2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Header2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property list() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("list"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gear() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gear"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property file_transfer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("file_transfer"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property download() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("download"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property preview() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("preview"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property upload() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("upload"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property calculator_buttons() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("calculator_buttons"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zoomL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zoomL"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zoomS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zoomS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lock_open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lock_open"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SoC() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SoC"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RoHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RoHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ISO_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ISO_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ReportHeader() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ReportHeader"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
