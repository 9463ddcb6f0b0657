Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("FalconDictionary.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property English() As String
            Get
                Return ResourceManager.GetString("English")
            End Get
        End Property

        Friend ReadOnly Property Kurdish() As String
            Get
                Return ResourceManager.GetString("Kurdish")
            End Get
        End Property

        Friend ReadOnly Property Arabic() As String
            Get
                Return ResourceManager.GetString("Arabic")
            End Get
        End Property

        Friend ReadOnly Property Define() As String
            Get
                Return ResourceManager.GetString("Define")
            End Get
        End Property

        Friend ReadOnly Property Falcon_48() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Falcon_48"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Falcon_96() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Falcon_96"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dark_Falcon_48() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Dark_Falcon_48"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dark_Falcon_96() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Dark_Falcon_96"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
