Option Strict On
Option Explicit On

Namespace My.Resources

    'Strongly typed access to the images in Resources.resx (blank placeholders).
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BF3_Config_Utility.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property AutoRefreshOff() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AutoRefreshOff"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AutoRefreshOn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AutoRefreshOn"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DeleteProfile() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DeleteProfile"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GeneralTab() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GeneralTab"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GraphicsTab() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GraphicsTab"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LoadProflile() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LoadProflile"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WebButtons() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WebButtons"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WebButtons2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WebButtons2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property battlefield3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("battlefield3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_SaveConfig() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bt_SaveConfig"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_SaveProfile() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bt_SaveProfile"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_SaveUndo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bt_SaveUndo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_donate_SM() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_donate_SM"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
