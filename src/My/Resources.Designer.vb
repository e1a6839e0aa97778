Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the pictures in Resources.resx.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Mod_Server_Power.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property intellogo2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("intellogo2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property psufiller() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("psufiller"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iofiller() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("iofiller"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chassis() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chassis"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chassis_back() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chassis_back"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
