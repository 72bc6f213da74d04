Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Saint_Dordevan_Callero_App_v1._0.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property sjblogo1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sjblogo1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Schedule_New() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Schedule_New"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
