Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Midenia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Midenia_Icon() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Midenia_Icon"), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property NoImage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NoImage"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_01() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_01"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_04() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_04"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SYS_TITLE() As String
            Get
                Return ResourceManager.GetString("SYS_TITLE")
            End Get
        End Property
    End Module
End Namespace
