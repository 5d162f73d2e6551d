Namespace My.Resources

    ' The images that Form1's designer reads: the gear of the LED wattage settings and the logo at
    ' the foot of the window, both blank placeholders in Resources/.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("keikoutou.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Gear() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Gear"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lantatro() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lantatro"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
