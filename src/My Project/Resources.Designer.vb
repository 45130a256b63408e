Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Song_Bank.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _386_tile_WatercolorPaper() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_386_tile_WatercolorPaper"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Folder_Open() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Folder_Open"), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property glassstrip() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("glassstrip"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
