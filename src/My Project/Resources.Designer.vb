Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to the images in My Project\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TordaRio.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property gelb() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gelb"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rot() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rot"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tordario_icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tordario_icon"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Zylinder_Aussen3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Zylinder_Aussen3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
